Public Class frmMain

    'sub to save all the values in the dataset.
    Private Sub TblPuzzlesBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Validate and EndEdit must come first so that bound edits reach the dataset before
        ' UpdateAll writes it.
        Me.Validate()
        Me.TblPuzzlesBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Pzl_DataSet)

    End Sub

    'sub to load all data and tables
    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ClearBeforeFill is set, so reloading replaces rows instead of appending them.
        Me.TblPuzzlesTableAdapter.Fill(Me.Pzl_DataSet.tblPuzzles)

    End Sub

    Public FourComplete As Boolean
    Public FiveComplete As Boolean
    Public SixComplete As Boolean

    'sub that listens for submission of word
    Private Sub txtWIP_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtWIP.KeyPress

        ' Marking the Enter handled keeps it from reaching the single-line box.
        If Asc(e.KeyChar) = Keys.Return Then 'enter key is pressed
            e.Handled = True
            SubmitWord()
        End If

    End Sub

    'sub for saving all values to database.
    Private Function SaveState()

        Try
            ' Commits the edits pending in the bound text boxes into the DataRow; Update only
            ' writes committed changes. Mono's EndEdit leaves out text set from code, so the found
            ' boxes write theirs first.
            For Each box In {txtFourFound, txtFiveFound, txtSixFound}
                box.DataBindings("Text").WriteValue()
            Next
            TblPuzzlesBindingSource.EndEdit()
            TblPuzzlesTableAdapter.Update(Pzl_DataSet.Tables("tblPuzzles"))
        Catch ex As Exception
            stsMessage.Text = "Update failed"
        End Try
        ' Returns True even when the update fails. The failure shows only in the status bar.
        Return True
    End Function

    'function for submitting a user's word.
    Private Function SubmitWord()

        Dim res As Object = True
        Dim avCtrl As System.Windows.Forms.Control
        Dim foundCtrl As System.Windows.Forms.Control

        ' The word is shown in uppercase, while the lists are compared and stored in lowercase.
        txtWIP.Text = StrConv(txtWIP.Text, VbStrConv.Uppercase)

        ' Maps the typed length onto a case: 4 letters gives 0, 5 gives 1 and 6 gives 2. Any other
        ' length, including an empty box, is rejected before any lookup.
        Select Case txtWIP.TextLength - 4
            Case 0
                avCtrl = txtFourAvail
                foundCtrl = txtFourFound
            Case 1
                avCtrl = txtFiveAvail
                foundCtrl = txtFiveFound
            Case 2
                avCtrl = txtSixAvail
                foundCtrl = txtSixFound
            Case Else
                'this shouldn't happen but just in case.
                stsMessage.Text = "Your word must be 4, 5, or 6 characters!"
                stsMessage.ForeColor = Color.DarkRed
                txtWIP.Text = ""
                Beep()
                Return res
        End Select

        'Ok, lets check if  word is in available list
        If InStr(avCtrl.Text, StrConv(txtWIP.Text, VbStrConv.Lowercase)) > 0 Then
            stsMessage.Text = "Word Found!"
            stsMessage.ForeColor = Color.Black

            'take word and put into textbox after checking it's not in already in textbox
            'we pass the control reference so there is less need to fully check conditions.
            AddWord(txtWIP.Text, foundCtrl)
            ' The found boxes are bound to the puzzle row, so this saves the word AddWord just
            ' added.
            SaveState()

            'keep focus for next word
            txtWIP.Focus()

            'reset hint
            txtHintBuild.Text = ""
            txtHintWord.Text = ""

            'check to see if poem / puzzle is complete
            CheckForCompletion()

        Else
            stsMessage.Text = "Word Not Found :("
            stsMessage.ForeColor = Color.DarkRed
            Beep()

        End If

        ' The entry box is cleared after both a match and a miss.
        txtWIP.Text = ""

        Return res

    End Function

    'function for adding a new word
    Private Function AddWord(ByVal tmpWord As String, ByVal tmpCtrl As System.Windows.Forms.Control)

        Dim cnt4 As Short
        Dim cnt5 As Short
        Dim cnt6 As Short
        Dim tot4 As Short
        Dim tot5 As Short
        Dim tot6 As Short

        'make word lowercase if for any reason that is not so
        tmpWord = StrConv(tmpWord, VbStrConv.Lowercase)

        ' This runs on the lowercased word. The counts below are still recalculated when the word
        ' is a duplicate.
        If InStr(tmpCtrl.Text, tmpWord) > 0 Then
            'word found in but returned search, tell user they already have the word.
            stsMessage.Text = "You already found this word!"
            stsMessage.ForeColor = Color.DarkRed
            Beep()
        Else
            'word not already in there
            If tmpCtrl.Text.Length > 1 Then
                'put word at front of string
                tmpCtrl.Text = tmpWord & ", " & tmpCtrl.Text
            Else
                ' A length of 0 or 1 counts as no word stored yet, so the word goes in without a
                ' ", " separator.
                tmpCtrl.Text = tmpWord
            End If
        End If

        'now count words in each textbox the long way (to make sure count is right regardless of db acutally updating correctly)
        cnt4 = UBound(Split(txtFourFound.Text, ","))
        cnt5 = UBound(Split(txtFiveFound.Text, ","))
        cnt6 = UBound(Split(txtSixFound.Text, ","))

        If txtFourFound.Text.Length > 0 Then cnt4 = cnt4 + 1
        If txtFiveFound.Text.Length > 0 Then cnt5 = cnt5 + 1
        If txtSixFound.Text.Length > 0 Then cnt6 = cnt6 + 1

        'get total number of words availables
        tot4 = UBound(Split(txtFourAvail.Text, ","))
        tot5 = UBound(Split(txtFiveAvail.Text, ","))
        tot6 = UBound(Split(txtSixAvail.Text, ","))

        If txtFourAvail.TextLength > 0 Then tot4 = tot4 + 1
        If txtFiveAvail.TextLength > 0 Then tot5 = tot5 + 1
        If txtSixAvail.TextLength > 0 Then tot6 = tot6 + 1

        'Update counts
        lblFourFound.Text = CStr(cnt4) & " of " & CStr(tot4) & " found"
        ' The flags are set from this puzzle's counts each time, so a length completed in another
        ' puzzle does not count here.
        FourComplete = (cnt4 = tot4)
        lblFiveFound.Text = CStr(cnt5) & " of " & CStr(tot5) & " found"
        FiveComplete = (cnt5 = tot5)
        lblSixFound.Text = CStr(cnt6) & " of " & CStr(tot6) & " found"
        SixComplete = (cnt6 = tot6)

        Return True

    End Function

    'clicks for toolstrip
    Private Sub btnOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpen.Click
        frmOpen.Show()
    End Sub

    Private Sub btnCreate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreate.Click
        frmCreate.Show()
    End Sub

    Private Sub btnDictionary_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDictionary.Click
        frmDictionary.Show()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        'build puzzle, build available words, build clues.
        frmPrint.Show()
        'pop text into needed text boxes.
        frmPrint.txtWordPhrase.Text = lblWordPhrase.Text
        frmPrint.txtAnswers.Text = txtFourAvail.Text & " / " & txtFiveAvail.Text & " / " & txtSixAvail.Text

        Dim strClues As String
        ' An empty list splits into one empty piece, so it counts 0 rather than UBound + 1.
        strClues = CStr(IIf(txtFourAvail.TextLength > 0, UBound(Split(txtFourAvail.Text, ",")) + 1, 0)) & " - 4 Letter Words, "
        strClues = strClues & CStr(IIf(txtFiveAvail.TextLength > 0, UBound(Split(txtFiveAvail.Text, ",")) + 1, 0)) & " - 5 Letter Words, "
        strClues = strClues & CStr(IIf(txtSixAvail.TextLength > 0, UBound(Split(txtSixAvail.Text, ",")) + 1, 0)) & " - 6 Letter Words"
        frmPrint.txtClues.Text = strClues

    End Sub

    Private Sub HowToPlayToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HowToPlayToolStripMenuItem.Click
        frmHelp.Show()
    End Sub

    Private Sub AboutWordSplitterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutWordSplitterToolStripMenuItem.Click
        frmAbout.Show()
    End Sub

    Private Sub picSplash_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picSplash.Click
        frmCreate.Show()
    End Sub


    'Hint code
    Private Sub btnHint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHint.Click

        Dim strFourWords As Array
        Dim strFiveWords As Array
        Dim strSixWords As Array
        Dim strFourFound As String
        Dim strFiveFound As String
        Dim strSixFound As String
        Dim cntrFour, cntrFive, cntrSix As Integer
        Dim strWord As String

        'if user is building a word, keep it going.
        If txtHintWord.Text.Length <> txtHintBuild.Text.Length Then
            'add one more letter based on what it saved in hint word
            txtHintBuild.Text = Mid(txtHintWord.Text, 1, txtHintBuild.Text.Length + 1)
            'display it for the user to see
            txtWIP.Text = Trim(txtHintBuild.Text)
            'send focus to the WIP Textbox
            txtWIP.Focus()
            'simulate the right arrow key to automatically put the cursor in the right spot and not just highlight the only letter they gave themselves
            System.Windows.Forms.SendKeys.Send("{RIGHT}")

            'exit this function so it doesn't do the rest
            Exit Sub
        End If

        'A word has not yet been built.
        'first lets split all availables to look for matches. put current textboxes into arrrays for later use
        strFourWords = Split(txtFourAvail.Text, ",")
        strFiveWords = Split(txtFiveAvail.Text, ",")
        strSixWords = Split(txtSixAvail.Text, ",")

        strFourFound = txtFourFound.Text
        strFiveFound = txtFiveFound.Text
        strSixFound = txtSixFound.Text

        For cntrFour = 0 To UBound(strFourWords) 'loop through 4 letter words
            ' Trim strips the space left by ", " separators. An empty entry, which is all that an
            ' empty list splits into, is skipped: InStr finds nothing in an empty found box.
            If Trim(strFourWords(cntrFour)) <> "" And InStr(strFourFound, Trim(strFourWords(cntrFour))) = 0 Then 'if word is not in foudn words (textbox)
                'word did not match list so store it for use later.
                strWord = strFourWords(cntrFour)
                ' Takes the first unfound word, checking 4-letter words first, then 5, then 6.
                GoTo BuildHintWord
            End If
        Next

        For cntrFive = 0 To UBound(strFiveWords) 'loop through 5 letter words
            If Trim(strFiveWords(cntrFive)) <> "" And InStr(strFiveFound, Trim(strFiveWords(cntrFive))) = 0 Then
                strWord = strFiveWords(cntrFive)
                GoTo BuildHintWord
            End If
        Next

        For cntrSix = 0 To UBound(strSixWords) 'loop through 6 letter words
            If Trim(strSixWords(cntrSix)) <> "" And InStr(strSixFound, Trim(strSixWords(cntrSix))) = 0 Then
                strWord = strSixWords(cntrSix)
                GoTo BuildHintWord
            End If
        Next

        'if user completed this puzzle, tell them there is nothing more to hint on, so lets assume they are done.
        MsgBox("You've completed this puzzle!")
        ' This is reached only when every entry in all three lists is already in its found box.
        Exit Sub

BuildHintWord:
        'take word and put it in the hint box
        'this is all you need to do, once you take the first letter form it the rest will auto-build later.
        txtHintWord.Text = Trim(strWord)
        'Add the first letter to txtHintBuild Textbox
        txtHintBuild.Text = Mid(Trim(strWord), 1, 1)
        'Add the first letter to the WordInProgress textbox (textbox you type words into)
        txtWIP.Text = Trim(txtHintBuild.Text)
        'send focus to the WIP Textbox
        txtWIP.Focus()
        'simulate the right arrow key to automatically put the cursor in the right spot and not just highlight the only letter they gave themselves
        System.Windows.Forms.SendKeys.Send("{RIGHT}")

        Exit Sub

    End Sub
    Public Function CheckForCompletion()

        ' All three lengths must be complete before the completion form is shown.
        If FourComplete Then
            If FiveComplete Then
                If SixComplete Then
                    'poem is complete, clear text box and give congrats.
                    frmComplete.Show()
                    Return True
                End If
            End If
        End If

        Return False

    End Function

End Class
