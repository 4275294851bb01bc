' Toggles the background between Right_lock and Right_unlock on each click; the flag is False
' while Right_lock shows, True while Right_unlock shows.
Partial Public Class butRight

    Dim mnuUp As Boolean = True
    Public Property ButtonON() As Boolean
        Get
            Return mnuUp
        End Get
        Set(ByVal value As Boolean)
            mnuUp = value
            ' ButtonClick inverts the stored value, so afterwards ButtonON reads the opposite of
            ' what was assigned; setting True ends with mnuUp False and Right_lock shown.
            ButtonClick()
        End Set
    End Property

    Public Sub ButtonClick()
        If mnuUp = True Then
            Me.BackgroundImage = My.Resources.Right_lock()
            mnuUp = False
        Else
            Me.BackgroundImage = My.Resources.Right_unlock()
            mnuUp = True
        End If

    End Sub

    Private Sub butRight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Click

        ButtonClick()
    End Sub

    Private Sub butRight_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Right_lock shows while mnuUp is False, so the first click shows Right_unlock.
        Me.BackgroundImage = My.Resources.Right_lock()
        mnuUp = False
    End Sub
End Class
