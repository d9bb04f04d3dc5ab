''' <summary>
''' Lets the user pick one background color and applies it to this form and to the calculate, main
''' and both amount-error forms through their default instances. The Back button returns to the main
''' form. The color choices are enabled only while their check box is ticked.
''' </summary>
Public Class frmSettings
    Private Sub ckbFont_CheckedChanged(sender As Object, e As EventArgs) Handles ckbFont.CheckedChanged

    End Sub

    Private Sub btnBack_Click(sender As Object, e As EventArgs) Handles btnBack.Click
        ' Hides rather than closes, so this default instance and its radio-button state survive
        ' until the next visit.
        Me.Hide()
        frmMain.Show()
    End Sub

    Private Sub ckbBgdC_CheckedChanged(sender As Object, e As EventArgs) Handles ckbBgdC.CheckedChanged
        ' Follows the check box both ways, so unticking it disables the color choices again.
        If ckbBgdC.Checked = True Then
            grpBgdC.Enabled = True
        Else
            grpBgdC.Enabled = False
        End If
    End Sub

    Private Sub rdbDefault_CheckedChanged(sender As Object, e As EventArgs) Handles rdbDefault.CheckedChanged
        ' Uses the system default color rather than a fixed one.
        Me.BackColor = Control.DefaultBackColor
        frmCalculate.BackColor = Control.DefaultBackColor
        frmMain.BackColor = Control.DefaultBackColor
        frmAmountError.BackColor = Control.DefaultBackColor
        frmAmountError2.BackColor = Control.DefaultBackColor
    End Sub

    Private Sub rdbGray_CheckedChanged(sender As Object, e As EventArgs) Handles rdbGray.CheckedChanged
        Me.BackColor = Color.Gray
        frmCalculate.BackColor = Color.Gray
        frmAmountError.BackColor = Color.Gray
        frmAmountError2.BackColor = Color.Gray
        frmMain.BackColor = Color.Gray
    End Sub

    Private Sub rdbOrange_CheckedChanged(sender As Object, e As EventArgs) Handles rdbOrange.CheckedChanged
        Me.BackColor = Color.Coral
        frmCalculate.BackColor = Color.Coral
        frmAmountError.BackColor = Color.Coral
        frmAmountError2.BackColor = Color.Coral
        frmMain.BackColor = Color.Coral
    End Sub

    Private Sub rdbCyan_CheckedChanged(sender As Object, e As EventArgs) Handles rdbCyan.CheckedChanged
        Me.BackColor = Color.Cyan
        frmCalculate.BackColor = Color.Cyan
        frmAmountError.BackColor = Color.Cyan
        frmAmountError2.BackColor = Color.Cyan
        frmMain.BackColor = Color.Cyan
    End Sub
End Class
