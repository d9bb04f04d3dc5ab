''' <summary>
''' Clicking OK hides this form, keeping it loaded, and shows the frmCalculate default instance.
''' </summary>
Public Class frmAmountError
    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        Me.Hide()

        frmCalculate.Show()
    End Sub
End Class
