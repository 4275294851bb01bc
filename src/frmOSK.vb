''' <summary>
''' A form that hosts the on-screen keyboard control OnScrKey1 and forwards each key code it raises
''' to sendMyOSK. sendMyOSK brings the window stored in toolSetting.nowWindow to the front and sends
''' the code there with SendKeys. It also keeps a running typed-text buffer in nMover.KeyTypeText
''' and mirrors it to TipsViewr. Digit codes hand off to TipsViewr.getList and reset the buffer, and
''' Backspace trims it. Other plain codes are appended, converted by nMover.Weng when the first
''' language is Sinhala or Tamil. The shared state lives in nMover, TipsViewr, toolSetting and
''' ONScrLanguage, so this form changes values that other code reads.
''' </summary>
Public Class frmOSK
    ''' <summary>
    ''' Show a drop shadow around the borderless form.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            ' Window class style bit that the constant's name ties to the drop shadow; it is
            ' merged into the existing class style below.
            Const CS_DROPSHADOW As Integer = &H20000
            ' Starting from the base CreateParams keeps every style the base form already sets;
            ' only the class style is changed.
            Dim cp As CreateParams = MyBase.CreateParams
            ' A bitwise Or adds the shadow bit while leaving all other class style bits set as
            ' they were.
            cp.ClassStyle = cp.ClassStyle Or CS_DROPSHADOW
            Return cp
        End Get
    End Property

    ''' <summary>
    ''' Sets TipsViewr.ChBox1.ButtonON to True before this form closes, so that value is in place
    ''' when the keyboard goes away.
    ''' </summary>
    Private Sub butCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butCancel.Click
        TipsViewr.ChBox1.ButtonON = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' When nok is True, the form is made both topmost and top-level. When it is False, only
    ''' TopMost is cleared and TopLevel keeps its current value.
    ''' </summary>
    Private Sub OnScrKey1_OntopOk(ByVal nok As Boolean) Handles OnScrKey1.OntopOk
        If nok Then
            Me.TopMost = True
            Me.TopLevel = True
        Else
            Me.TopMost = False
        End If
    End Sub

    ''' <summary>
    ''' Every key goes through here. If toolSetting.nowWindow is IntPtr.Zero, nothing is sent and
    ''' the buffer is not touched. Otherwise the keystroke is always sent first, so the early exits
    ''' further down only skip the buffer and label updates; the key has already reached the target
    ''' window.
    ''' </summary>
    Public Sub sendMyOSK(ByVal nSCode As String)
        If toolSetting.nowWindow <> IntPtr.Zero Then
            ' SendKeys writes to whichever window is active, so the stored target window must be
            ' brought to the foreground before the send.
            winAPI.SetForegroundWindow(toolSetting.nowWindow)
            ' SendKeys.Send reads braces and the characters + ^ % ~ ( ) as special syntax, so
            ' codes such as "{ENTER}" or "{BACKSPACE}" become key actions rather than literal
            ' text.
            SendKeys.Send(nSCode)

            ' The ten digit branches are identical except for the number passed to getList. Each
            ' one saves the buffer length in nRemoveCount, calls TipsViewr.getList with the
            ' digit's value and False, then empties the buffer. Example: buffer "amma" and code
            ' "3" give nRemoveCount = 4 and getList(3, False), leaving the buffer "". The digit
            ' itself was already sent above.
            If nSCode = "0" Then
                nMover.nRemoveCount = nMover.KeyTypeText.Length
                TipsViewr.getList(0, False)
                nMover.KeyTypeText = ""
            ElseIf nSCode = "1" Then
                nMover.nRemoveCount = nMover.KeyTypeText.Length
                TipsViewr.getList(1, False)
                nMover.KeyTypeText = ""
            ElseIf nSCode = "2" Then
                nMover.nRemoveCount = nMover.KeyTypeText.Length
                TipsViewr.getList(2, False)
                nMover.KeyTypeText = ""
            ElseIf nSCode = "3" Then
                nMover.nRemoveCount = nMover.KeyTypeText.Length
                TipsViewr.getList(3, False)
                nMover.KeyTypeText = ""
            ElseIf nSCode = "4" Then
                nMover.nRemoveCount = nMover.KeyTypeText.Length
                TipsViewr.getList(4, False)
                nMover.KeyTypeText = ""
            ElseIf nSCode = "5" Then
                nMover.nRemoveCount = nMover.KeyTypeText.Length
                TipsViewr.getList(5, False)
                nMover.KeyTypeText = ""
            ElseIf nSCode = "6" Then
                nMover.nRemoveCount = nMover.KeyTypeText.Length
                TipsViewr.getList(6, False)
                nMover.KeyTypeText = ""
            ElseIf nSCode = "7" Then
                nMover.nRemoveCount = nMover.KeyTypeText.Length
                TipsViewr.getList(7, False)
                nMover.KeyTypeText = ""
            ElseIf nSCode = "8" Then
                nMover.nRemoveCount = nMover.KeyTypeText.Length
                TipsViewr.getList(8, False)
                nMover.KeyTypeText = ""
            ElseIf nSCode = "9" Then
                nMover.nRemoveCount = nMover.KeyTypeText.Length
                TipsViewr.getList(9, False)
                nMover.KeyTypeText = ""
            Else
                ' String.Contains is case-sensitive and matches anywhere in the code, so only a
                ' code containing exactly "{Backspace}" takes this branch.
                If nSCode.Contains("{Backspace}") Then
                    Dim cnt As Integer = nMover.KeyTypeText.Length
                    ' An empty buffer has nothing to trim; the method returns and the label is
                    ' left unchanged.
                    If cnt = 0 Then
                        Return
                    ElseIf cnt = 1 Then
                        nMover.KeyTypeText = ""
                        TipsViewr.lblSinglish.Text = ""
                        Return
                    ElseIf cnt > 0 Then
                        nMover.KeyTypeText = nMover.KeyTypeText.Remove(cnt - 1)
                    End If
                    TipsViewr.lblSinglish.Text = nMover.KeyTypeText
                Else
                    ' Any other braced code, for example "{ENTER}", is sent to the target window
                    ' but is not added to the buffer and does not reach UserTyping.
                    If nSCode.Contains("{") Then
                        Exit Sub
                    End If
                    ' The first language decides how the code is added to the buffer. Sinhala and
                    ' Tamil pass it through nMover.Weng and append the result, and any other
                    ' language appends the raw code unchanged.
                    If ONScrLanguage.MyFirstLanguage = ModelUtilitys.Utilitys.nlanguages.Sinhala Then
                        nMover.KeyTypeText += nMover.Weng.startSinhalaText(nSCode)
                    ElseIf ONScrLanguage.MyFirstLanguage = ModelUtilitys.Utilitys.nlanguages.Tamil Then
                        nMover.KeyTypeText += nMover.Weng.startTamilText(nSCode)
                    Else
                        nMover.KeyTypeText += nSCode
                    End If
                    ' Both the label and UserTyping receive the whole accumulated buffer, not just
                    ' the newest key. Typing "a" then "b" sends "a" first and "ab" second.
                    TipsViewr.lblSinglish.Text = nMover.KeyTypeText
                    TipsViewr.UserTyping(nMover.KeyTypeText)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' This handler and the other OnScrKey1 osk handlers with a body only pass the received code to
    ''' sendMyOSK, so key handling lives in one place.
    ''' </summary>
    Private Sub OnScrKey1_osk1(ByVal Code As String) Handles OnScrKey1.osk1
        sendMyOSK(Code)
    End Sub

    Private Sub OnScrKey1_osk10(ByVal Code As String) Handles OnScrKey1.osk10
        sendMyOSK(Code)
    End Sub

    Private Sub OnScrKey1_osk11(ByVal Code As String) Handles OnScrKey1.osk11
        sendMyOSK(Code)
    End Sub

    Private Sub OnScrKey1_osk12(ByVal Code As String) Handles OnScrKey1.osk12
        sendMyOSK(Code)
    End Sub

    Private Sub OnScrKey1_osk13(ByVal Code As String) Handles OnScrKey1.osk13
        sendMyOSK(Code)
    End Sub

    Private Sub OnScrKey1_osk14(ByVal Code As String) Handles OnScrKey1.osk14
        sendMyOSK(Code)
    End Sub

    Private Sub OnScrKey1_osk15(ByVal Code As String) Handles OnScrKey1.osk15
        sendMyOSK(Code)
    End Sub

    Private Sub OnScrKey1_osk16(ByVal Code As String) Handles OnScrKey1.osk16
        sendMyOSK(Code)
    End Sub

    Private Sub OnScrKey1_osk17(ByVal Code As String) Handles OnScrKey1.osk17
        sendMyOSK(Code)
    End Sub

    Private Sub OnScrKey1_osk18(ByVal Code As String) Handles OnScrKey1.osk18
        sendMyOSK(Code)
    End Sub

    Private Sub OnScrKey1_osk19(ByVal Code As String) Handles OnScrKey1.osk19
        sendMyOSK(Code)
    End Sub

    Private Sub OnScrKey1_osk2(ByVal Code As String) Handles OnScrKey1.osk2
        sendMyOSK(Code)
    End Sub

    Private Sub OnScrKey1_osk20(ByVal Code As String) Handles OnScrKey1.osk20
        sendMyOSK(Code)
    End Sub

    Private Sub OnScrKey1_osk21(ByVal Code As String) Handles OnScrKey1.osk21
        sendMyOSK(Code)
    End Sub

    Private Sub OnScrKey1_osk22(ByVal Code As String) Handles OnScrKey1.osk22
        sendMyOSK(Code)
    End Sub

    Private Sub OnScrKey1_osk23(ByVal Code As String) Handles OnScrKey1.osk23
        sendMyOSK(Code)
    End Sub

    Private Sub OnScrKey1_osk24(ByVal Code As String) Handles OnScrKey1.osk24
        sendMyOSK(Code)
    End Sub

    Private Sub OnScrKey1_osk25(ByVal Code As String) Handles OnScrKey1.osk25
        sendMyOSK(Code)
    End Sub

    Private Sub OnScrKey1_osk26(ByVal Code As String) Handles OnScrKey1.osk26
        sendMyOSK(Code)
    End Sub

    Private Sub OnScrKey1_osk27(ByVal Code As String) Handles OnScrKey1.osk27
        sendMyOSK(Code)
    End Sub

    Private Sub OnScrKey1_osk28(ByVal Code As String) Handles OnScrKey1.osk28
        sendMyOSK(Code)
    End Sub

    Private Sub OnScrKey1_osk29(ByVal Code As String) Handles OnScrKey1.osk29
        sendMyOSK(Code)
    End Sub

    Private Sub OnScrKey1_osk3(ByVal Code As String) Handles OnScrKey1.osk3
        sendMyOSK(Code)
    End Sub

    Private Sub OnScrKey1_osk30(ByVal Code As String) Handles OnScrKey1.osk30
        sendMyOSK(Code)
    End Sub

    Private Sub OnScrKey1_osk31(ByVal Code As String) Handles OnScrKey1.osk31
        sendMyOSK(Code)
    End Sub

    Private Sub OnScrKey1_osk32(ByVal Code As String) Handles OnScrKey1.osk32
        sendMyOSK(Code)
    End Sub

    Private Sub OnScrKey1_osk33(ByVal Code As String) Handles OnScrKey1.osk33
        sendMyOSK(Code)
    End Sub

    Private Sub OnScrKey1_osk34(ByVal Code As String) Handles OnScrKey1.osk34
        sendMyOSK(Code)
    End Sub

    Private Sub OnScrKey1_osk35(ByVal Code As String) Handles OnScrKey1.osk35
        sendMyOSK(Code)
    End Sub

    Private Sub OnScrKey1_osk36(ByVal Code As String) Handles OnScrKey1.osk36
        sendMyOSK(Code)
    End Sub

    Private Sub OnScrKey1_osk37(ByVal Code As String) Handles OnScrKey1.osk37
        sendMyOSK(Code)
    End Sub

    Private Sub OnScrKey1_osk38(ByVal Code As String) Handles OnScrKey1.osk38
        sendMyOSK(Code)
    End Sub

    Private Sub OnScrKey1_osk39(ByVal Code As String) Handles OnScrKey1.osk39
        sendMyOSK(Code)
    End Sub

    Private Sub OnScrKey1_osk4(ByVal Code As String) Handles OnScrKey1.osk4
        sendMyOSK(Code)
    End Sub

    Private Sub OnScrKey1_osk40(ByVal Code As String) Handles OnScrKey1.osk40
        sendMyOSK(Code)
    End Sub

    Private Sub OnScrKey1_osk41(ByVal Code As String) Handles OnScrKey1.osk41

    End Sub

    Private Sub OnScrKey1_osk42(ByVal Code As String) Handles OnScrKey1.osk42

    End Sub

    Private Sub OnScrKey1_osk43(ByVal Code As String) Handles OnScrKey1.osk43
        sendMyOSK(Code)
    End Sub

    Private Sub OnScrKey1_osk44(ByVal Code As String) Handles OnScrKey1.osk44
        sendMyOSK(Code)
    End Sub

    Private Sub OnScrKey1_osk45(ByVal Code As String) Handles OnScrKey1.osk45
        sendMyOSK(Code)
    End Sub

    Private Sub OnScrKey1_osk46(ByVal Code As String) Handles OnScrKey1.osk46
        sendMyOSK(Code)
    End Sub

    Private Sub OnScrKey1_osk47(ByVal Code As String) Handles OnScrKey1.osk47
        sendMyOSK(Code)
    End Sub

    Private Sub OnScrKey1_osk48(ByVal Code As String) Handles OnScrKey1.osk48
        sendMyOSK(Code)
    End Sub

    Private Sub OnScrKey1_osk49(ByVal Code As String) Handles OnScrKey1.osk49
        sendMyOSK(Code)
    End Sub

    Private Sub OnScrKey1_osk5(ByVal Code As String) Handles OnScrKey1.osk5
        sendMyOSK(Code)
    End Sub

    Private Sub OnScrKey1_osk50(ByVal Code As String) Handles OnScrKey1.osk50
        sendMyOSK(Code)
    End Sub

    Private Sub OnScrKey1_osk51(ByVal Code As String) Handles OnScrKey1.osk51
        sendMyOSK(Code)
    End Sub

    Private Sub OnScrKey1_osk52(ByVal Code As String) Handles OnScrKey1.osk52
        sendMyOSK(Code)

    End Sub

    Private Sub OnScrKey1_osk53(ByVal Code As String) Handles OnScrKey1.osk53

    End Sub

    Private Sub OnScrKey1_osk54(ByVal Code As String) Handles OnScrKey1.osk54

    End Sub

    Private Sub OnScrKey1_osk57(ByVal Code As String) Handles OnScrKey1.osk57

    End Sub

    ''' <summary>
    ''' Forwards the code to sendMyOSK like the other key handlers, so this key follows the same
    ''' send-then-buffer path.
    ''' </summary>
    Private Sub OnScrKey1_osk58(ByVal Code As String) Handles OnScrKey1.osk58
        sendMyOSK(Code)
    End Sub

    Private Sub OnScrKey1_osk59(ByVal Code As String) Handles OnScrKey1.osk59

    End Sub

    Private Sub OnScrKey1_osk6(ByVal Code As String) Handles OnScrKey1.osk6
        sendMyOSK(Code)
    End Sub

    Private Sub OnScrKey1_osk60(ByVal Code As String) Handles OnScrKey1.osk60
        sendMyOSK(Code)
    End Sub

    Private Sub OnScrKey1_osk61(ByVal Code As String) Handles OnScrKey1.osk61

    End Sub

    Private Sub OnScrKey1_osk7(ByVal Code As String) Handles OnScrKey1.osk7
        sendMyOSK(Code)
    End Sub

    Private Sub OnScrKey1_osk8(ByVal Code As String) Handles OnScrKey1.osk8
        sendMyOSK(Code)
    End Sub

    Private Sub OnScrKey1_osk9(ByVal Code As String) Handles OnScrKey1.osk9
        sendMyOSK(Code)
    End Sub

    Private Sub OnScrKey1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OnScrKey1.Load

    End Sub

    ''' <summary>
    ''' Runs on form load, before the user can press any key. It asks ONScrLanguage for a layout,
    ''' passing the current MyFirstLanguage together with the fixed "Sinhala Keyboard" and "Normal"
    ''' arguments.
    ''' </summary>
    Private Sub frmOSK_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ONScrLanguage.LanguageKeyLayout("Sinhala Keyboard", ONScrLanguage.MyFirstLanguage, "Normal")
    End Sub
End Class
