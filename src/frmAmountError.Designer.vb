<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAmountError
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
        Me.lblAmountError = New System.Windows.Forms.Label()
        Me.btnOk = New System.Windows.Forms.Button()
        Me.lblInputError = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lblAmountError
        '
        Me.lblAmountError.AutoSize = True
        Me.lblAmountError.Location = New System.Drawing.Point(57, 9)
        Me.lblAmountError.Name = "lblAmountError"
        Me.lblAmountError.Size = New System.Drawing.Size(197, 13)
        Me.lblAmountError.TabIndex = 0
        Me.lblAmountError.Text = "Error! The amount of grades should be 9"
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(216, 58)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.TabIndex = 1
        Me.btnOk.Text = "Ok"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'lblInputError
        '
        Me.lblInputError.AutoSize = True
        Me.lblInputError.Location = New System.Drawing.Point(91, 22)
        Me.lblInputError.Name = "lblInputError"
        Me.lblInputError.Size = New System.Drawing.Size(121, 13)
        Me.lblInputError.TabIndex = 3
        Me.lblInputError.Text = "Input must be a number!"
        '
        'frmAmountError
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(303, 93)
        Me.Controls.Add(Me.lblInputError)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.lblAmountError)
        Me.Name = "frmAmountError"
        Me.Text = "frmAmountError"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblAmountError As Label
    Friend WithEvents btnOk As Button
    Friend WithEvents lblInputError As Label
End Class
