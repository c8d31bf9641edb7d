''' <summary>
''' Loads the dataset's tblHelp table when the form opens, can write pending edits back through the
''' adapter manager, and returns focus to frmMain on close.
''' </summary>
Public Class frmHelp

    Private Sub TblHelpBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        ' Validating and ending the edit first pushes any unfinished row edit into the dataset, so
        ' UpdateAll saves it.
        Me.TblHelpBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Pzl_DataSet)

    End Sub

    Private Sub frmHelp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TblHelpTableAdapter.Fill(Me.Pzl_DataSet.tblHelp)

    End Sub

    Private Sub frmHelp_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        frmMain.Focus() 'this is needed!
    End Sub
End Class
