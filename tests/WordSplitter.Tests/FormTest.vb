Imports System.IO
Imports System.Reflection
Imports Mono.Data.Sqlite

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Base of the tests: each test works on its own copy of the built pzl.db in a temporary folder
''' (the program's connection string reads |DataDirectory|), uses the program's forms through
''' their default instances, as the program does, and closes them afterwards.
''' </summary>
Public MustInherit Class FormTest
    Implements IDisposable

    Protected ReadOnly DbPath As String

    Protected Sub New()
        Dim folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        DbPath = Path.Combine(folder, "pzl.db")
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "pzl.db"), DbPath)
        AppDomain.CurrentDomain.SetData("DataDirectory", folder)
    End Sub

    Friend ReadOnly Property Forms As Global.WordSplitter.My.MyProject.MyForms
        Get
            Return Global.WordSplitter.My.MyProject.Forms
        End Get
    End Property

    ' Runs SQL on the test's database with values @p0, @p1...; returns the first value it reads.
    Protected Function Sql(ByVal text As String, ByVal ParamArray values As Object()) As Object
        Using connection As New SqliteConnection("Data Source=" & DbPath), command As New SqliteCommand(text, connection)
            For i = 0 To values.Length - 1
                command.Parameters.AddWithValue("@p" & i, values(i))
            Next
            connection.Open()
            Return command.ExecuteScalar()
        End Using
    End Function

    Protected Function AddPuzzle(ByVal phrase As String, ByVal four As String, ByVal five As String, ByVal six As String, Optional ByVal fourFound As String = Nothing) As Integer
        Return CInt(Sql("INSERT INTO tblPuzzles (WordPhrase, FourLtrWords, FiveLtrWords, SixLtrWords, FourFound) VALUES (@p0, @p1, @p2, @p3, @p4); SELECT last_insert_rowid()",
                        phrase, four, five, six, fourFound))
    End Function

    ' Shows the main window and opens a saved puzzle in it through frmOpen, as a player does.
    Protected Sub OpenPuzzle(ByVal puzzleID As Integer)
        Forms.frmMain.Show()
        Forms.frmOpen.Show()
        Dim grid As DataGridView = Forms.frmOpen.QryOpenViewDataGridView
        grid.CurrentCell = grid.Rows.Cast(Of DataGridViewRow)().First(Function(r) CInt(r.Cells(0).Value) = puzzleID).Cells(1)
        Forms.frmOpen.btnOpen.PerformClick()
    End Sub

    ' Types a phrase into Create Puzzle, clicks Calculate and waits for the search to end.
    Protected Sub Calculate(ByVal phrase As String)
        Forms.frmCreate.Show()
        Forms.frmCreate.txtWIP.Text = phrase
        Forms.frmCreate.btnCalculate.PerformClick()
        WaitFor(Function() Forms.frmCreate.btnCalculate.Enabled)
    End Sub

    ' Types into a text box and presses Enter.
    Protected Sub TypeAndEnter(ByVal box As TextBox, ByVal text As String)
        box.Text = text
        GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, {New KeyPressEventArgs(ChrW(13))})
    End Sub

    Protected Sub WaitFor(ByVal condition As Func(Of Boolean))
        Dim limit As Date = Date.Now.AddSeconds(60)
        Do Until condition()
            If Date.Now > limit Then Throw New TimeoutException()
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    ' Answers the next message box with a button: a timer fires inside the box's modal loop.
    Protected Sub AnswerMessageBox(ByVal answer As DialogResult)
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                Dim box As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal)
                If box IsNot Nothing Then
                    timer.Dispose()
                    box.DialogResult = answer
                End If
            End Sub
        timer.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each form In Application.OpenForms.Cast(Of Form)().ToArray()
            form.Dispose()
        Next
        Application.DoEvents()
    End Sub
End Class
