Public Class frmDictionary

    'sub to save the words added, changed and deleted in the three grids.
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            Me.Validate()
            Me.TblDictionary_4BindingSource.EndEdit()
            Me.TblDictionary_5BindingSource.EndEdit()
            Me.TblDictionary_6BindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.Pzl_DataSet)
            ' Reloads the saved lists: Mono's grids show a word added through Add Word twice until
            ' their lists are filled anew.
            frmDictionary_Load(Me, EventArgs.Empty)
            stsMessage.Text = "Dictionary Saved!"
        Catch ex As Exception
            stsMessage.Text = "Update failed; dictionary may not have been saved :("
            Beep()
        End Try
    End Sub

    'sub to add a word to the list last clicked: Mono's grids cannot add one through an empty last
    'row, so a new row is added to the list and opened for typing; Save keeps it.
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim grid As DataGridView = TryCast(Me.ActiveControl, DataGridView)
        If grid Is Nothing Then grid = TblDictionary_4DataGridView
        CType(grid.DataSource, BindingSource).AddNew()
        grid.Focus()
        grid.CurrentCell = grid.Rows(grid.RowCount - 1).Cells(0)
        grid.BeginEdit(True)
    End Sub

    'sub to load the three dictionaries
    Private Sub frmDictionary_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TblDictionary_4TableAdapter.Fill(Me.Pzl_DataSet.tblDictionary_4)
        Me.TblDictionary_5TableAdapter.Fill(Me.Pzl_DataSet.tblDictionary_5)
        Me.TblDictionary_6TableAdapter.Fill(Me.Pzl_DataSet.tblDictionary_6)
    End Sub

    Private Sub frmDictionary_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        frmMain.Focus()
    End Sub
End Class
