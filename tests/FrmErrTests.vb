Public Class FrmErrTests

    Private Shared Sub ClickMenu(ByVal form As Form, ByVal text As String)
        For Each item As MenuItem In form.Menu.MenuItems
            If item.Text = text Then item.PerformClick() : Return
        Next
        Throw New ArgumentException("No menu item " & text)
    End Sub

    Private Shared Function Shown() As ErrorKKTPPC.FrmErr
        Dim form As New ErrorKKTPPC.FrmErr()
        form.Show()
        Return form
    End Function

    <Fact>
    Public Sub MainOpensTheWindowWithItsTextsAndIcon()
        Dim title As String = Nothing, models As Integer, actions As String = Nothing, errors As String = Nothing, icon As Drawing.Icon = Nothing
        Dim onIdle As EventHandler = Nothing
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
        ErrorKKTPPC.FrmErr.Main()
        Assert.Equal("Ошибки ККТ", title)
        Assert.Equal(19, models)
        Assert.Contains("Это окно текста действий ЦТО.", actions)
        Assert.Contains("Это окно текста ошибок ККТ.", errors)
        Using plain As New Form()
            Assert.NotSame(plain.Icon, icon)
        End Using
    End Sub

    <Fact>
    Public Sub ExitClosesTheWindow()
        Dim form As ErrorKKTPPC.FrmErr = Shown()
        ClickMenu(form, "Выход")
        Assert.True(form.IsDisposed)
    End Sub

End Class
