''' <summary>
''' A plain dialog: OK closes it, and once it has closed, focus goes back to the main form.
''' </summary>
Public Class frmComplete

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub

    Private Sub frmComplete_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        frmMain.Focus()
    End Sub
End Class
