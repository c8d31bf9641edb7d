''' <summary>The dictionary editor: words added, changed and deleted are saved, and a duplicate is refused.</summary>
Public Class DictionaryTests
    Inherits FormTest

    ' Clicks in a list, then Add Word, types the word and presses Enter.
    Private Sub AddWord(ByVal grid As DataGridView, ByVal word As String)
        ' btnAdd adds to the active grid, so setting ActiveControl chooses the list.
        Forms.frmDictionary.ActiveControl = grid
        Forms.frmDictionary.btnAdd.PerformClick()
        ' btnAdd has already put the new row into edit mode, so an editing control exists.
        grid.EditingControl.Text = word
        grid.EndEdit()
    End Sub

    Private Function Count(ByVal table As String, ByVal word As String) As Long
        Return CLng(Sql("SELECT count(*) FROM " & table & " WHERE Word = @p0", word))
    End Function

    ''' <summary>
    ''' "qzqzq" has five letters and is used as a word not otherwise in the list. Create finds it
    ''' only if the save reached the database.
    ''' </summary>
    <Fact>
    Public Sub AnAddedWordIsSavedAndFoundByCreate()
        Forms.frmMain.Show()
        Forms.frmMain.btnDictionary.PerformClick()
        AddWord(Forms.frmDictionary.TblDictionary_5DataGridView, "qzqzq")
        Forms.frmDictionary.btnSave.PerformClick()
        Assert.Equal("Dictionary Saved!", Forms.frmDictionary.stsMessage.Text)
        Assert.Equal(1L, Count("tblDictionary_5", "qzqzq"))
        Forms.frmDictionary.Close()

        Calculate("qzqzq")
        Assert.Equal("qzqzq, ", Forms.frmCreate.txtFiveFound.Text)
    End Sub

    <Fact>
    Public Sub ChangedAndDeletedWordsAreSaved()
        Forms.frmDictionary.Show()
        Dim fours As DataGridView = Forms.frmDictionary.TblDictionary_4DataGridView
        ' The first row's word is changed, so Save sends an UPDATE keyed on the old word.
        Dim changed As String = CStr(fours.Rows(0).Cells(0).Value)
        fours.Rows(0).Cells(0).Value = "qzqz"
        Dim deleted As String = CStr(Forms.frmDictionary.TblDictionary_6DataGridView.Rows(1).Cells(0).Value)
        ' Removing the row through the binding source marks it deleted, so Save sends a DELETE.
        Forms.frmDictionary.TblDictionary_6BindingSource.RemoveAt(1)
        Forms.frmDictionary.btnSave.PerformClick()

        Assert.Equal(0L, Count("tblDictionary_4", changed))
        Assert.Equal(1L, Count("tblDictionary_4", "qzqz"))
        Assert.Equal(0L, Count("tblDictionary_6", deleted))
        ' This total is what the copied six-letter list holds after one deletion.
        Assert.Equal(5432L, Sql("SELECT count(*) FROM tblDictionary_6"))
    End Sub

    ''' <summary>
    ''' "able" is already in the four-letter list. The insert fails, Save reports the failure, and
    ''' the database still holds one "able" and the same total.
    ''' </summary>
    <Fact>
    Public Sub ADuplicateWordIsRefused()
        Forms.frmDictionary.Show()
        AddWord(Forms.frmDictionary.TblDictionary_4DataGridView, "able")
        Forms.frmDictionary.btnSave.PerformClick()
        Assert.StartsWith("Update failed", Forms.frmDictionary.stsMessage.Text)
        Assert.Equal(1L, Count("tblDictionary_4", "able"))
        Assert.Equal(1939L, Sql("SELECT count(*) FROM tblDictionary_4"))
    End Sub
End Class
