' Language selector cycling Sinhala, English and Tamil on each click, keeping a 1-to-3 counter,
' the language name and the background image in step. Load shows Sinhala with the counter at 1, so
' the first click gives English.
Partial Public Class butLeft

    Dim SinOn As Boolean = True
    Dim clickCount As Integer = 1
    Dim defLanguage As String = "Sinhala"


    Public Property SelectedLang() As String
        Set(ByVal value As String)
            defLanguage = value
            ' Each known name sets the counter one below its slot because ButtonClick increments
            ' it; an unknown name keeps the counter, so the language advances and replaces the set
            ' value.
            If defLanguage = "Sinhala" Then
                clickCount = 0
            ElseIf defLanguage = "English" Then
                clickCount = 1
            ElseIf defLanguage = "Tamil" Then
                clickCount = 2
            End If
            ButtonClick()
        End Set
        Get
            Return defLanguage
        End Get
    End Property

    Public Sub ButtonClick()
        clickCount = clickCount + 1
        ' Wraps 4 back to 1 so Tamil is followed by Sinhala.
        If clickCount > 3 Then
            clickCount = 1
        End If


        If clickCount = 1 Then
            defLanguage = "Sinhala"
            Me.BackgroundImage = My.Resources.LeftButtond_Si()
        ElseIf clickCount = 2 Then
            defLanguage = "English"
            Me.BackgroundImage = My.Resources.LeftButtond_eng()
        ElseIf clickCount = 3 Then
            defLanguage = "Tamil"
            Me.BackgroundImage = My.Resources.LeftButtond_tam()
        End If

    End Sub

    Private Sub butLeft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Click
        ButtonClick()
    End Sub

    Private Sub butLeft_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BackgroundImage = My.Resources.LeftButtond_Si()
        Me.Refresh()
    End Sub

    Private Sub butLeft_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseClick

    End Sub
End Class
