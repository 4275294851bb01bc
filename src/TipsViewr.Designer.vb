<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TipsViewr
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.butLeft1 = New writertool.butLeft()
        Me.lblSinglish = New System.Windows.Forms.Label()
        Me.butRight1 = New writertool.butRight()
        Me.lstSuggest = New System.Windows.Forms.ListBox()
        Me.ChBox1 = New writertool.chBox()
        Me.butCode1 = New writertool.butCode()
        Me.mnuTools = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuKeyboard = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSetting = New System.Windows.Forms.ToolStripMenuItem()
        Me.tmrWindow = New System.Windows.Forms.Timer(Me.components)
        Me.mnuTools.SuspendLayout()
        Me.SuspendLayout()
        '
        'butLeft1
        '
        Me.butLeft1.Location = New System.Drawing.Point(3, 3)
        Me.butLeft1.Name = "butLeft1"
        Me.butLeft1.Size = New System.Drawing.Size(36, 33)
        Me.butLeft1.TabIndex = 0
        '
        'lblSinglish
        '
        Me.lblSinglish.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSinglish.ForeColor = System.Drawing.Color.White
        Me.lblSinglish.Location = New System.Drawing.Point(42, 3)
        Me.lblSinglish.Name = "lblSinglish"
        Me.lblSinglish.Size = New System.Drawing.Size(216, 33)
        Me.lblSinglish.TabIndex = 1
        Me.lblSinglish.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'butRight1
        '
        Me.butRight1.Location = New System.Drawing.Point(261, 3)
        Me.butRight1.Name = "butRight1"
        Me.butRight1.Size = New System.Drawing.Size(36, 32)
        Me.butRight1.TabIndex = 2
        '
        'lstSuggest
        '
        Me.lstSuggest.BackColor = System.Drawing.Color.DimGray
        Me.lstSuggest.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lstSuggest.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSuggest.ForeColor = System.Drawing.Color.White
        Me.lstSuggest.FormattingEnabled = True
        Me.lstSuggest.ItemHeight = 31
        Me.lstSuggest.Location = New System.Drawing.Point(3, 39)
        Me.lstSuggest.Name = "lstSuggest"
        Me.lstSuggest.Size = New System.Drawing.Size(294, 80)
        Me.lstSuggest.TabIndex = 3
        Me.lstSuggest.TabStop = False
        '
        'ChBox1
        '
        Me.ChBox1.Location = New System.Drawing.Point(3, 123)
        Me.ChBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.ChBox1.Name = "ChBox1"
        Me.ChBox1.Size = New System.Drawing.Size(55, 25)
        Me.ChBox1.TabIndex = 4
        '
        'butCode1
        '
        Me.butCode1.Location = New System.Drawing.Point(215, 122)
        Me.butCode1.Name = "butCode1"
        Me.butCode1.Size = New System.Drawing.Size(82, 26)
        Me.butCode1.TabIndex = 5
        '
        'mnuTools
        '
        Me.mnuTools.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuKeyboard, Me.mnuSetting})
        Me.mnuTools.Name = "mnuTools"
        Me.mnuTools.Size = New System.Drawing.Size(175, 48)
        '
        'mnuKeyboard
        '
        Me.mnuKeyboard.Name = "mnuKeyboard"
        Me.mnuKeyboard.Size = New System.Drawing.Size(174, 22)
        Me.mnuKeyboard.Text = "On-screen keyboard"
        '
        'mnuSetting
        '
        Me.mnuSetting.Name = "mnuSetting"
        Me.mnuSetting.Size = New System.Drawing.Size(174, 22)
        Me.mnuSetting.Text = "Settings"
        '
        'tmrWindow
        '
        Me.tmrWindow.Enabled = True
        Me.tmrWindow.Interval = 250
        '
        'TipsViewr
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DimGray
        Me.ClientSize = New System.Drawing.Size(300, 151)
        Me.Controls.Add(Me.butCode1)
        Me.Controls.Add(Me.ChBox1)
        Me.Controls.Add(Me.lstSuggest)
        Me.Controls.Add(Me.butRight1)
        Me.Controls.Add(Me.lblSinglish)
        Me.Controls.Add(Me.butLeft1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "TipsViewr"
        Me.Text = "Tips"
        Me.mnuTools.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents butLeft1 As writertool.butLeft
    Friend WithEvents lblSinglish As System.Windows.Forms.Label
    Friend WithEvents butRight1 As writertool.butRight
    Friend WithEvents lstSuggest As System.Windows.Forms.ListBox
    Friend WithEvents ChBox1 As writertool.chBox
    Friend WithEvents butCode1 As writertool.butCode
    Friend WithEvents mnuTools As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents mnuKeyboard As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSetting As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tmrWindow As System.Windows.Forms.Timer
End Class
