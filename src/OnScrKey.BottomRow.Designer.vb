Partial Class OnScrKey
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents key53 As WdicKeyButton
    Friend WithEvents key54 As WdicKeyButton
    Friend WithEvents key57 As WdicKeyButton
    Friend WithEvents key58 As WdicKeyButton
    Friend WithEvents key59 As WdicKeyButton
    Friend WithEvents key61 As WdicKeyButton
    Friend WithEvents key47 As WdicKeyButton
    Friend WithEvents chOnTop As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox

End Class
