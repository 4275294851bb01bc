''' <summary>
''' A key of the on-screen keyboard. OnScrKey sets Press and Pushed together with a modifier's
''' flag, and a key whose Pushed is True is drawn held down until it is released.
''' </summary>
Public Class WdicKeyButton
    Inherits System.Windows.Forms.Button

    ''' <summary>The text colour of a disabled key.</summary>
    Public Property DisabledForeColor As Color = SystemColors.GrayText
    Public Property PersistantMode As Boolean
    Public Property Press As Boolean
    Public Property Pushed As Boolean
    Public Property ReSetting As Boolean

    ''' <summary>
    ''' Draws the key's face itself, so that its text keeps its colour on every theme: ForeColor,
    ''' or DisabledForeColor while the key is disabled.
    ''' </summary>
    Protected Overrides Sub OnPaint(ByVal pevent As PaintEventArgs)
        ControlPaint.DrawButton(pevent.Graphics, ClientRectangle, If(Pushed, ButtonState.Pushed, ButtonState.Normal))
        TextRenderer.DrawText(pevent.Graphics, Text, Font, ClientRectangle, If(Enabled, ForeColor, DisabledForeColor),
                              TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
    End Sub

End Class
