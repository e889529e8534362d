''' <summary>
''' Looks up an error code for a chosen device model across two text boxes. Choosing a model in the
''' Model list copies the text of that model's two source controls into TxtE and TxtD. The find
''' command then locates the code typed in TxtSearch in TxtE and, on a match, in TxtD, selecting and
''' scrolling to each. The field P holds the search start position and is reset to 1 before each
''' search.
''' </summary>
Public Class FrmErr

    Private P As Integer

    <Global.System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Public Shared Sub Main()
        ' Passing the class name uses the Visual Basic default form instance, and the message loop
        ' runs until that form closes.
        Application.Run(FrmErr)
    End Sub

    Private Sub Model_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Model.SelectedIndexChanged
        ' With no selection, SelectedItem is Nothing and ToString fails; execution resumes with
        ' ModelS left Nothing, which matches no case and reaches Case Else.
        On Error Resume Next
        Dim ModelS As String = Model.SelectedItem.ToString
        ' For every model, the control named without the trailing d feeds TxtE and the one ending
        ' in d feeds TxtD.
        Select Case ModelS
            Case "АМС100Ф"
                TxtE.Text = AMC100F.Text
                TxtD.Text = AMC100Fd.Text
            Case "АМС100Фв3"
                TxtE.Text = AMC100FV3.Text
                TxtD.Text = AMC100FV3d.Text
            Case "АМС100К"
                TxtE.Text = AMC100K.Text
                TxtD.Text = AMC100Kd.Text
            Case "АСТРА100К01"
                TxtE.Text = ASTRA100K01.Text
                TxtD.Text = ASTRA100K01d.Text
            Case "КАСБИ02Ф"
                TxtE.Text = KASBY02F.Text
                TxtD.Text = KASBY02Fd.Text
            Case "ЭКР2102К"
                TxtE.Text = EKR2102K.Text
                TxtD.Text = EKR2102Kd.Text
            Case "ЭКР3102К"
                TxtE.Text = EKR3102K.Text
                TxtD.Text = EKR3102Kd.Text
            Case "ЭЛВЕСМИКРОК"
                TxtE.Text = ELVESMK.Text
                TxtD.Text = ELVESMKd.Text

            Case "ЛАДОГАФ"
                TxtE.Text = LADOGAF.Text
                TxtD.Text = LADOGAFd.Text
            Case "ЛАДОГАК"
                TxtE.Text = LADOGAK.Text
                TxtD.Text = LADOGAKd.Text
            Case "МEPKУРИЙK"
                TxtE.Text = MERQURYK.Text
                TxtD.Text = MERQURYKd.Text
            Case "МИКРО103К"
                TxtE.Text = MICRO103K.Text
                TxtD.Text = MICRO103Kd.Text
            Case "МИКРО106К"
                TxtE.Text = MICRO106K.Text
                TxtD.Text = MICRO106Kd.Text
            Case "ОКА102К"
                TxtE.Text = OKA102K.Text
                TxtD.Text = OKA102Kd.Text
            Case "ОРИОН100К"
                TxtE.Text = ORION100K.Text
                TxtD.Text = ORION100Kd.Text
            Case "САМСУНГ250"
                TxtE.Text = SAMSUNG250.Text
                TxtD.Text = SAMSUNG250d.Text
            Case "САМСУНГ4615"
                TxtE.Text = SAMSUNG4615.Text
                TxtD.Text = SAMSUNG4615d.Text
            Case "ШТРИХМИНИК"
                TxtE.Text = STRIHMK.Text
                TxtD.Text = STRIHMKd.Text
            Case "WAB04RK"
                TxtE.Text = WAB04RK.Text
                TxtD.Text = WAB04RKd.Text
            Case Else
                MsgBox("А модель выбрать?")
        End Select
    End Sub

    Private Sub MnuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuExit.Click
        Me.Close()
    End Sub

    Private Sub MnuFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuFind.Click
        On Error Resume Next
        Dim S As String
        P = 1
        ' Wrapping the code in a line feed and a trailing space means it only matches at a line
        ' start and as a whole token: for "E12", S is LF + "E12 ", so a line starting "E123" does
        ' not match.
        S = vbLf & TxtSearch.Text & " "
        If InStr(P, TxtE.Text, S) <> 0 Then
            TxtE.Focus()
            ' InStr is 1-based and SelectionStart is 0-based: a match at position 5 gives
            ' SelectionStart 4. The selected length of 5 for "E12" includes the line feed and the
            ' space.
            TxtE.SelectionStart = InStr(P, TxtE.Text, S) - 1
            TxtE.SelectionLength = Len(S)
            P = InStr(P, TxtE.Text, S) + Len(S)
            TxtE.ScrollToCaret()
            ' P is reset because the position computed above belongs to TxtE's text, not TxtD's.
            P = 1
            ' TxtD is searched only after TxtE matched. If the code is absent from TxtD, nothing is
            ' selected there.
            TxtD.Focus()
            If InStr(P, TxtD.Text, S) <> 0 Then
                TxtD.SelectionStart = InStr(P, TxtD.Text, S) - 1
                TxtD.SelectionLength = Len(S)
                P = InStr(P, TxtD.Text, S) + Len(S)
                TxtD.ScrollToCaret()
            Else : TxtD.SelectionLength = 0
            End If
        Else : MsgBox("Искомая ошибка не найдена.")
        End If
    End Sub

    Private Sub FrmErr_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub


End Class
