''' <summary>Creating a puzzle: the search, its cancel, Save and Save &amp; Play.</summary>
Public Class CreateFormTests
    Inherits FormTest

    ''' <summary>
    ''' The phrase's letters make "node" and "done" in the test database's four-letter list. The
    ''' words appear in lowercase, each followed by ", ", with the count in the label.
    ''' </summary>
    <Fact>
    Public Sub CalculateFindsTheDictionaryWordsInThePhrase()
        Calculate("Node")
        Assert.Equal("node, done, ", Forms.frmCreate.txtFourFound.Text)
        Assert.Equal("2 found", Forms.frmCreate.lblFourFound.Text)
        Assert.Equal("", Forms.frmCreate.txtFiveFound.Text)
        ' With no six-letter word found, the label still reads "0 found".
        Assert.Equal("0 found", Forms.frmCreate.lblSixFound.Text)
        Assert.Equal("Calculation Complete!", Forms.frmCreate.stsMessage.Text)
    End Sub

    ''' <summary>
    ''' The letters l, o, o, p remain once the quotes, dash, space and apostrophe are skipped. They
    ''' give loop, polo and pool, each listed once.
    ''' </summary>
    <Fact>
    Public Sub CalculateSkipsSpacesQuotesAndDashesAndCountsARepeatedWordOnce()
        Calculate("""l-o o'p""")
        Assert.Equal("loop, polo, pool, ", Forms.frmCreate.txtFourFound.Text)
        Assert.Equal("3 found", Forms.frmCreate.lblFourFound.Text)
    End Sub

    ''' <summary>
    ''' The Yes answer is set up after the Cancel click. WaitFor then pumps messages, which lets the
    ''' timer answer the box, until Calculate is enabled again.
    ''' </summary>
    <Fact>
    Public Sub CancelAsksThenStopsAndTheNextSearchRunsToTheEnd()
        Dim create = Forms.frmCreate
        create.Show()
        create.txtWIP.Text = "the quick brown fox jumps"
        create.btnCalculate.PerformClick()
        create.btnCancel.PerformClick()
        AnswerMessageBox(DialogResult.Yes)
        WaitFor(Function() create.btnCalculate.Enabled)
        Assert.Equal("Calculation Cancelled!", create.stsMessage.Text)
        ' A cancelled search also clears the phrase box.
        Assert.Equal("", create.txtWIP.Text)

        ' Shows that the cancel does not carry over: the next search completes.
        Calculate("node")
        Assert.Equal("Calculation Complete!", create.stsMessage.Text)
    End Sub

    ''' <summary>
    ''' The lists are stored without the trailing ", ", a length with no words is stored as NULL,
    ''' and the phrase is stored in upper case.
    ''' </summary>
    <Fact>
    Public Sub SaveStoresThePuzzleAndClearsTheForm()
        Calculate("node")
        Forms.frmCreate.btnSave.PerformClick()
        Assert.Equal("Puzzle Saved!", Forms.frmCreate.stsMessage.Text)
        Assert.Equal("", Forms.frmCreate.txtWIP.Text)
        Assert.Equal("node, done", Sql("SELECT FourLtrWords FROM tblPuzzles WHERE WordPhrase = 'NODE'"))
        Assert.IsType(Of DBNull)(Sql("SELECT FiveLtrWords FROM tblPuzzles WHERE WordPhrase = 'NODE'"))
    End Sub

    <Fact>
    Public Sub SaveAndPlayShowsTheNewPuzzleInTheMainWindow()
        AddPuzzle("OPEN DOOR", "door, odor", "", "")
        Forms.frmMain.Show()
        Calculate("node")
        Forms.frmCreate.btnSavePlay.PerformClick()

        Dim main = Forms.frmMain
        Assert.False(main.picSplash.Visible)
        Assert.True(main.btnPrint.Visible)
        Assert.Equal("NODE", main.lblWordPhrase.Text)
        Assert.Equal("0 of 2 found", main.lblFourFound.Text)
        Assert.Equal("0 of 0 found", main.lblFiveFound.Text)
        Assert.Equal("node, done", main.txtFourAvail.Text)
        ' Counts the puzzle added first plus the one just saved.
        Assert.Equal(2L, Sql("SELECT count(*) FROM tblPuzzles"))
    End Sub
End Class
