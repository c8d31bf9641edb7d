''' <summary>The list of saved puzzles: opening one and deleting one.</summary>
Public Class OpenFormTests
    Inherits FormTest

    ''' <summary>
    ''' The rows follow the order of insertion, so the second puzzle is row 1. Cells 8 to 10 hold
    ''' the found counts, and NODE's NULL six-letter list reads "0 of 0 found".
    ''' </summary>
    <Fact>
    Public Sub OpenListsFoundCountsAndShowsThePuzzleInTheMainWindow()
        AddPuzzle("NODE", "node, done", "", Nothing)
        Dim id As Integer = AddPuzzle("OPEN DOOR", "door, odor, pond", "drone", "ponder", fourFound:="odor")
        Forms.frmMain.Show()
        Forms.frmOpen.Show()
        Dim row As DataGridViewRow = Forms.frmOpen.QryOpenViewDataGridView.Rows(1)
        Assert.Equal("OPEN DOOR", row.Cells(1).Value)
        Assert.Equal({"1 of 3 found", "0 of 1 found", "0 of 1 found"}, {row.Cells(8).Value, row.Cells(9).Value, row.Cells(10).Value})
        Assert.Equal("0 of 0 found", Forms.frmOpen.QryOpenViewDataGridView.Rows(0).Cells(10).Value)

        OpenPuzzle(id)
        Dim main = Forms.frmMain
        Assert.False(main.picSplash.Visible)
        Assert.Equal("OPEN DOOR", main.lblWordPhrase.Text)
        Assert.Equal("odor", main.txtFourFound.Text)
        Assert.Equal("1 of 3 found", main.lblFourFound.Text)
        Assert.Equal("0 of 1 found", main.lblSixFound.Text)
        ' Opening a puzzle closes and disposes the list form.
        Assert.True(Forms.m_frmOpen.IsDisposed)
    End Sub

    ''' <summary>
    ''' The confirmation box is modal, so its answer is set up before the click that opens it.
    ''' Returns how many NODE puzzles remain after the delete of the first row.
    ''' </summary>
    Private Function DeleteFirstPuzzle(ByVal answer As DialogResult) As Long
        AddPuzzle("NODE", "node, done", "", "")
        AddPuzzle("OPEN DOOR", "door, odor", "", "")
        Forms.frmMain.Show()
        Forms.frmOpen.Show()
        AnswerMessageBox(answer)
        Forms.frmOpen.btnDelete.PerformClick()
        Return CLng(Sql("SELECT count(*) FROM tblPuzzles WHERE WordPhrase = 'NODE'"))
    End Function

    <Fact>
    Public Sub DeleteAfterYesRemovesThePuzzleFromTheListAndTheDatabase()
        Assert.Equal(0L, DeleteFirstPuzzle(DialogResult.Yes))
        Dim grid As DataGridView = Forms.frmOpen.QryOpenViewDataGridView
        Assert.Equal(1, grid.RowCount)
        Assert.Equal("OPEN DOOR", grid.Rows(0).Cells(1).Value)
    End Sub

    ''' <summary>
    ''' After No, both the database row and the grid row stay.
    ''' </summary>
    <Fact>
    Public Sub DeleteAfterNoKeepsThePuzzle()
        Assert.Equal(1L, DeleteFirstPuzzle(DialogResult.No))
        Assert.Equal(2, Forms.frmOpen.QryOpenViewDataGridView.RowCount)
    End Sub
End Class
