' A settings dialog that copies shared option values into its controls on load and writes them
' back only when OK is pressed. OK then calls TipsViewr.ViewSetting so that form picks up the new
' values. Both OK and Cancel set TipsViewr.ChBox1.ButtonON to True before closing, while Cancel
' leaves the shared values untouched.
Imports ModelPhonetic.Module_MahanamaAPI

Public Class frmSetting

        Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
            Get
                Dim cp As System.Windows.Forms.CreateParams = MyBase.CreateParams
                ' Adds the Win32 CS_DROPSHADOW class style, so the dialog window draws a drop
                ' shadow.
                cp.ClassStyle = cp.ClassStyle Or &H20000
                Return cp
            End Get
        End Property

        Private Sub butCancel_Click(sender As System.Object, e As System.EventArgs) Handles butCancel.Click
            TipsViewr.ChBox1.ButtonON = True
            Me.Close()
        End Sub

        Private Sub butOK_Click(sender As System.Object, e As System.EventArgs) Handles butOK.Click
            startWithOSstart = chStartup.Checked
            guiLockOnPlace = chLock.Checked
            toolUseSinhalaFMFont = chLocalFont.Checked
            toolSuggestListOff = chOffSuggest.Checked
            toolCurrentLanguage = ComboBox1.Text
            toolMaxSuggestList = numResult.Value
            toolKeysCaptureSpeed = trTranslateSpeed.Value

            ' Runs after all the shared values are written, so ViewSetting sees the new settings.
            TipsViewr.ViewSetting()
            TipsViewr.ChBox1.ButtonON = True
            Me.Close()
        End Sub

        Private Sub frmSetting_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
            chStartup.Checked = startWithOSstart
            chLock.Checked = guiLockOnPlace
            chLocalFont.Checked = toolUseSinhalaFMFont
            chOffSuggest.Checked = toolSuggestListOff
            ComboBox1.Text = toolCurrentLanguage
            ' NumericUpDown and TrackBar throw if a stored value lies outside their Minimum to
            ' Maximum range.
            numResult.Value = toolMaxSuggestList
            trTranslateSpeed.Value = toolKeysCaptureSpeed

        End Sub

        Private Sub chOffSuggest_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chOffSuggest.CheckedChanged
        End Sub
End Class
