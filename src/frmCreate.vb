' Lets the user type a word or phrase, then finds the four-, five- and six-letter dictionary words
' that can be spelled from distinct letter positions of it, and saves the phrase and word lists as
' a new puzzle row. Load fills the puzzle table and three dictionary tables into the shared
' dataset. BeginCalculation locks the UI and starts CalculateWords on a worker thread. The worker
' reads only the dataset, polls tmpCancel, and sends every UI change back through Invoke to
' SendData, which unlocks the form on "Done" or "EXIT".
Imports System.Threading
Public Class frmCreate
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set to True by the Cancel button on the UI thread and read by the worker once per
    ''' four-letter candidate; the worker clears it again when the user declines to cancel.
    ''' </summary>
    Public tmpCancel As Boolean = False

    ''' <summary>
    ''' Matches SendData's signature so the worker can pass it to Me.Invoke; SendTo is a key
    ''' choosing which control to update, ProgValue carries progress numbers and StrValue carries
    ''' text.
    ''' </summary>
    Public Delegate Sub SendToForm(ByVal ProgValue As Integer, ByVal StrValue As String, ByVal SendTo As String)

    Private Sub frmCreate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The dictionary tables must be filled before any search, because CalculateWords queries
        ' these in-memory tables by name and never the database.
        Me.TblPuzzlesTableAdapter.Fill(Me.Pzl_DataSet.tblPuzzles)
        Me.TblDictionary_4TableAdapter.Fill(Me.Pzl_DataSet.tblDictionary_4)
        Me.TblDictionary_5TableAdapter.Fill(Me.Pzl_DataSet.tblDictionary_5)
        Me.TblDictionary_6TableAdapter.Fill(Me.Pzl_DataSet.tblDictionary_6)
    End Sub

    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click
        'Create Thread
        BeginCalculation()
    End Sub

    Public Function BeginCalculation()
        Dim blResult As Object = True

        ' An empty phrase returns at once without locking the form or starting a thread; the
        ' result is True either way.
        If txtWIP.TextLength = 0 Then
            Return blResult
        End If

        stsProgress.Visible = True
        ' A search cancelled before leaves the flag set; this one starts without it.
        tmpCancel = False
        txtFourFound.Text = ""
        txtFiveFound.Text = ""
        txtSixFound.Text = ""

        ' These controls stay locked until SendData handles "Done" or "EXIT". That keeps a second
        ' search from starting, the phrase from being edited, and the form from being saved or
        ' closed mid-search.
        btnCalculate.Enabled = False
        btnClear.Enabled = False
        btnSave.Enabled = False
        btnSavePlay.Enabled = False
        btnCancel.Visible = True
        txtWIP.Enabled = False
        lblFourFound.Text = ""
        lblFiveFound.Text = ""
        lblSixFound.Text = ""
        Me.ControlBox = False

        'Send on thread
        Dim TimeThread As New Thread(AddressOf CalculateWords)
        ' The thread is not joined; BeginCalculation returns while the search runs, and the form
        ' learns of the end only through SendData.
        TimeThread.Start()
        Return blResult
    End Function

    ''' <summary>
    ''' Builds every ordered pick of 4, 5 and 6 different positions from the cleaned phrase, growing
    ''' strWord one letter per loop level and trimming it back on the way out. Each pick is checked
    ''' against the matching dictionary table. Found words are lowercased, kept once each in
    ''' comma-separated strings ending in ", ", and sent with their counts at the end. Returns False
    ''' when cancelled, True otherwise.
    ''' </summary>
    Public Function CalculateWords()
        ' This runs on the worker thread, so the typed phrase is read on the UI thread.
        Dim strWIP As String = Me.Invoke(New Func(Of String)(Function() txtWIP.Text))
        Dim strWord, strFours, strFives As String
        Dim found As System.Data.DataRow()
        Dim foundfives As System.Data.DataRow()
        Dim foundsixes As System.Data.DataRow()
        Dim strSixes As String

        Dim Filter As String
        Dim iWordNum As Integer
        Dim iMaxFour As Integer
        Dim iFourCount, iFiveCount, iSixCount As Integer
        Dim delSendToForm As New SendToForm(AddressOf SendData)
        Dim winResponse As Integer

        'Clean up the What's In Play - what the user types
        strFours = ""
        strFives = ""
        strSixes = ""
        iFourCount = 0
        iFiveCount = 0
        iSixCount = 0

        winResponse = 0

        ' Quotes and apostrophes are removed because the phrase is pasted into a quoted Select
        ' filter literal, which an apostrophe would end early; spaces and dashes are dropped so
        ' they are not combined as letters.
        strWIP = Replace(strWIP, """", "") 'Remove all quotes
        strWIP = (StrConv(strWIP, vbLowerCase)) 'Make all lower case
        strWIP = Replace(strWIP, "'", "") 'Remove apostrophes
        strWIP = Replace(strWIP, " ", "") 'Remove spaces
        strWIP = Replace(strWIP, "-", "") 'Remove dashes

        ' The Factorial result for the cleaned length becomes the progress bar maximum, while the
        ' progress value counts four-letter candidates built below.
        iMaxFour = Factorial(Len(strWIP), 4)
        Me.Invoke(delSendToForm, New Object() {iMaxFour, "", "MAX"})

        'First Loop: Start at first character of name
        For iPos4 = 1 To Len(strWIP)
            'Build Word
            strWord = Mid(strWIP, iPos4, 1)
            'Second Loop: Start at next letter in the string
            For iPos4end = 1 To Len(strWIP)
                ' Each inner loop skips positions already used by outer loops by moving its own
                ' counter forward; for "abcd" with iPos4 = 1, this loop starts at 1, jumps to 2
                ' and builds "ab".
                If iPos4end = iPos4 Then
                    iPos4end += 1
                End If
                ' When the skip runs past the last character, no letter is left for this level, so
                ' the loop ends early.
                If iPos4end > Len(strWIP) Then Exit For
                'Build word
                strWord += Mid(strWIP, iPos4end, 1)
                'Third loop: Start at the next letter in the string
                For iPos5 = 1 To Len(strWIP)
                    'Skip ahead if we've encountered a previous letter
                    If iPos5 = iPos4 Or iPos5 = iPos4end Then
                        ' The Do loop repeats because one step can land on another used position;
                        ' with iPos4 = 2 and iPos4end = 1, iPos5 goes 1, then 2, then 3.
                        Do
                            iPos5 += 1
                        Loop While iPos5 = iPos4 Or iPos5 = iPos4end
                    End If
                    If iPos5 > Len(strWIP) Then Exit For

                    'Build word
                    strWord += Mid(strWIP, iPos5, 1)
                    'Fourth Loop:  Start at the next letter in the string
                    For iPos5end = 1 To Len(strWIP)
                        'Skip ahead if we've encountered previous letter
                        If iPos5end = iPos4 Or iPos5end = iPos4end Or iPos5end = iPos5 Then
                            ' Same skip, now also avoiding iPos5; for "abcd" with positions 1, 2
                            ' and 3 used, it lands on 4 and builds "abcd".
                            Do
                                iPos5end += 1
                            Loop While iPos5end = iPos4 Or iPos5end = iPos4end Or iPos5end = iPos5
                        End If
                        If iPos5end > Len(strWIP) Then Exit For

                        'Build word
                        strWord += Mid(strWIP, iPos5end, 1)
                        'Build Filter
                        Filter = "Word = '" & strWord & "'"

                        ' One progress step per four-letter candidate, counting repeats caused by
                        ' repeated letters.
                        iWordNum += 1
                        Me.Invoke(delSendToForm, New Object() {iWordNum, "", "PROG"})

                        'Check to see if Cancel has been selected
                        If tmpCancel = True Then
                            ' The prompt is shown from the worker thread and holds the search
                            ' until answered; Yes unlocks and clears the form through "EXIT" and
                            ' ends the thread.
                            winResponse = MsgBox("Are you sure you want to cancel?", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2, "Please confirm...")
                            If winResponse = MsgBoxResult.Yes Then
                                Me.Invoke(delSendToForm, New Object() {0, "", "EXIT"})
                                Return False
                            Else
                                ' Answering No clears the flag so the prompt is not shown again on
                                ' the next candidate.
                                tmpCancel = False
                            End If
                        End If

                        '***** COMMENT
                        'FIRST: 4 letter words
                        'SECOND: 5 letter words
                        'THIRD: 6 letter words
                        '***** END COMMENT

                        'FIRST
                        found = Pzl_DataSet.Tables("tblDictionary_4").Select(Filter)

                        If found.Count > 0 Then
                            ' The InStr test against the accumulated list keeps a word once even
                            ' when repeated letters build it more than once; the two l's of
                            ' "hello" each give "hole".
                            If InStr(strFours, StrConv(strWord, vbLowerCase)) = 0 Then
                                strFours = strFours & StrConv(strWord, vbLowerCase) & ", "
                                iFourCount = iFourCount + 1
                            End If
                        End If

                        'Fifth Loop: Start at the next letter in the string
                        For iPos6 = 1 To Len(strWIP)
                            'Skip ahead if we've encountered a previous letter
                            If iPos6 = iPos4 Or iPos6 = iPos4end Or iPos6 = iPos5 Or iPos6 = iPos5end Then
                                ' With four positions used, a four-letter phrase has none left, so
                                ' iPos6 passes the length and no five- or six-letter word is
                                ' tried.
                                Do
                                    iPos6 += 1
                                Loop While iPos6 = iPos4 Or iPos6 = iPos4end Or iPos6 = iPos5 Or iPos6 = iPos5end
                            End If
                            If iPos6 > Len(strWIP) Then Exit For

                            'Build word
                            strWord = strWord & Mid(strWIP, iPos6, 1)
                            'SECOND: 5 letter words
                            Filter = "Word = '" & strWord & "'"

                            ' Five-letter candidates are checked inside the four-letter loop, so
                            ' each one extends the current four-letter prefix instead of being
                            ' built separately.
                            foundfives = Pzl_DataSet.Tables("tblDictionary_5").Select(Filter)

                            If foundfives.Count > 0 Then
                                If InStr(strFives, StrConv(strWord, vbLowerCase)) = 0 Then
                                    strFives = strFives & StrConv(strWord, vbLowerCase) & ", "
                                    iFiveCount = iFiveCount + 1
                                End If
                            End If

                            'Sixth Loop: Start at the next letter in the string
                            For iPos6end = 1 To Len(strWIP)
                                'Skip ahead if we've encountered a previous letter
                                If iPos6end = iPos4 Or iPos6end = iPos4end Or iPos6end = iPos5 Or iPos6end = iPos5end Or iPos6end = iPos6 Then
                                    Do
                                        iPos6end += 1
                                    Loop While iPos6end = iPos4 Or iPos6end = iPos4end Or iPos6end = iPos5 Or iPos6end = iPos5end Or iPos6end = iPos6
                                End If
                                If iPos6end > Len(strWIP) Then Exit For
                                'Build word
                                strWord = strWord & Mid(strWIP, iPos6end, 1)
                                'THIRD: 6 letter words
                                Filter = "Word = '" & strWord & "'"

                                foundsixes = Pzl_DataSet.Tables("tblDictionary_6").Select(Filter)

                                If foundsixes.Count > 0 Then
                                    If InStr(strSixes, StrConv(strWord, vbLowerCase)) = 0 Then
                                        strSixes = strSixes & StrConv(strWord, vbLowerCase) & ", "
                                        iSixCount = iSixCount + 1
                                    End If
                                End If

                                ' Trimming back to five letters restores the prefix, so the next
                                ' sixth letter replaces the one just tried; "abcdef" becomes
                                ' "abcde" before the next letter is added.
                                strWord = Mid(strWord, 1, 5)
                            Next iPos6end

                            ' The same trim at each outer level, to 4, 3, 2, 1 and then empty,
                            ' keeps strWord equal to the letters chosen by the enclosing loops.
                            strWord = Mid(strWord, 1, 4)
                        Next iPos6

                        strWord = Mid(strWord, 1, 3)
                    Next iPos5end

                    strWord = Mid(strWord, 1, 2)
                Next iPos5

                strWord = Mid(strWord, 1, 1)
            Next iPos4end

            strWord = ""
        Next iPos4

        ' Results are sent only after the full search. The lists keep their trailing ", ", which
        ' SavePuzzle strips.
        Me.Invoke(delSendToForm, New Object() {0, CStr(iFourCount), "FourCount"})
        Me.Invoke(delSendToForm, New Object() {0, CStr(iFiveCount), "FiveCount"})
        Me.Invoke(delSendToForm, New Object() {0, CStr(iSixCount), "SixCount"})
        Me.Invoke(delSendToForm, New Object() {0, strFours, "FourFound"})
        Me.Invoke(delSendToForm, New Object() {0, strFives, "FiveFound"})
        Me.Invoke(delSendToForm, New Object() {0, strSixes, "SixFound"})
        ' "Done" is sent last because it re-enables the controls that act on these results.
        Me.Invoke(delSendToForm, New Object() {0, "", "Done"})

        Return True
    End Function

    ''' <summary>
    ''' Runs on the UI thread through Invoke; a key matching no Case falls through with no effect.
    ''' </summary>
    Private Sub SendData(ByVal ProgValue As Integer, ByVal StrValue As String, ByVal SendTo As String)
        Select Case SendTo
            Case "MAX"
                stsProgress.Maximum = ProgValue
            Case "PROG"
                stsProgress.Value = ProgValue
            Case "FourCount"
                lblFourFound.Text = StrValue & " found"
            Case "FiveCount"
                lblFiveFound.Text = StrValue & " found"
            Case "SixCount"
                lblSixFound.Text = StrValue & " found"
            Case "FourFound"
                txtFourFound.Text = StrValue
            Case "FiveFound"
                txtFiveFound.Text = StrValue
            Case "SixFound"
                txtSixFound.Text = StrValue
            Case "Done"
                stsProgress.Visible = False
                btnCalculate.Enabled = True
                btnClear.Enabled = True
                btnSave.Enabled = True
                btnSavePlay.Enabled = True
                btnCancel.Visible = False
                txtWIP.Enabled = True
                Me.ControlBox = True
                stsMessage.Text = "Calculation Complete!"
            ' Unlocks the form like "Done" but also clears the phrase; the result boxes stay empty
            ' from BeginCalculation, since the worker returns before sending any results.
            Case "EXIT"
                stsProgress.Visible = False
                btnCalculate.Enabled = True
                btnClear.Enabled = True
                btnSave.Enabled = True
                btnSavePlay.Enabled = True
                btnCancel.Visible = False
                txtWIP.Enabled = True
                txtWIP.Text = ""
                Me.ControlBox = True
                stsMessage.Text = "Calculation Cancelled!"
        End Select
    End Sub

    ''' <summary>
    ''' Empties the phrase and every result box and label and puts focus back in the phrase box; the
    ''' status message is left as it was. Always returns True.
    ''' </summary>
    Public Function ClearFields()
        txtWIP.Text = ""
        txtFourFound.Text = ""
        txtFiveFound.Text = ""
        txtSixFound.Text = ""
        lblFourFound.Text = ""
        lblFiveFound.Text = ""
        lblSixFound.Text = ""
        txtWIP.Focus()
        Return True
    End Function


    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        ClearFields()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' Fields are cleared only after a successful save, so a failed save leaves the phrase and
        ' lists in place for another try.
        If Not SavePuzzle() Then Exit Sub
        ClearFields()
    End Sub

    ''' <summary>
    ''' Copies the phrase and the three result lists into a new puzzle row and writes it through the
    ''' table adapter; returns False if the write throws, True otherwise.
    ''' </summary>
    Public Function SavePuzzle()
        Dim blResult As Object = True

        Dim newrow As pzl_DataSet.tblPuzzlesRow
        newrow = Pzl_DataSet.tblPuzzles.NewtblPuzzlesRow()

        ' The phrase is stored uppercased as typed, not in the cleaned form the search used.
        newrow.WordPhrase = StrConv(txtWIP.Text, vbUpperCase)

        If txtFourFound.TextLength > 0 Then
            ' Drops the trailing ", " left by CalculateWords, so "cart, rack, " of length 12
            ' becomes "cart, rack". An empty box leaves the column unset.
            newrow.FourLtrWords = Mid(txtFourFound.Text, 1, txtFourFound.TextLength - 2)
        End If

        If txtFiveFound.TextLength > 0 Then
            newrow.FiveLtrWords = Mid(txtFiveFound.Text, 1, txtFiveFound.TextLength - 2)
        End If

        If txtSixFound.TextLength > 0 Then
            newrow.SixLtrWords = Mid(txtSixFound.Text, 1, txtSixFound.TextLength - 2)
        End If

        ' The row is added to the table first, so the adapter's Update sees it as a new row to
        ' insert.
        Pzl_DataSet.tblPuzzles.Rows.Add(newrow)

        Try
            Me.Validate()
            Me.TblPuzzlesBindingSource.EndEdit()
            Me.TblPuzzlesTableAdapter.Update(Pzl_DataSet.tblPuzzles)
            stsMessage.Text = "Puzzle Saved!"
        Catch ex As Exception
            stsMessage.Text = "Update failed; puzzle may not have been saved :("
            Beep()
            blResult = False
        End Try

        ' The reload and move to the last row run on success and failure alike, and frmMain's
        ' puzzle table is refilled the same way.
        Me.TblPuzzlesTableAdapter.Fill(Me.Pzl_DataSet.tblPuzzles)
        Me.TblPuzzlesBindingSource.MoveLast()

        frmMain.TblPuzzlesTableAdapter.Fill(frmMain.Pzl_DataSet.tblPuzzles)

        Return blResult
    End Function

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        tmpCancel = True
    End Sub

    Private Sub txtWIP_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtWIP.KeyPress
        ' Enter starts a search just like the Calculate button; marking the key handled keeps it
        ' out of the text box.
        If Asc(e.KeyChar) = Keys.Return Then
            e.Handled = True
            BeginCalculation()
        End If
    End Sub

    Private Sub btnSavePlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSavePlay.Click
        ' Nothing below runs if the save fails, so frmMain is left unchanged.
        If Not SavePuzzle() Then Exit Sub
        'Run the puzzle after created;
        'saves having to re-find it in the main screen

        frmMain.TblPuzzlesBindingSource.Filter = "PuzzleID=" & txtPuzzleID.Text
        ' The filter uses txtPuzzleID's current text, read after SavePuzzle's refill and MoveLast.
        frmMain.TblPuzzlesBindingSource.MoveFirst()

        ' Split on "," gives one more element than there are commas, so UBound is the count minus
        ' one; "cart, rack" gives 1, which becomes 2 below. Empty text also gives 0, which is why
        ' the increments check length first.
        Dim four, five, six As Int16

        'Split and then count the four, five and six letter words
        four = UBound(Split(lstFour.Text, ","))
        five = UBound(Split(lstFive.Text, ","))
        six = UBound(Split(lstSix.Text, ","))

        If Len(lstFour.Text) > 0 Then
            four = four + 1
        End If

        If Len(lstFive.Text) > 0 Then
            five = five + 1
        End If

        If Len(lstSix.Text) > 0 Then
            six = six + 1
        End If

        ' frmMain's labels start at zero found of each total, and its splash picture is hidden
        ' before this form closes.
        frmMain.lblWordPhrase.Text = StrConv(txtWIP.Text, vbUpperCase)
        frmMain.lblFourFound.Text = "0 of " & CStr(four) & " found"
        frmMain.lblFiveFound.Text = "0 of " & CStr(five) & " found"
        frmMain.lblSixFound.Text = "0 of " & CStr(six) & " found"

        frmMain.picSplash.Visible = False
        frmMain.btnPrint.Visible = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Returns focus to the main form whether this form closed after Save &amp; Play or by the
    ''' close box.
    ''' </summary>
    Private Sub frmCreate_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        frmMain.Focus()
    End Sub
End Class
