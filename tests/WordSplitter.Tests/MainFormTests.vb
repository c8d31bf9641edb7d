''' <summary>The main window: start, play, hints, completion and the print preview.</summary>
Public Class MainFormTests
    Inherits FormTest

    ''' <summary>
    ''' Starting the form loads the saved puzzle into the dataset while the splash picture stays
    ''' visible.
    ''' </summary>
    <Fact>
    Public Sub StartShowsSplashAndLoadsSavedPuzzles()
        AddPuzzle("OPEN DOOR", "door, odor", "", "")
        Forms.frmMain.Show()
        Assert.Equal("Word Splitter!", Forms.frmMain.Text)
        Assert.True(Forms.frmMain.picSplash.Visible)
        Assert.Equal(1, Forms.frmMain.Pzl_DataSet.tblPuzzles.Count)
    End Sub

    ''' <summary>
    ''' Traced steps: "odor" is found (1 of 3); "doer" is not in the lists; "ODOR" counts as already
    ''' found, so case is ignored; "pen" is too short; the found words are then saved as a ",
    ''' "-joined list.
    ''' </summary>
    <Fact>
    Public Sub PlayTellsFoundNotFoundAlreadyFoundAndWrongLengthAndSavesFoundWords()
        Dim id As Integer = AddPuzzle("OPEN DOOR", "door, odor, pond", "drone", "ponder")
        OpenPuzzle(id)
        Dim main = Forms.frmMain

        TypeAndEnter(main.txtWIP, "odor")
        Assert.Equal("Word Found!", main.stsMessage.Text)
        Assert.Equal("1 of 3 found", main.lblFourFound.Text)
        Assert.Equal("", main.txtWIP.Text)

        TypeAndEnter(main.txtWIP, "doer")
        Assert.Equal("Word Not Found :(", main.stsMessage.Text)

        TypeAndEnter(main.txtWIP, "ODOR")
        Assert.Equal("You already found this word!", main.stsMessage.Text)
        Assert.Equal("1 of 3 found", main.lblFourFound.Text)

        TypeAndEnter(main.txtWIP, "pen")
        Assert.Equal("Your word must be 4, 5, or 6 characters!", main.stsMessage.Text)

        TypeAndEnter(main.txtWIP, "door")
        TypeAndEnter(main.txtWIP, "ponder")
        Assert.Equal("door, odor", Sql("SELECT FourFound FROM tblPuzzles WHERE PuzzleID = @p0", id))
        Assert.Equal("ponder", Sql("SELECT SixFound FROM tblPuzzles WHERE PuzzleID = @p0", id))
        Assert.Equal("1 of 1 found", main.lblSixFound.Text)
    End Sub

    ''' <summary>
    ''' "door" is already found, so the hint spells "odor" one letter per click. Once "odor" is
    ''' found, the next hint passes over the empty five-letter list to "ponder".
    ''' </summary>
    <Fact>
    Public Sub HintBuildsTheFirstUnfoundWordLetterByLetter()
        OpenPuzzle(AddPuzzle("OPEN DOOR", "door, odor", "", "ponder", fourFound:="door"))
        Dim main = Forms.frmMain

        main.btnHint.PerformClick()
        Assert.Equal("o", main.txtWIP.Text)
        main.btnHint.PerformClick()
        Assert.Equal("od", main.txtWIP.Text)

        ' A found word ends the hint; the next one passes over the empty 5-letter list.
        TypeAndEnter(main.txtWIP, "odor")
        main.btnHint.PerformClick()
        Assert.Equal("p", main.txtWIP.Text)
    End Sub

    ''' <summary>
    ''' m_frmComplete stays Nothing until the last word is found.
    ''' </summary>
    <Fact>
    Public Sub FindingTheLastWordShowsCongratulations()
        OpenPuzzle(AddPuzzle("NODE", "node, done", "", ""))
        TypeAndEnter(Forms.frmMain.txtWIP, "node")
        Assert.Null(Forms.m_frmComplete)
        TypeAndEnter(Forms.frmMain.txtWIP, "done")
        Assert.True(Forms.frmComplete.Visible)
    End Sub

    ''' <summary>
    ''' The other puzzle has two four-letter words, so finding "open" leaves it unfinished. The
    ''' earlier dialog stays disposed, which shows no new one was opened.
    ''' </summary>
    <Fact>
    Public Sub ALengthCompletedInAnotherPuzzleDoesNotCompleteThisOne()
        Dim other As Integer = AddPuzzle("OPEN", "open, nope", "", "")
        OpenPuzzle(AddPuzzle("NODE", "node", "", ""))
        TypeAndEnter(Forms.frmMain.txtWIP, "node")
        Forms.frmComplete.Close()

        OpenPuzzle(other)
        TypeAndEnter(Forms.frmMain.txtWIP, "open")
        Assert.True(Forms.m_frmComplete.IsDisposed)
    End Sub

    ''' <summary>
    ''' Clues count the words of each length. Hints give each first letter with its count (d, o, p
    ''' for door, odor, pond). Answers join the three lists with " / ".
    ''' </summary>
    <Fact>
    Public Sub PrintPreviewShowsPhraseCluesHintsAndAnswers()
        OpenPuzzle(AddPuzzle("OPEN DOOR", "door, odor, pond", "drone", ""))
        Forms.frmMain.btnPrint.PerformClick()
        Dim sheet = Forms.frmPrint

        Assert.Equal("OPEN DOOR", sheet.txtWordPhrase.Text)
        Assert.Equal("3 - 4 Letter Words, 1 - 5 Letter Words, 0 - 6 Letter Words", sheet.txtClues.Text)
        Assert.Equal("d - 1 : o - 1 : p - 1 ", sheet.txtFourHints.Text)
        Assert.Equal("d - 1 ", sheet.txtFiveHints.Text)
        Assert.Equal("", sheet.txtSixHints.Text)
        Assert.Equal("door, odor, pond / drone / ", sheet.txtAnswers.Text)
    End Sub
End Class
