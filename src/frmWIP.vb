''' <summary>
''' Closes the form when its close button is clicked.
''' </summary>
Public Class frmWIP
    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
