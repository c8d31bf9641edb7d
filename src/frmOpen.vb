''' <summary>
''' Lists saved puzzles in a grid and lets the user open or delete one. Opening, by double-click or
''' the Open button, filters the main form's puzzle binding source to the selected row's ID and
''' copies grid columns 8 to 10 into lblFourFound, lblFiveFound and lblSixFound before closing.
''' Deleting asks for confirmation, removes the row from tblPuzzles, saves it and calls
''' RestartfrmOpen.
''' </summary>
Public Class frmOpen

    Private Sub frmOpen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.QryOpenViewTableAdapter.Fill(Me.Pzl_DataSet.qryOpenView)
        ' tblPuzzles is loaded too because the delete handler looks rows up in it by PuzzleID.
        Me.TblPuzzlesTableAdapter.Fill(Me.Pzl_DataSet.tblPuzzles)

    End Sub

    Private Function OpenPuzzle()
        Dim Ans As Object = True
        ' With no selected row nothing is opened and the form stays open.
        If QryOpenViewDataGridView.CurrentRow Is Nothing Then Return False
        ' get all columns for the requested puzzle
        frmMain.TblPuzzlesBindingSource.Filter = "PuzzleID=" & QryOpenViewDataGridView.CurrentRow.Cells(0).Value
        frmMain.TblPuzzlesBindingSource.MoveFirst()
        ' display puzzle and set appropriate controls to Enabled 
        With frmMain
            .picSplash.Visible = False
            .btnPrint.Visible = True
            .lblFourFound.Text = QryOpenViewDataGridView.CurrentRow.Cells(8).Value
            .lblFiveFound.Text = QryOpenViewDataGridView.CurrentRow.Cells(9).Value
            .lblSixFound.Text = QryOpenViewDataGridView.CurrentRow.Cells(10).Value
        End With
        ' Closing raises FormClosed, which focuses the main form.
        Me.Close()
        Return Ans
    End Function

    Private Sub QryOpenViewDataGridView_CellDoubleClick_1(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles QryOpenViewDataGridView.CellDoubleClick
        OpenPuzzle()
    End Sub


    Private Sub btnOpen_Click(sender As System.Object, e As System.EventArgs) Handles btnOpen.Click
        OpenPuzzle()
    End Sub

    Private Sub btnDelete_Click(sender As System.Object, e As System.EventArgs) Handles btnDelete.Click
        ' delete the puzzle from the tblPuzzles table
        If QryOpenViewDataGridView.CurrentRow Is Nothing Then Exit Sub
        Dim Ans As Object
        Ans = MsgBox("Are you sure you want to delete this puzzle?" & vbCr & vbCr & "You will not be able to undo this operation.", MsgBoxStyle.Critical + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Please Confirm")
        If Ans = vbYes Then
            Dim Row As pzl_DataSet.tblPuzzlesRow =
                    Pzl_DataSet.tblPuzzles.FindByPuzzleID(QryOpenViewDataGridView.CurrentRow.Cells(0).Value)
            Row.Delete()
            ' Delete only marks the row, and Update sends the deletion to the database.
            Me.TblPuzzlesTableAdapter.Update(Me.Pzl_DataSet.tblPuzzles)
            RestartfrmOpen()
        End If
    End Sub
    Private Sub frmOpen_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        'refresh frmMain 
        frmMain.Focus()
    End Sub
End Class
