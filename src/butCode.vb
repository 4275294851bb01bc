' Two-image toggle: each click, plus one call on load, flips the flag and swaps the background
' between Buttoncode_U and Buttoncode_l.
Partial Public Class butCode

    Dim uniOn As Boolean = True
    Public Property ButtonON() As Boolean
        Get
            Return Not uniOn
        End Get
        Set(ByVal value As Boolean)
            ' ButtonClick inverts the stored value, so the getter's Not returns what was set;
            ' setting True leaves uniOn False and shows Buttoncode_U.
            uniOn = value
            ButtonClick()
        End Set
    End Property

    Public Sub ButtonClick()
        If uniOn = True Then
            uniOn = False
            Me.BackgroundImage = My.Resources.Buttoncode_U()
        Else
            uniOn = True
            Me.BackgroundImage = My.Resources.Buttoncode_l()
        End If

    End Sub

    Private Sub butCode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Click
        ButtonClick()

    End Sub

    Private Sub butCode_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ButtonClick()
        Me.Invalidate()
    End Sub
End Class
