''' <summary>
''' Computes a weighted total from three counts typed into text boxes, with the combo box choosing
''' which total count the counts must add up to. Each text box's TextChanged handler keeps its field
''' current, so btnCal_Click reads the fields rather than the boxes. Choosing a qualification swaps
''' which table and label are visible.
''' </summary>
Public Class frmCalculate
    Private P As Decimal
    Private M As Decimal
    Private D As Decimal
    Private Result As Decimal
    Private Sub frmCalculate_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        pbx90Table.Hide()
        lbl90Table.Hide()
        pbx180Table.Hide()
        lbl180Table.Hide()
    End Sub

    Private Sub txtP_TextChanged(sender As Object, e As EventArgs) Handles txtP.TextChanged
        ' Val reads only a leading number and yields 0 otherwise, so "abc" or a cleared box sets P
        ' to 0.
        P = Val(txtP.Text)
    End Sub

    Private Sub txtM_TextChanged(sender As Object, e As EventArgs) Handles txtM.TextChanged
        M = Val(txtM.Text)
    End Sub
    Private Sub txtD_TextChanged(sender As Object, e As EventArgs) Handles txtD.TextChanged
        D = Val(txtD.Text)
    End Sub
    Private Sub btnCal_Click(sender As Object, e As EventArgs) Handles btnCal.Click
        If cmbQual.SelectedIndex = 0 Then
            ' Index 0 requires a total of 9. For example, 3+3+2=8 hides this form and shows the
            ' error form.
            If P + M + D <> 9 Then
                Me.Hide()
                frmAmountError.Show()
                txtP.Clear()
                txtM.Clear()
                txtD.Clear()
            End If
        ElseIf cmbQual.SelectedIndex = 1 Then
            If P + M + D <> 18 Then
                Me.Hide()
                frmAmountError2.Show()
                txtP.Clear()
                txtM.Clear()
                txtD.Clear()
            End If
        End If
        ' This runs even after a failed check, where the Clear calls have already zeroed P, M and
        ' D through TextChanged. In that case the result is 0. For example, 3, 3 and 3 gives
        ' 210+240+270=720.
        Result = P * 70 + M * 80 + D * 90
        lblResult.Text = Result

    End Sub

    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles btnClear.Click
        txtP.Clear()
        txtM.Clear()
        txtD.Clear()
        lblResult.Text = 0
    End Sub

    Private Sub btnBack_Click(sender As Object, e As EventArgs) Handles btnBack.Click
        Me.Hide()
        frmMain.Show()
    End Sub

    Private Sub pbx90Table_Click(sender As Object, e As EventArgs) Handles pbx90Table.Click

    End Sub

    Private Sub cmbQual_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbQual.SelectedIndexChanged
        If cmbQual.SelectedIndex = 0 Then
            pbx90Table.Show()
            lbl90Table.Show()
            pbx180Table.Hide()
            lbl180Table.Hide()
        ElseIf cmbQual.SelectedIndex = 1 Then
            pbx180Table.Show()
            lbl180Table.Show()
            pbx90Table.Hide()
            lbl90Table.Hide()
        End If
    End Sub
    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        frmWIP.Show()
    End Sub
End Class
