<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.lblName = New System.Windows.Forms.Label()
        Me.lblMain = New System.Windows.Forms.Label()
        Me.btnCalculate = New System.Windows.Forms.Button()
        Me.btnSettings = New System.Windows.Forms.Button()
        Me.btnHelp = New System.Windows.Forms.Button()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.pcbUCAS2 = New System.Windows.Forms.PictureBox()
        Me.pcbUCAS1 = New System.Windows.Forms.PictureBox()
        CType(Me.pcbUCAS2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pcbUCAS1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblName
        '
        Me.lblName.AutoSize = True
        Me.lblName.Font = New System.Drawing.Font("Malgun Gothic", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName.Location = New System.Drawing.Point(285, 29)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(225, 37)
        Me.lblName.TabIndex = 0
        Me.lblName.Text = "UCAS Calculator"
        '
        'lblMain
        '
        Me.lblMain.BackColor = System.Drawing.Color.Turquoise
        Me.lblMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMain.Location = New System.Drawing.Point(12, 9)
        Me.lblMain.Name = "lblMain"
        Me.lblMain.Size = New System.Drawing.Size(760, 80)
        Me.lblMain.TabIndex = 1
        '
        'btnCalculate
        '
        Me.btnCalculate.BackColor = System.Drawing.Color.Turquoise
        Me.btnCalculate.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalculate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnCalculate.Location = New System.Drawing.Point(320, 128)
        Me.btnCalculate.Name = "btnCalculate"
        Me.btnCalculate.Size = New System.Drawing.Size(150, 50)
        Me.btnCalculate.TabIndex = 3
        Me.btnCalculate.Text = "Calculate"
        Me.btnCalculate.UseVisualStyleBackColor = False
        '
        'btnSettings
        '
        Me.btnSettings.BackColor = System.Drawing.Color.Turquoise
        Me.btnSettings.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSettings.Location = New System.Drawing.Point(320, 192)
        Me.btnSettings.Name = "btnSettings"
        Me.btnSettings.Size = New System.Drawing.Size(150, 50)
        Me.btnSettings.TabIndex = 4
        Me.btnSettings.Text = "Settings"
        Me.btnSettings.UseVisualStyleBackColor = False
        '
        'btnHelp
        '
        Me.btnHelp.BackColor = System.Drawing.Color.Turquoise
        Me.btnHelp.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHelp.Location = New System.Drawing.Point(320, 256)
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.Size = New System.Drawing.Size(150, 50)
        Me.btnHelp.TabIndex = 5
        Me.btnHelp.Text = "Description"
        Me.btnHelp.UseVisualStyleBackColor = False
        '
        'btnExit
        '
        Me.btnExit.BackColor = System.Drawing.Color.Turquoise
        Me.btnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.Location = New System.Drawing.Point(320, 320)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(150, 50)
        Me.btnExit.TabIndex = 6
        Me.btnExit.Text = "Exit"
        Me.btnExit.UseVisualStyleBackColor = False
        '
        'pcbUCAS2
        '
        Me.pcbUCAS2.Image = CType(resources.GetObject("pcbUCAS2.Image"), System.Drawing.Image)
        Me.pcbUCAS2.Location = New System.Drawing.Point(481, 129)
        Me.pcbUCAS2.Name = "pcbUCAS2"
        Me.pcbUCAS2.Size = New System.Drawing.Size(291, 241)
        Me.pcbUCAS2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pcbUCAS2.TabIndex = 7
        Me.pcbUCAS2.TabStop = False
        '
        'pcbUCAS1
        '
        Me.pcbUCAS1.Image = CType(resources.GetObject("pcbUCAS1.Image"), System.Drawing.Image)
        Me.pcbUCAS1.Location = New System.Drawing.Point(12, 128)
        Me.pcbUCAS1.Name = "pcbUCAS1"
        Me.pcbUCAS1.Size = New System.Drawing.Size(291, 241)
        Me.pcbUCAS1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pcbUCAS1.TabIndex = 8
        Me.pcbUCAS1.TabStop = False
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 461)
        Me.Controls.Add(Me.pcbUCAS1)
        Me.Controls.Add(Me.pcbUCAS2)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnHelp)
        Me.Controls.Add(Me.btnSettings)
        Me.Controls.Add(Me.btnCalculate)
        Me.Controls.Add(Me.lblName)
        Me.Controls.Add(Me.lblMain)
        Me.Name = "frmMain"
        CType(Me.pcbUCAS2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pcbUCAS1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ColorDialog1 As ColorDialog
    Friend WithEvents lblName As Label
    Friend WithEvents lblMain As Label
    Friend WithEvents btnCalculate As Button
    Friend WithEvents btnSettings As Button
    Friend WithEvents btnHelp As Button
    Friend WithEvents btnExit As Button
    Friend WithEvents pcbUCAS2 As PictureBox
    Friend WithEvents pcbUCAS1 As PictureBox
End Class
