''' <summary>
''' The Back button hides this form, without closing it, and shows frmMain.
''' </summary>
Public Class frmDescription
    Private Sub Back_Click(sender As Object, e As EventArgs) Handles Back.Click
        Hide()
        frmMain.Show()
    End Sub
End Class
