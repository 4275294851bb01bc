''' <summary>
''' The tips window, the program's main window. It shows the romanised text typed on the on-screen
''' keyboard and the words of the translating language that it may stand for, each numbered by
''' the digit that picks it.
''' </summary>
Public Class TipsViewr

    ''' <summary>
    ''' The words listed now; entry n is suggestions(n - 1).
    ''' </summary>
    Private suggestions As New List(Of String)
    ''' <summary>
    ''' Words.txt beside the program: a line a word, with its language, its romanised spelling and
    ''' the word, separated by tabs. Read on the first use.
    ''' </summary>
    Private wordList() As String

    Private Sub TipsViewr_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        toolSetting.LoadSetting()
        ' chBox sets no image on its own load.
        ChBox1.ButtonON = True
        ViewSetting()
    End Sub

    ''' <summary>
    ''' Shows the settings and saves them.
    ''' </summary>
    Public Sub ViewSetting()
        Me.TopMost = guiOnTopWindows
        butLeft1.SelectedLang = toolCurrentLanguage
        butRight1.ButtonON = guiLockOnPlace
        ' butCode shows Buttoncode_U (Unicode) while ButtonON is True and Buttoncode_l (the local
        ' font) while it is False.
        butCode1.ButtonON = Not toolUseSinhalaFMFont
        If toolSuggestListOff Then
            ClearList()
        End If
        toolSetting.SaveSetting()
    End Sub

    ''' <summary>
    ''' Lists the words of the translating language whose romanised spelling starts with text, at
    ''' most toolMaxSuggestList of them, unless suggestions are off.
    ''' </summary>
    Public Sub UserTyping(ByVal text As String)
        ClearList()
        If toolSuggestListOff Or text = "" Then
            Return
        End If
        If wordList Is Nothing Then
            wordList = System.IO.File.ReadAllLines(System.IO.Path.Combine(My.Application.Info.DirectoryPath, "Words.txt"))
        End If
        For Each line As String In wordList
            Dim word() As String = line.Split(ControlChars.Tab)
            If suggestions.Count < toolMaxSuggestList AndAlso word(0) = toolCurrentLanguage AndAlso word(1).StartsWith(text, StringComparison.Ordinal) Then
                suggestions.Add(word(2))
                lstSuggest.Items.Add(suggestions.Count & "  " & word(2))
            End If
        Next
    End Sub

    ''' <summary>
    ''' Puts entry index in place of what was typed for it in toolSetting.nowWindow: the
    ''' nMover.nRemoveCount characters and, unless digitNotSent, the digit that picked it. An index
    ''' that no entry has does nothing.
    ''' </summary>
    Public Sub getList(ByVal index As Integer, ByVal digitNotSent As Boolean)
        If index < 1 Or index > suggestions.Count Then
            Return
        End If
        Dim word As String = suggestions(index - 1)
        winAPI.SetForegroundWindow(toolSetting.nowWindow)
        SendKeys.Send("{BACKSPACE " & (nMover.nRemoveCount + If(digitNotSent, 0, 1)) & "}")
        SendKeys.Send(word)
        lblSinglish.Text = ""
        ClearList()
    End Sub

    Private Sub ClearList()
        suggestions.Clear()
        lstSuggest.Items.Clear()
    End Sub

    Private Sub TipsViewr_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        modInputTool.UserInput(e.KeyValue)
    End Sub

    ''' <summary>
    ''' butLeft1 has already moved to the next language when this runs.
    ''' </summary>
    Private Sub butLeft1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles butLeft1.Click
        toolCurrentLanguage = butLeft1.SelectedLang
    End Sub

    ''' <summary>
    ''' frmOSK and frmSetting set ChBox1.ButtonON back to True as they close.
    ''' </summary>
    Private Sub ChBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChBox1.Click
        mnuTools.Show(ChBox1, New Point(0, ChBox1.Height))
    End Sub

    Private Sub mnuKeyboard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuKeyboard.Click
        frmOSK.Show()
    End Sub

    Private Sub mnuSetting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSetting.Click
        frmSetting.Show()
    End Sub

    ''' <summary>
    ''' Keeps toolSetting.nowWindow on the window that the user works in: the foreground window
    ''' whenever it is none of this program's own.
    ''' </summary>
    Private Sub tmrWindow_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmrWindow.Tick
        Dim window As IntPtr = winAPI.GetForegroundWindow()
        If window <> IntPtr.Zero AndAlso Control.FromHandle(window) Is Nothing Then
            toolSetting.nowWindow = window
        End If
    End Sub

End Class
