<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCalculate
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCalculate))
        Me.lblMain = New System.Windows.Forms.Label()
        Me.lblName = New System.Windows.Forms.Label()
        Me.lblQual = New System.Windows.Forms.Label()
        Me.lblP = New System.Windows.Forms.Label()
        Me.cmbQual = New System.Windows.Forms.ComboBox()
        Me.txtP = New System.Windows.Forms.TextBox()
        Me.lblM = New System.Windows.Forms.Label()
        Me.txtM = New System.Windows.Forms.TextBox()
        Me.lblD = New System.Windows.Forms.Label()
        Me.txtD = New System.Windows.Forms.TextBox()
        Me.lblResult = New System.Windows.Forms.Label()
        Me.lblPoints = New System.Windows.Forms.Label()
        Me.btnCal = New System.Windows.Forms.Button()
        Me.btnBack = New System.Windows.Forms.Button()
        Me.btnClear = New System.Windows.Forms.Button()
        Me.lbl90Table = New System.Windows.Forms.Label()
        Me.pbx90Table = New System.Windows.Forms.PictureBox()
        Me.lbl180Table = New System.Windows.Forms.Label()
        Me.pbx180Table = New System.Windows.Forms.PictureBox()
        Me.btnSave = New System.Windows.Forms.Button()
        CType(Me.pbx90Table, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx180Table, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblMain
        '
        Me.lblMain.BackColor = System.Drawing.Color.Turquoise
        Me.lblMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMain.Location = New System.Drawing.Point(12, 9)
        Me.lblMain.Name = "lblMain"
        Me.lblMain.Size = New System.Drawing.Size(760, 80)
        Me.lblMain.TabIndex = 4
        '
        'lblName
        '
        Me.lblName.AutoSize = True
        Me.lblName.Font = New System.Drawing.Font("Malgun Gothic", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName.Location = New System.Drawing.Point(284, 29)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(225, 37)
        Me.lblName.TabIndex = 5
        Me.lblName.Text = "UCAS Calculator"
        '
        'lblQual
        '
        Me.lblQual.AutoSize = True
        Me.lblQual.Location = New System.Drawing.Point(89, 131)
        Me.lblQual.Name = "lblQual"
        Me.lblQual.Size = New System.Drawing.Size(129, 13)
        Me.lblQual.TabIndex = 6
        Me.lblQual.Text = "Please select qualification"
        '
        'lblP
        '
        Me.lblP.AutoSize = True
        Me.lblP.Location = New System.Drawing.Point(89, 183)
        Me.lblP.Name = "lblP"
        Me.lblP.Size = New System.Drawing.Size(184, 13)
        Me.lblP.TabIndex = 8
        Me.lblP.Text = "Write the amount of Passes you have"
        '
        'cmbQual
        '
        Me.cmbQual.FormattingEnabled = True
        Me.cmbQual.Items.AddRange(New Object() {"BTEC Level 3 National Extended Diploma 90 credit", "BTEC Level 3 National Extended Diploma 180 credit"})
        Me.cmbQual.Location = New System.Drawing.Point(92, 147)
        Me.cmbQual.Name = "cmbQual"
        Me.cmbQual.Size = New System.Drawing.Size(218, 21)
        Me.cmbQual.TabIndex = 9
        '
        'txtP
        '
        Me.txtP.Location = New System.Drawing.Point(92, 199)
        Me.txtP.Multiline = True
        Me.txtP.Name = "txtP"
        Me.txtP.Size = New System.Drawing.Size(82, 22)
        Me.txtP.TabIndex = 23
        '
        'lblM
        '
        Me.lblM.AutoSize = True
        Me.lblM.Location = New System.Drawing.Point(89, 240)
        Me.lblM.Name = "lblM"
        Me.lblM.Size = New System.Drawing.Size(178, 13)
        Me.lblM.TabIndex = 24
        Me.lblM.Text = "Write the amount of Merits you have"
        '
        'txtM
        '
        Me.txtM.Location = New System.Drawing.Point(92, 256)
        Me.txtM.Multiline = True
        Me.txtM.Name = "txtM"
        Me.txtM.Size = New System.Drawing.Size(82, 22)
        Me.txtM.TabIndex = 25
        '
        'lblD
        '
        Me.lblD.AutoSize = True
        Me.lblD.BackColor = System.Drawing.Color.Transparent
        Me.lblD.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblD.Location = New System.Drawing.Point(89, 299)
        Me.lblD.Name = "lblD"
        Me.lblD.Size = New System.Drawing.Size(204, 13)
        Me.lblD.TabIndex = 26
        Me.lblD.Text = "Write the amount of Distinctions you have"
        '
        'txtD
        '
        Me.txtD.Location = New System.Drawing.Point(92, 315)
        Me.txtD.Multiline = True
        Me.txtD.Name = "txtD"
        Me.txtD.Size = New System.Drawing.Size(82, 22)
        Me.txtD.TabIndex = 27
        '
        'lblResult
        '
        Me.lblResult.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblResult.Location = New System.Drawing.Point(92, 393)
        Me.lblResult.Name = "lblResult"
        Me.lblResult.Size = New System.Drawing.Size(38, 21)
        Me.lblResult.TabIndex = 28
        '
        'lblPoints
        '
        Me.lblPoints.AutoSize = True
        Me.lblPoints.Location = New System.Drawing.Point(89, 380)
        Me.lblPoints.Name = "lblPoints"
        Me.lblPoints.Size = New System.Drawing.Size(112, 13)
        Me.lblPoints.TabIndex = 29
        Me.lblPoints.Text = "Your TARIF points are"
        '
        'btnCal
        '
        Me.btnCal.Location = New System.Drawing.Point(92, 343)
        Me.btnCal.Name = "btnCal"
        Me.btnCal.Size = New System.Drawing.Size(75, 23)
        Me.btnCal.TabIndex = 30
        Me.btnCal.Text = "Calculate"
        Me.btnCal.UseVisualStyleBackColor = True
        '
        'btnBack
        '
        Me.btnBack.Location = New System.Drawing.Point(658, 393)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(75, 23)
        Me.btnBack.TabIndex = 31
        Me.btnBack.Text = "Back"
        Me.btnBack.UseVisualStyleBackColor = True
        '
        'btnClear
        '
        Me.btnClear.Location = New System.Drawing.Point(235, 343)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(75, 23)
        Me.btnClear.TabIndex = 32
        Me.btnClear.Text = "Clear"
        Me.btnClear.UseVisualStyleBackColor = True
        '
        'lbl90Table
        '
        Me.lbl90Table.AutoSize = True
        Me.lbl90Table.Location = New System.Drawing.Point(458, 131)
        Me.lbl90Table.Name = "lbl90Table"
        Me.lbl90Table.Size = New System.Drawing.Size(278, 13)
        Me.lbl90Table.TabIndex = 33
        Me.lbl90Table.Text = "BTEC Level 3 National Extended Diploma 90 credit Table"
        '
        'pbx90Table
        '
        Me.pbx90Table.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbx90Table.Image = CType(resources.GetObject("pbx90Table.Image"), System.Drawing.Image)
        Me.pbx90Table.Location = New System.Drawing.Point(464, 147)
        Me.pbx90Table.Name = "pbx90Table"
        Me.pbx90Table.Size = New System.Drawing.Size(272, 196)
        Me.pbx90Table.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbx90Table.TabIndex = 34
        Me.pbx90Table.TabStop = False
        '
        'lbl180Table
        '
        Me.lbl180Table.AutoSize = True
        Me.lbl180Table.Location = New System.Drawing.Point(461, 131)
        Me.lbl180Table.Name = "lbl180Table"
        Me.lbl180Table.Size = New System.Drawing.Size(254, 13)
        Me.lbl180Table.TabIndex = 35
        Me.lbl180Table.Text = "BTEC Level 3 National Extended Diploma 180 credit"
        '
        'pbx180Table
        '
        Me.pbx180Table.Image = CType(resources.GetObject("pbx180Table.Image"), System.Drawing.Image)
        Me.pbx180Table.Location = New System.Drawing.Point(464, 147)
        Me.pbx180Table.Name = "pbx180Table"
        Me.pbx180Table.Size = New System.Drawing.Size(272, 196)
        Me.pbx180Table.TabIndex = 36
        Me.pbx180Table.TabStop = False
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(464, 393)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 37
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'frmCalculate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 461)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.pbx180Table)
        Me.Controls.Add(Me.lbl180Table)
        Me.Controls.Add(Me.pbx90Table)
        Me.Controls.Add(Me.lbl90Table)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.btnCal)
        Me.Controls.Add(Me.lblPoints)
        Me.Controls.Add(Me.lblResult)
        Me.Controls.Add(Me.txtD)
        Me.Controls.Add(Me.lblD)
        Me.Controls.Add(Me.txtM)
        Me.Controls.Add(Me.lblM)
        Me.Controls.Add(Me.txtP)
        Me.Controls.Add(Me.cmbQual)
        Me.Controls.Add(Me.lblP)
        Me.Controls.Add(Me.lblQual)
        Me.Controls.Add(Me.lblName)
        Me.Controls.Add(Me.lblMain)
        Me.Name = "frmCalculate"
        Me.Text = "frmCalculate"
        CType(Me.pbx90Table, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx180Table, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblMain As Label
    Friend WithEvents lblName As Label
    Friend WithEvents lblQual As Label
    Friend WithEvents lblP As Label
    Friend WithEvents cmbQual As ComboBox
    Friend WithEvents txtP As TextBox
    Friend WithEvents lblM As Label
    Friend WithEvents txtM As TextBox
    Friend WithEvents lblD As Label
    Friend WithEvents txtD As TextBox
    Friend WithEvents lblResult As Label
    Friend WithEvents lblPoints As Label
    Friend WithEvents btnCal As Button
    Friend WithEvents btnBack As Button
    Friend WithEvents btnClear As Button
    Friend WithEvents lbl90Table As Label
    Friend WithEvents pbx90Table As PictureBox
    Friend WithEvents lbl180Table As Label
    Friend WithEvents pbx180Table As PictureBox
    Friend WithEvents btnSave As Button
End Class
