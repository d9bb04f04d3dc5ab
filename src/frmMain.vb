''' <summary>
''' Main menu form where each navigation button shows another form's default instance and hides this
''' one, while Exit closes it.
''' </summary>
Public Class frmMain

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub btnCalculate_Click(sender As Object, e As EventArgs) Handles btnCalculate.Click
        frmCalculate.Show()
        ' Hide keeps this form loaded instead of disposing it, unlike the Close call in the Exit
        ' handler.
        Me.Hide()

    End Sub

    Private Sub btnSettings_Click(sender As Object, e As EventArgs) Handles btnSettings.Click
        frmSettings.Show()
        Me.Hide()
    End Sub

    Private Sub btnHelp_Click(sender As Object, e As EventArgs) Handles btnHelp.Click
        frmDescription.Show()
        Me.Hide()

    End Sub
End Class
