<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSetting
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSetting))
        Me.chStartup = New System.Windows.Forms.CheckBox()
        Me.chLock = New System.Windows.Forms.CheckBox()
        Me.chLocalFont = New System.Windows.Forms.CheckBox()
        Me.chOffSuggest = New System.Windows.Forms.CheckBox()
        Me.numResult = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.butCancel = New System.Windows.Forms.Button()
        Me.butOK = New System.Windows.Forms.Button()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.trTranslateSpeed = New System.Windows.Forms.TrackBar()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        CType(Me.numResult, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.trTranslateSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'chStartup
        '
        Me.chStartup.AutoSize = True
        Me.chStartup.Location = New System.Drawing.Point(19, 74)
        Me.chStartup.Name = "chStartup"
        Me.chStartup.Size = New System.Drawing.Size(160, 17)
        Me.chStartup.TabIndex = 0
        Me.chStartup.Text = "Launch on Windows start-up"
        Me.chStartup.UseVisualStyleBackColor = True
        '
        'chLock
        '
        Me.chLock.AutoSize = True
        Me.chLock.Location = New System.Drawing.Point(19, 97)
        Me.chLock.Name = "chLock"
        Me.chLock.Size = New System.Drawing.Size(86, 17)
        Me.chLock.TabIndex = 2
        Me.chLock.Text = "Lock window"
        Me.chLock.UseVisualStyleBackColor = True
        '
        'chLocalFont
        '
        Me.chLocalFont.AutoSize = True
        Me.chLocalFont.Location = New System.Drawing.Point(19, 158)
        Me.chLocalFont.Name = "chLocalFont"
        Me.chLocalFont.Size = New System.Drawing.Size(151, 17)
        Me.chLocalFont.TabIndex = 3
        Me.chLocalFont.Text = "Start with Local Font Mode"
        Me.chLocalFont.UseVisualStyleBackColor = True
        '
        'chOffSuggest
        '
        Me.chOffSuggest.AutoSize = True
        Me.chOffSuggest.Location = New System.Drawing.Point(19, 181)
        Me.chOffSuggest.Name = "chOffSuggest"
        Me.chOffSuggest.Size = New System.Drawing.Size(190, 17)
        Me.chOffSuggest.TabIndex = 4
        Me.chOffSuggest.Text = "Disable automatic word suggestion"
        Me.chOffSuggest.UseVisualStyleBackColor = True
        '
        'numResult
        '
        Me.numResult.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.numResult.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.numResult.Location = New System.Drawing.Point(181, 239)
        Me.numResult.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.numResult.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numResult.Name = "numResult"
        Me.numResult.Size = New System.Drawing.Size(45, 16)
        Me.numResult.TabIndex = 5
        Me.numResult.Value = New Decimal(New Integer() {9, 0, 0, 0})
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(19, 238)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(161, 13)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Maximum number of suggestion :"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(12, 44)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(138, 19)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Application Settings"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(12, 127)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(130, 19)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Translator Settings"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Gray
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(238, 34)
        Me.Panel1.TabIndex = 11
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(12, 9)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(62, 19)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Settings"
        '
        'butCancel
        '
        Me.butCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.butCancel.Location = New System.Drawing.Point(151, 320)
        Me.butCancel.Name = "butCancel"
        Me.butCancel.Size = New System.Drawing.Size(75, 23)
        Me.butCancel.TabIndex = 12
        Me.butCancel.Text = "Cancel"
        Me.butCancel.UseVisualStyleBackColor = True
        '
        'butOK
        '
        Me.butOK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.butOK.Location = New System.Drawing.Point(70, 320)
        Me.butOK.Name = "butOK"
        Me.butOK.Size = New System.Drawing.Size(75, 23)
        Me.butOK.TabIndex = 13
        Me.butOK.Text = "OK"
        Me.butOK.UseVisualStyleBackColor = True
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Sinhala", "Tamil", "English"})
        Me.ComboBox1.Location = New System.Drawing.Point(141, 206)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(85, 21)
        Me.ComboBox1.TabIndex = 14
        Me.ComboBox1.Text = "Sinhala"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(19, 209)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(110, 13)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "Translating Language :"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(18, 263)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(115, 13)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Text translating speed :"
        '
        'trTranslateSpeed
        '
        Me.trTranslateSpeed.BackColor = System.Drawing.Color.DimGray
        Me.trTranslateSpeed.Location = New System.Drawing.Point(50, 279)
        Me.trTranslateSpeed.Name = "trTranslateSpeed"
        Me.trTranslateSpeed.Size = New System.Drawing.Size(131, 45)
        Me.trTranslateSpeed.TabIndex = 8
        Me.trTranslateSpeed.TickStyle = System.Windows.Forms.TickStyle.None
        Me.trTranslateSpeed.Value = 5
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(25, 281)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(29, 13)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "Slow"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(176, 282)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(27, 13)
        Me.Label8.TabIndex = 17
        Me.Label8.Text = "Fast"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(197, 1)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(36, 34)
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'frmSetting
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DimGray
        Me.ClientSize = New System.Drawing.Size(238, 356)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.butOK)
        Me.Controls.Add(Me.butCancel)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.trTranslateSpeed)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.numResult)
        Me.Controls.Add(Me.chOffSuggest)
        Me.Controls.Add(Me.chLocalFont)
        Me.Controls.Add(Me.chLock)
        Me.Controls.Add(Me.chStartup)
        Me.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmSetting"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "frmSetting"
        CType(Me.numResult, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.trTranslateSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents chStartup As System.Windows.Forms.CheckBox
    Friend WithEvents chLock As System.Windows.Forms.CheckBox
    Friend WithEvents chLocalFont As System.Windows.Forms.CheckBox
    Friend WithEvents chOffSuggest As System.Windows.Forms.CheckBox
    Friend WithEvents numResult As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents butCancel As System.Windows.Forms.Button
    Friend WithEvents butOK As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents trTranslateSpeed As System.Windows.Forms.TrackBar
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
End Class
