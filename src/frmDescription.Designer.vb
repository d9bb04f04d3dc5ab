<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmDescription
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.lblMain = New System.Windows.Forms.Label()
        Me.lblName = New System.Windows.Forms.Label()
        Me.lblWhat = New System.Windows.Forms.Label()
        Me.lblHow = New System.Windows.Forms.Label()
        Me.lblCredits = New System.Windows.Forms.Label()
        Me.lblWhat1 = New System.Windows.Forms.Label()
        Me.lblHow1 = New System.Windows.Forms.Label()
        Me.lblCredit = New System.Windows.Forms.Label()
        Me.Back = New System.Windows.Forms.Button()
        Me.lblHow2 = New System.Windows.Forms.Label()
        Me.lblHow3 = New System.Windows.Forms.Label()
        Me.lblHow4 = New System.Windows.Forms.Label()
        Me.lblCredit2 = New System.Windows.Forms.Label()
        Me.lblCredit3 = New System.Windows.Forms.Label()
        Me.lblWhat2 = New System.Windows.Forms.Label()
        Me.lblWhat3 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lblMain
        '
        Me.lblMain.BackColor = System.Drawing.Color.Turquoise
        Me.lblMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMain.Location = New System.Drawing.Point(12, 9)
        Me.lblMain.Name = "lblMain"
        Me.lblMain.Size = New System.Drawing.Size(760, 80)
        Me.lblMain.TabIndex = 6
        '
        'lblName
        '
        Me.lblName.AutoSize = True
        Me.lblName.Font = New System.Drawing.Font("Malgun Gothic", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName.Location = New System.Drawing.Point(283, 30)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(225, 37)
        Me.lblName.TabIndex = 7
        Me.lblName.Text = "UCAS Calculator"
        '
        'lblWhat
        '
        Me.lblWhat.AutoSize = True
        Me.lblWhat.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblWhat.Location = New System.Drawing.Point(155, 151)
        Me.lblWhat.Name = "lblWhat"
        Me.lblWhat.Size = New System.Drawing.Size(209, 20)
        Me.lblWhat.TabIndex = 8
        Me.lblWhat.Text = "What is UCAS Calculator"
        '
        'lblHow
        '
        Me.lblHow.AutoSize = True
        Me.lblHow.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblHow.Location = New System.Drawing.Point(155, 228)
        Me.lblHow.Name = "lblHow"
        Me.lblHow.Size = New System.Drawing.Size(154, 20)
        Me.lblHow.TabIndex = 9
        Me.lblHow.Text = "How does it works"
        '
        'lblCredits
        '
        Me.lblCredits.AutoSize = True
        Me.lblCredits.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblCredits.Location = New System.Drawing.Point(155, 305)
        Me.lblCredits.Name = "lblCredits"
        Me.lblCredits.Size = New System.Drawing.Size(66, 20)
        Me.lblCredits.TabIndex = 10
        Me.lblCredits.Text = "Credits"
        '
        'lblWhat1
        '
        Me.lblWhat1.AutoSize = True
        Me.lblWhat1.Location = New System.Drawing.Point(156, 171)
        Me.lblWhat1.Name = "lblWhat1"
        Me.lblWhat1.Size = New System.Drawing.Size(320, 13)
        Me.lblWhat1.TabIndex = 11
        Me.lblWhat1.Text = "This is a special program designed to calculate grades for courses "
        '
        'lblHow1
        '
        Me.lblHow1.AutoSize = True
        Me.lblHow1.Location = New System.Drawing.Point(156, 248)
        Me.lblHow1.Name = "lblHow1"
        Me.lblHow1.Size = New System.Drawing.Size(243, 13)
        Me.lblHow1.TabIndex = 12
        Me.lblHow1.Text = "1) Select your qualification from the drop-down list."
        '
        'lblCredit
        '
        Me.lblCredit.AutoSize = True
        Me.lblCredit.Location = New System.Drawing.Point(156, 325)
        Me.lblCredit.Name = "lblCredit"
        Me.lblCredit.Size = New System.Drawing.Size(388, 13)
        Me.lblCredit.TabIndex = 13
        Me.lblCredit.Text = "The program was developed by Example College Student as the part of IT Unit 14."
        '
        'Back
        '
        Me.Back.Location = New System.Drawing.Point(697, 426)
        Me.Back.Name = "Back"
        Me.Back.Size = New System.Drawing.Size(75, 23)
        Me.Back.TabIndex = 14
        Me.Back.Text = "Back"
        Me.Back.UseVisualStyleBackColor = True
        '
        'lblHow2
        '
        Me.lblHow2.AutoSize = True
        Me.lblHow2.Location = New System.Drawing.Point(156, 261)
        Me.lblHow2.Name = "lblHow2"
        Me.lblHow2.Size = New System.Drawing.Size(154, 13)
        Me.lblHow2.TabIndex = 15
        Me.lblHow2.Text = "2) Enter your grade. (P, M or D)"
        '
        'lblHow3
        '
        Me.lblHow3.AutoSize = True
        Me.lblHow3.Location = New System.Drawing.Point(156, 274)
        Me.lblHow3.Name = "lblHow3"
        Me.lblHow3.Size = New System.Drawing.Size(128, 13)
        Me.lblHow3.TabIndex = 16
        Me.lblHow3.Text = "3) Press Calculate button."
        '
        'lblHow4
        '
        Me.lblHow4.AutoSize = True
        Me.lblHow4.Location = New System.Drawing.Point(156, 287)
        Me.lblHow4.Name = "lblHow4"
        Me.lblHow4.Size = New System.Drawing.Size(201, 13)
        Me.lblHow4.TabIndex = 17
        Me.lblHow4.Text = "4) Compare the points to the UCAS table."
        '
        'lblCredit2
        '
        Me.lblCredit2.AutoSize = True
        Me.lblCredit2.Location = New System.Drawing.Point(156, 338)
        Me.lblCredit2.Name = "lblCredit2"
        Me.lblCredit2.Size = New System.Drawing.Size(135, 13)
        Me.lblCredit2.TabIndex = 18
        Me.lblCredit2.Text = "Jane Doe 00000000"
        '
        'lblCredit3
        '
        Me.lblCredit3.AutoSize = True
        Me.lblCredit3.Location = New System.Drawing.Point(156, 351)
        Me.lblCredit3.Name = "lblCredit3"
        Me.lblCredit3.Size = New System.Drawing.Size(54, 13)
        Me.lblCredit3.TabIndex = 19
        Me.lblCredit3.Text = "Nov 2020"
        '
        'lblWhat2
        '
        Me.lblWhat2.AutoSize = True
        Me.lblWhat2.Location = New System.Drawing.Point(156, 184)
        Me.lblWhat2.Name = "lblWhat2"
        Me.lblWhat2.Size = New System.Drawing.Size(329, 13)
        Me.lblWhat2.TabIndex = 20
        Me.lblWhat2.Text = "and get Tariff Points, with which you can calculate the grade for the "
        '
        'lblWhat3
        '
        Me.lblWhat3.AutoSize = True
        Me.lblWhat3.Location = New System.Drawing.Point(156, 197)
        Me.lblWhat3.Name = "lblWhat3"
        Me.lblWhat3.Size = New System.Drawing.Size(42, 13)
        Me.lblWhat3.TabIndex = 21
        Me.lblWhat3.Text = "course."
        '
        'frmDescription
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 461)
        Me.Controls.Add(Me.lblWhat3)
        Me.Controls.Add(Me.lblWhat2)
        Me.Controls.Add(Me.lblCredit3)
        Me.Controls.Add(Me.lblCredit2)
        Me.Controls.Add(Me.lblHow4)
        Me.Controls.Add(Me.lblHow3)
        Me.Controls.Add(Me.lblHow2)
        Me.Controls.Add(Me.Back)
        Me.Controls.Add(Me.lblCredit)
        Me.Controls.Add(Me.lblHow1)
        Me.Controls.Add(Me.lblWhat1)
        Me.Controls.Add(Me.lblCredits)
        Me.Controls.Add(Me.lblHow)
        Me.Controls.Add(Me.lblWhat)
        Me.Controls.Add(Me.lblName)
        Me.Controls.Add(Me.lblMain)
        Me.Name = "frmDescription"
        Me.Text = "frmDescription"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblMain As Label
    Friend WithEvents lblName As Label
    Friend WithEvents lblWhat As Label
    Friend WithEvents lblHow As Label
    Friend WithEvents lblCredits As Label
    Friend WithEvents lblWhat1 As Label
    Friend WithEvents lblHow1 As Label
    Friend WithEvents lblCredit As Label
    Friend WithEvents Back As Button
    Friend WithEvents lblHow2 As Label
    Friend WithEvents lblHow3 As Label
    Friend WithEvents lblHow4 As Label
    Friend WithEvents lblCredit2 As Label
    Friend WithEvents lblCredit3 As Label
    Friend WithEvents lblWhat2 As Label
    Friend WithEvents lblWhat3 As Label
End Class
