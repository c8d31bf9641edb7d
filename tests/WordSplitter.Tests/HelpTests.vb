''' <summary>The Help menu: How to Play and About.</summary>
Public Class HelpTests
    Inherits FormTest

    ''' <summary>
    ''' Expects the help table's six topics. Making a row current shows its detail text in the text
    ''' box.
    ''' </summary>
    <Fact>
    Public Sub HowToPlayListsTheTopicsAndShowsTheChosenOnesText()
        Forms.frmMain.Show()
        Forms.frmMain.HowToPlayToolStripMenuItem.PerformClick()
        Dim help = Forms.frmHelp
        Assert.True(help.Visible)
        Assert.Equal(6, help.TblHelpDataGridView.RowCount)
        Assert.Equal("Creating a Puzzle", help.TblHelpDataGridView.Rows(0).Cells(1).Value)
        help.TblHelpDataGridView.CurrentCell = help.TblHelpDataGridView.Rows(3).Cells(1)
        Assert.Equal("Hints", help.TblHelpDataGridView.Rows(3).Cells(1).Value)
        Assert.StartsWith("Stuck? Click Hint", help.TextBox1.Text)
    End Sub

    ''' <summary>
    ''' Expects the labels from the assembly info. m_frmAbout is the form's default instance, and it
    ''' is disposed once OK closes the form.
    ''' </summary>
    <Fact>
    Public Sub AboutShowsTitleVersionAndDescription()
        Forms.frmMain.Show()
        Forms.frmMain.AboutWordSplitterToolStripMenuItem.PerformClick()
        Assert.Equal("WordSplitter", Forms.frmAbout.lblTitle.Text)
        Assert.Equal("Version 1.0.0.0", Forms.frmAbout.lblVersion.Text)
        Assert.StartsWith("A word puzzle game", Forms.frmAbout.lblDescription.Text)
        Forms.frmAbout.btnOK.PerformClick()
        Assert.True(Forms.m_frmAbout.IsDisposed)
    End Sub
End Class
