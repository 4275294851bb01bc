' Check-box toggle that swaps the background between CheakBox1 and CheakBox2 on each click; load
' sets no image, so the first one comes from a click or from setting ButtonON.
Partial Public Class chBox

    Dim chOn As Boolean = True

    Public Property ButtonON() As Boolean
        Get
            Return Not chOn
        End Get
        Set(ByVal value As Boolean)
            ' ButtonClick inverts the value, so ButtonON returns what was set.
            chOn = value
            ButtonClick()
        End Set
    End Property


    Public Sub ButtonClick()
        If chOn = True Then
            chOn = False
            Me.BackgroundImage = My.Resources.CheakBox1()
        Else
            chOn = True
            Me.BackgroundImage = My.Resources.CheakBox2()
        End If
    End Sub

    Private Sub chBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Click
        ButtonClick()
    End Sub

    Private Sub chBox_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
