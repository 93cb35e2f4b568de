''' <summary>
''' Form with two buttons whose clicks each show a fixed message: btnTrue shows "Correct!" and
''' btnFalse shows "Wrong!".
''' </summary>
Public Class frmMain

    Private Sub btnTrue_Click(sender As Object, e As EventArgs) Handles btnTrue.Click
        MessageBox.Show("Correct!")
    End Sub

    Private Sub btnFalse_Click(sender As Object, e As EventArgs) Handles btnFalse.Click
        MessageBox.Show("Wrong!")
    End Sub
End Class
