''' <summary>
''' Tests the error-lookup window by driving its real controls, which are found by name. Helpers
''' open the window, click a top-level menu item by its caption, and capture the prompt of any
''' message box shown while an action runs. Prompt starts a timer before the action; each tick looks
''' for any open form other than the window, reads that form's prompt by reflection and closes it,
''' so a modal box cannot block the test. The tests check that each model copies its hidden boxes
''' into the errors and actions windows, and that Find selects a code in both windows.
''' </summary>
Public Class FrmErrTests

    ' The hidden boxes of the models, in the order of the Model list.
    Private Shared ReadOnly Boxes As String() = {"AMC100K", "AMC100F", "AMC100FV3", "ASTRA100K01", "KASBY02F", "LADOGAF", "LADOGAK", "MERQURYK", "MICRO103K", "MICRO106K", "OKA102K", "ORION100K", "SAMSUNG250", "SAMSUNG4615", "STRIHMK", "EKR2102K", "EKR3102K", "ELVESMK", "WAB04RK"}

    ''' <summary>
    ''' Searches only the top-level items of the main menu and throws when no caption matches, so a
    ''' renamed item fails the test instead of passing silently.
    ''' </summary>
    Private Shared Sub ClickMenu(ByVal form As Form, ByVal text As String)
        For Each item As MenuItem In form.Menu.MenuItems
            If item.Text = text Then item.PerformClick() : Return
        Next
        Throw New ArgumentException("No menu item " & text)
    End Sub

    ' Runs the action and returns the prompt of the message box it shows (closing the box), or
    ' Nothing when it shows none. Mono's message box keeps its prompt in msgbox_text.
    Private Shared Function Prompt(ByVal action As Action) As String
        Dim prompted As String = Nothing
        ' A Windows Forms timer ticks on the UI thread, so it still fires while a modal message
        ' box runs its own message loop inside action.
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each box As Form In Application.OpenForms
                                       ' Skips the window under test, so only another open form,
                                       ' such as the message box, is read and closed.
                                       If TypeOf box Is ErrorKKTPPC.FrmErr Then Continue For
                                       prompted = CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box))
                                       box.Close()
                                       Exit For
                                   Next
                               End Sub
        timer.Start()
        Try
            action()
        Finally
            ' Disposing stops the timer, so it cannot close forms in a later test; prompted stays
            ' Nothing when no tick found a box.
            timer.Dispose()
        End Try
        Return prompted
    End Function

    Private Shared Function Shown() As ErrorKKTPPC.FrmErr
        Dim form As New ErrorKKTPPC.FrmErr()
        form.Show()
        Return form
    End Function

    <Fact>
    Public Sub MainOpensTheWindowWithItsTextsAndIcon()
        Dim title As String = Nothing, models As Integer, actions As String = Nothing, errors As String = Nothing, icon As Drawing.Icon = Nothing
        Dim onIdle As EventHandler = Nothing
        ' Runs on the first idle after Main has shown the window and entered its message loop, and
        ' unhooks itself so it runs only once.
        onIdle = Sub()
                     RemoveHandler Application.Idle, onIdle
                     Dim form As Form = Application.OpenForms(0)
                     title = form.Text
                     models = CType(form.Controls("Model"), ComboBox).Items.Count
                     actions = form.Controls("TxtD").Text
                     errors = form.Controls("TxtE").Text
                     icon = form.Icon
                     form.Close()
                 End Sub
        AddHandler Application.Idle, onIdle
        ' Main returns only after the idle handler closes the form.
        ErrorKKTPPC.FrmErr.Main()
        Assert.Equal("Ошибки ККТ", title)
        Assert.Equal(19, models)
        Assert.Contains("Это окно текста действий ЦТО.", actions)
        Assert.Contains("Это окно текста ошибок ККТ.", errors)
        Using plain As New Form()
            ' A different icon from a plain form's shows that the window sets its own.
            Assert.NotSame(plain.Icon, icon)
        End Using
    End Sub

    <Fact>
    Public Sub ExitClosesTheWindow()
        Dim form As ErrorKKTPPC.FrmErr = Shown()
        ClickMenu(form, "Выход")
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub EachModelShowsItsOwnErrorsAndActions()
        Using form As ErrorKKTPPC.FrmErr = Shown()
            Dim model As ComboBox = CType(form.Controls("Model"), ComboBox)
            For i As Integer = 0 To Boxes.Length - 1
                ' The copy gives each lambda the current index rather than the shared loop
                ' variable.
                Dim index As Integer = i
                Assert.Null(Prompt(Sub() model.SelectedIndex = index))
                Assert.Equal(form.Controls(Boxes(i)).Text, form.Controls("TxtE").Text)
                Assert.Equal(form.Controls(Boxes(i) & "d").Text, form.Controls("TxtD").Text)
            Next
            ' An index of -1 clears the selection, and the form then asks for a model.
            Assert.Equal("А модель выбрать?", Prompt(Sub() model.SelectedIndex = -1))
        End Using
    End Sub

    <Fact>
    Public Sub FindSelectsTheCodeInBothWindows()
        Using form As ErrorKKTPPC.FrmErr = Shown()
            Dim errors As TextBox = CType(form.Controls("TxtE"), TextBox), actions As TextBox = CType(form.Controls("TxtD"), TextBox)
            CType(form.Controls("Model"), ComboBox).SelectedIndex = 0
            form.Controls("TxtSearch").Text = "02"
            Assert.Null(Prompt(Sub() ClickMenu(form, "Найти")))
            ' The selection includes the line feed before the code and the space after it, so the
            ' code is matched where it starts a line.
            Assert.Equal(vbLf & "02 ", errors.SelectedText)
            Assert.Equal(vbLf & "02 ", actions.SelectedText)

            ' A code missing from the actions window still selects it in the errors window, and
            ' selects nothing in the actions window.
            actions.Text = "none" & vbCrLf
            form.Controls("TxtSearch").Text = "03"
            Assert.Null(Prompt(Sub() ClickMenu(form, "Найти")))
            Assert.Equal(vbLf & "03 ", errors.SelectedText)
            Assert.Equal("", actions.SelectedText)
        End Using
    End Sub

    <Fact>
    Public Sub FindReportsACodeMissingFromTheErrorsWindow()
        Using form As ErrorKKTPPC.FrmErr = Shown()
            CType(form.Controls("Model"), ComboBox).SelectedIndex = 0
            ' An unknown code, and the first line, which never matches.
            For Each code As String In {"99", Split(form.Controls("TxtE").Text)(0)}
                form.Controls("TxtSearch").Text = code
                Assert.Equal("Искомая ошибка не найдена.", Prompt(Sub() ClickMenu(form, "Найти")))
            Next
        End Using
    End Sub

End Class
