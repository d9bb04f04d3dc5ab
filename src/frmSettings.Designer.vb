<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSettings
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
        Me.grpBgdC = New System.Windows.Forms.GroupBox()
        Me.rdbCyan = New System.Windows.Forms.RadioButton()
        Me.rdbOrange = New System.Windows.Forms.RadioButton()
        Me.rdbGray = New System.Windows.Forms.RadioButton()
        Me.rdbDefault = New System.Windows.Forms.RadioButton()
        Me.ckbBgdC = New System.Windows.Forms.CheckBox()
        Me.lblMain = New System.Windows.Forms.Label()
        Me.lblName = New System.Windows.Forms.Label()
        Me.lblBgdC = New System.Windows.Forms.Label()
        Me.lblFont = New System.Windows.Forms.Label()
        Me.grpFonts = New System.Windows.Forms.GroupBox()
        Me.rdbFont3 = New System.Windows.Forms.RadioButton()
        Me.rdbFont1 = New System.Windows.Forms.RadioButton()
        Me.rdbFont2 = New System.Windows.Forms.RadioButton()
        Me.ckbFont = New System.Windows.Forms.CheckBox()
        Me.btnBack = New System.Windows.Forms.Button()
        Me.lblNIY = New System.Windows.Forms.Label()
        Me.grpBgdC.SuspendLayout()
        Me.grpFonts.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpBgdC
        '
        Me.grpBgdC.Controls.Add(Me.rdbCyan)
        Me.grpBgdC.Controls.Add(Me.rdbOrange)
        Me.grpBgdC.Controls.Add(Me.rdbGray)
        Me.grpBgdC.Controls.Add(Me.rdbDefault)
        Me.grpBgdC.Location = New System.Drawing.Point(199, 162)
        Me.grpBgdC.Name = "grpBgdC"
        Me.grpBgdC.Size = New System.Drawing.Size(141, 113)
        Me.grpBgdC.TabIndex = 0
        Me.grpBgdC.TabStop = False
        '
        'rdbCyan
        '
        Me.rdbCyan.AutoSize = True
        Me.rdbCyan.Location = New System.Drawing.Point(6, 88)
        Me.rdbCyan.Name = "rdbCyan"
        Me.rdbCyan.Size = New System.Drawing.Size(49, 17)
        Me.rdbCyan.TabIndex = 8
        Me.rdbCyan.TabStop = True
        Me.rdbCyan.Text = "Cyan"
        Me.rdbCyan.UseVisualStyleBackColor = True
        '
        'rdbOrange
        '
        Me.rdbOrange.AutoSize = True
        Me.rdbOrange.Location = New System.Drawing.Point(6, 65)
        Me.rdbOrange.Name = "rdbOrange"
        Me.rdbOrange.Size = New System.Drawing.Size(60, 17)
        Me.rdbOrange.TabIndex = 8
        Me.rdbOrange.TabStop = True
        Me.rdbOrange.Text = "Orange"
        Me.rdbOrange.UseVisualStyleBackColor = True
        '
        'rdbGray
        '
        Me.rdbGray.AutoSize = True
        Me.rdbGray.Location = New System.Drawing.Point(6, 42)
        Me.rdbGray.Name = "rdbGray"
        Me.rdbGray.Size = New System.Drawing.Size(47, 17)
        Me.rdbGray.TabIndex = 2
        Me.rdbGray.TabStop = True
        Me.rdbGray.Text = "Gray"
        Me.rdbGray.UseVisualStyleBackColor = True
        '
        'rdbDefault
        '
        Me.rdbDefault.AutoSize = True
        Me.rdbDefault.Location = New System.Drawing.Point(6, 19)
        Me.rdbDefault.Name = "rdbDefault"
        Me.rdbDefault.Size = New System.Drawing.Size(59, 17)
        Me.rdbDefault.TabIndex = 1
        Me.rdbDefault.TabStop = True
        Me.rdbDefault.Text = "Default"
        Me.rdbDefault.UseVisualStyleBackColor = True
        '
        'ckbBgdC
        '
        Me.ckbBgdC.AutoSize = True
        Me.ckbBgdC.Location = New System.Drawing.Point(199, 281)
        Me.ckbBgdC.Name = "ckbBgdC"
        Me.ckbBgdC.Size = New System.Drawing.Size(59, 17)
        Me.ckbBgdC.TabIndex = 2
        Me.ckbBgdC.Text = "Enable"
        Me.ckbBgdC.UseVisualStyleBackColor = True
        '
        'lblMain
        '
        Me.lblMain.BackColor = System.Drawing.Color.Turquoise
        Me.lblMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMain.Location = New System.Drawing.Point(12, 5)
        Me.lblMain.Name = "lblMain"
        Me.lblMain.Size = New System.Drawing.Size(760, 80)
        Me.lblMain.TabIndex = 5
        '
        'lblName
        '
        Me.lblName.AutoSize = True
        Me.lblName.Font = New System.Drawing.Font("Malgun Gothic", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName.Location = New System.Drawing.Point(284, 29)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(225, 37)
        Me.lblName.TabIndex = 6
        Me.lblName.Text = "UCAS Calculator"
        '
        'lblBgdC
        '
        Me.lblBgdC.AutoSize = True
        Me.lblBgdC.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblBgdC.Location = New System.Drawing.Point(195, 139)
        Me.lblBgdC.Name = "lblBgdC"
        Me.lblBgdC.Size = New System.Drawing.Size(145, 20)
        Me.lblBgdC.TabIndex = 7
        Me.lblBgdC.Text = "Background Colour"
        '
        'lblFont
        '
        Me.lblFont.AutoSize = True
        Me.lblFont.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblFont.Location = New System.Drawing.Point(462, 139)
        Me.lblFont.Name = "lblFont"
        Me.lblFont.Size = New System.Drawing.Size(80, 20)
        Me.lblFont.TabIndex = 8
        Me.lblFont.Text = "Font Type"
        '
        'grpFonts
        '
        Me.grpFonts.Controls.Add(Me.rdbFont3)
        Me.grpFonts.Controls.Add(Me.rdbFont1)
        Me.grpFonts.Controls.Add(Me.rdbFont2)
        Me.grpFonts.Location = New System.Drawing.Point(466, 162)
        Me.grpFonts.Name = "grpFonts"
        Me.grpFonts.Size = New System.Drawing.Size(141, 113)
        Me.grpFonts.TabIndex = 9
        Me.grpFonts.TabStop = False
        '
        'rdbFont3
        '
        Me.rdbFont3.AutoSize = True
        Me.rdbFont3.Location = New System.Drawing.Point(6, 65)
        Me.rdbFont3.Name = "rdbFont3"
        Me.rdbFont3.Size = New System.Drawing.Size(52, 17)
        Me.rdbFont3.TabIndex = 13
        Me.rdbFont3.TabStop = True
        Me.rdbFont3.Text = "Font3"
        Me.rdbFont3.UseVisualStyleBackColor = True
        '
        'rdbFont1
        '
        Me.rdbFont1.AutoSize = True
        Me.rdbFont1.Location = New System.Drawing.Point(6, 19)
        Me.rdbFont1.Name = "rdbFont1"
        Me.rdbFont1.Size = New System.Drawing.Size(55, 17)
        Me.rdbFont1.TabIndex = 11
        Me.rdbFont1.TabStop = True
        Me.rdbFont1.Text = "Font 1"
        Me.rdbFont1.UseVisualStyleBackColor = True
        '
        'rdbFont2
        '
        Me.rdbFont2.AutoSize = True
        Me.rdbFont2.Location = New System.Drawing.Point(6, 42)
        Me.rdbFont2.Name = "rdbFont2"
        Me.rdbFont2.Size = New System.Drawing.Size(55, 17)
        Me.rdbFont2.TabIndex = 12
        Me.rdbFont2.TabStop = True
        Me.rdbFont2.Text = "Font 2"
        Me.rdbFont2.UseVisualStyleBackColor = True
        '
        'ckbFont
        '
        Me.ckbFont.AutoSize = True
        Me.ckbFont.Location = New System.Drawing.Point(466, 281)
        Me.ckbFont.Name = "ckbFont"
        Me.ckbFont.Size = New System.Drawing.Size(59, 17)
        Me.ckbFont.TabIndex = 10
        Me.ckbFont.Text = "Enable"
        Me.ckbFont.UseVisualStyleBackColor = True
        '
        'btnBack
        '
        Me.btnBack.Location = New System.Drawing.Point(697, 426)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(75, 23)
        Me.btnBack.TabIndex = 11
        Me.btnBack.Text = "Back"
        Me.btnBack.UseVisualStyleBackColor = True
        '
        'lblNIY
        '
        Me.lblNIY.AutoSize = True
        Me.lblNIY.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblNIY.Location = New System.Drawing.Point(462, 119)
        Me.lblNIY.Name = "lblNIY"
        Me.lblNIY.Size = New System.Drawing.Size(158, 20)
        Me.lblNIY.TabIndex = 12
        Me.lblNIY.Text = "Not implemented yet!"
        '
        'frmSettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 461)
        Me.Controls.Add(Me.lblNIY)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.ckbFont)
        Me.Controls.Add(Me.grpFonts)
        Me.Controls.Add(Me.lblFont)
        Me.Controls.Add(Me.lblBgdC)
        Me.Controls.Add(Me.lblName)
        Me.Controls.Add(Me.lblMain)
        Me.Controls.Add(Me.ckbBgdC)
        Me.Controls.Add(Me.grpBgdC)
        Me.Name = "frmSettings"
        Me.Text = "frmSettings"
        Me.grpBgdC.ResumeLayout(False)
        Me.grpBgdC.PerformLayout()
        Me.grpFonts.ResumeLayout(False)
        Me.grpFonts.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents grpBgdC As GroupBox
    Friend WithEvents rdbDefault As RadioButton
    Friend WithEvents ckbBgdC As CheckBox
    Friend WithEvents lblMain As Label
    Friend WithEvents lblName As Label
    Friend WithEvents rdbCyan As RadioButton
    Friend WithEvents rdbOrange As RadioButton
    Friend WithEvents rdbGray As RadioButton
    Friend WithEvents lblBgdC As Label
    Friend WithEvents lblFont As Label
    Friend WithEvents grpFonts As GroupBox
    Friend WithEvents rdbFont3 As RadioButton
    Friend WithEvents rdbFont1 As RadioButton
    Friend WithEvents rdbFont2 As RadioButton
    Friend WithEvents ckbFont As CheckBox
    Friend WithEvents btnBack As Button
    Friend WithEvents lblNIY As Label
End Class
