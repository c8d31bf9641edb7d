Imports Mono.Data.Sqlite

Namespace pzl_DataSetTableAdapters

    ''' <summary>
    ''' The work that every table adapter shares: Fill reads the adapter's table of pzl.db (the
    ''' database that My.Settings.pzlConnectionString names) into a table of the dataset, and Update
    ''' writes a table's inserts, updates and deletes back to it.
    ''' </summary>
    Public MustInherit Class SqliteTableAdapter
        Inherits System.ComponentModel.Component

        ''' <summary>
        ''' Goes straight into the SQL text that Fill and Update build, so it must be a valid table
        ''' or view name.
        ''' </summary>
        Private ReadOnly tableName As String
        ''' <summary>
        ''' Fill always selects this column first. UPDATE and DELETE find their row through this
        ''' column's original value.
        ''' </summary>
        Private ReadOnly keyColumn As String
        ' True where the database numbers new rows itself; the dataset's own keys for new rows are
        ' only negative placeholders, so they are not written.
        Private ReadOnly keyIsGenerated As Boolean
        ''' <summary>
        ''' With a generated key, these are the only columns that INSERT and UPDATE write. Otherwise
        ''' the key is written first and these follow.
        ''' </summary>
        Private ReadOnly valueColumns As String()

        ''' <summary>
        ''' When this is False, rows already in the table stay, and the rows read are added to them
        ''' or refresh them.
        ''' </summary>
        Public Property ClearBeforeFill As Boolean

        Protected Sub New(ByVal tableName As String, ByVal keyColumn As String, ByVal keyIsGenerated As Boolean, ByVal ParamArray valueColumns As String())
            Me.tableName = tableName
            Me.keyColumn = keyColumn
            Me.keyIsGenerated = keyIsGenerated
            Me.valueColumns = valueColumns
        End Sub

        ''' <summary>
        ''' Builds the statement from the key and value columns. For tblHelp that is "SELECT HelpID,
        ''' Topic, Detail FROM tblHelp". The adapter opens and closes the connection itself, and the
        ''' function returns the number of rows read.
        ''' </summary>
        Public Function Fill(ByVal dataTable As DataTable) As Integer
            If ClearBeforeFill Then dataTable.Clear()
            Dim columns As String = String.Join(", ", {keyColumn}.Concat(valueColumns))
            Using connection As New SqliteConnection(My.Settings.pzlConnectionString),
                  adapter As New SqliteDataAdapter("SELECT " & columns & " FROM " & tableName, connection)
                Return adapter.Fill(dataTable)
            End Using
        End Function

        Public Function Update(ByVal dataTable As DataTable) As Integer
            ' Picks only the rows that have pending changes. Deleted rows are included so the
            ' adapter can issue their DELETE. Unchanged rows are never sent.
            Return Update(dataTable.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent Or DataViewRowState.Deleted))
        End Function

        Friend Function Update(ByVal rows As DataRow()) As Integer
            Dim written As String() = If(keyIsGenerated, valueColumns, {keyColumn}.Concat(valueColumns).ToArray())
            Dim values As String = String.Join(", ", written.Select(Function(c) "@" & c))
            Dim assignments As String = String.Join(", ", written.Select(Function(c) c & " = @" & c))
            ' Uses the key as it was read, not as it was edited, so a row whose key changed is
            ' still found.
            Dim whereKey As String = " WHERE " & keyColumn & " = @Original_" & keyColumn
            Using connection As New SqliteConnection(My.Settings.pzlConnectionString), adapter As New SqliteDataAdapter()
                adapter.InsertCommand = NewCommand(connection, "INSERT INTO " & tableName & " (" & String.Join(", ", written) & ") VALUES (" & values & ")", written, False)
                If keyIsGenerated Then
                    ' Hands the database's new key back to the row.
                    adapter.InsertCommand.CommandText &= "; SELECT last_insert_rowid() AS " & keyColumn
                    ' Copies the returned key into the row, so the negative placeholder is
                    ' replaced by the key the database assigned.
                    adapter.InsertCommand.UpdatedRowSource = UpdateRowSource.FirstReturnedRecord
                End If
                adapter.UpdateCommand = NewCommand(connection, "UPDATE " & tableName & " SET " & assignments & whereKey, written, True)
                ' A delete needs only the original key, so it has no column parameters.
                adapter.DeleteCommand = NewCommand(connection, "DELETE FROM " & tableName & whereKey, {}, True)
                ' Runs the insert, update or delete command that each row's RowState calls for,
                ' and accepts each row that succeeds. With ContinueUpdateOnError left False, a
                ' failing statement throws out of Update, and the rows after it stay pending.
                Return adapter.Update(rows)
            End Using
        End Function

        ' A command whose parameters take the columns' current values and, where it names a row by
        ' its key, the key's original value.
        Private Function NewCommand(ByVal connection As SqliteConnection, ByVal sql As String, ByVal columns As String(), ByVal byOriginalKey As Boolean) As SqliteCommand
            Dim command As New SqliteCommand(sql, connection)
            For Each column In columns
                ' SourceColumn ties the parameter to the column's current value in each row sent.
                command.Parameters.Add(New SqliteParameter("@" & column) With {.SourceColumn = column})
            Next
            If byOriginalKey Then
                ' The Original version supplies the key as it was read, so the statement can name
                ' the row in the database.
                command.Parameters.Add(New SqliteParameter("@Original_" & keyColumn) With {.SourceColumn = keyColumn, .SourceVersion = DataRowVersion.Original})
            End If
            Return command
        End Function
    End Class

    ''' <summary>
    ''' PuzzleID is generated, so new puzzles take their key from the database.
    ''' </summary>
    Public Class tblPuzzlesTableAdapter
        Inherits SqliteTableAdapter
        Public Sub New()
            MyBase.New("tblPuzzles", "PuzzleID", True, "WordPhrase", "FourLtrWords", "FiveLtrWords", "SixLtrWords", "FourFound", "FiveFound", "SixFound")
        End Sub
    End Class

    ''' <summary>
    ''' The word itself is the key. Changing a word is therefore an UPDATE of the key, matched on
    ''' its original value.
    ''' </summary>
    Public Class tblDictionary_4TableAdapter
        Inherits SqliteTableAdapter
        Public Sub New()
            MyBase.New("tblDictionary_4", "Word", False)
        End Sub
    End Class

    Public Class tblDictionary_5TableAdapter
        Inherits SqliteTableAdapter
        Public Sub New()
            MyBase.New("tblDictionary_5", "Word", False)
        End Sub
    End Class

    Public Class tblDictionary_6TableAdapter
        Inherits SqliteTableAdapter
        Public Sub New()
            MyBase.New("tblDictionary_6", "Word", False)
        End Sub
    End Class

    ''' <summary>
    ''' Reads the puzzle columns plus three count columns. TableAdapterManager has no property for
    ''' this adapter, so UpdateAll never writes through it.
    ''' </summary>
    Public Class qryOpenViewTableAdapter
        Inherits SqliteTableAdapter
        Public Sub New()
            MyBase.New("qryOpenView", "PuzzleID", True, "WordPhrase", "FourLtrWords", "FiveLtrWords", "SixLtrWords", "FourFound", "FiveFound", "SixFound", "FourCount", "FiveCount", "SixCount")
        End Sub
    End Class

    Public Class tblHelpTableAdapter
        Inherits SqliteTableAdapter
        Public Sub New()
            MyBase.New("tblHelp", "HelpID", True, "Topic", "Detail")
        End Sub
    End Class

    ''' <summary>
    ''' Writes the changes of a whole dataset through the table adapters that are set, in UpdateOrder:
    ''' the inserts of every table, then the updates, then the deletes (or updates first).
    ''' </summary>
    Public Class TableAdapterManager
        Inherits System.ComponentModel.Component

        ''' <summary>
        ''' Either order runs deletes last.
        ''' </summary>
        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum

        ''' <summary>
        ''' Left unset, this is InsertUpdateDelete.
        ''' </summary>
        Public Property UpdateOrder As UpdateOrderOption
        ' When set, a failed UpdateAll puts the dataset back as it was before.
        Public Property BackupDataSetBeforeUpdate As Boolean
        ''' <summary>
        ''' An adapter left Nothing makes UpdateAll skip that table in every pass.
        ''' </summary>
        Public Property tblPuzzlesTableAdapter As tblPuzzlesTableAdapter
        Public Property tblDictionary_4TableAdapter As tblDictionary_4TableAdapter
        Public Property tblDictionary_5TableAdapter As tblDictionary_5TableAdapter
        Public Property tblDictionary_6TableAdapter As tblDictionary_6TableAdapter
        Public Property tblHelpTableAdapter As tblHelpTableAdapter

        ''' <summary>
        ''' Makes one pass per row state, and within each pass goes through the tables in a fixed
        ''' order. For example, with one added word and one deleted puzzle: the Added pass inserts
        ''' the word, the Modified pass writes nothing, and the Deleted pass removes the puzzle. The
        ''' result is 2.
        ''' </summary>
        Public Function UpdateAll(ByVal dataSet As pzl_DataSet) As Integer
            Dim adapters As SqliteTableAdapter() = {tblPuzzlesTableAdapter, tblDictionary_4TableAdapter, tblDictionary_5TableAdapter, tblDictionary_6TableAdapter, tblHelpTableAdapter}
            Dim tables As DataTable() = {dataSet.tblPuzzles, dataSet.tblDictionary_4, dataSet.tblDictionary_5, dataSet.tblDictionary_6, dataSet.tblHelp}
            Dim order As DataViewRowState() = If(UpdateOrder = UpdateOrderOption.InsertUpdateDelete,
                {DataViewRowState.Added, DataViewRowState.ModifiedCurrent, DataViewRowState.Deleted},
                {DataViewRowState.ModifiedCurrent, DataViewRowState.Added, DataViewRowState.Deleted})
            ' Copies the dataset before any write, because each successful write accepts that
            ' row's changes.
            Dim backup As DataSet = If(BackupDataSetBeforeUpdate, dataSet.Copy(), Nothing)
            Dim count As Integer = 0
            Try
                For Each state In order
                    For i = 0 To adapters.Length - 1
                        ' tables(i) must stay at the same index as adapters(i), or rows would be
                        ' sent to another table's commands.
                        If adapters(i) IsNot Nothing Then count += adapters(i).Update(tables(i).Select(Nothing, Nothing, state))
                    Next
                Next
            Catch
                ' Merging the copy brings back every row with its pending state, so Save can try
                ' again. Rows written before the failure stay in the database, because the writes
                ' share no transaction.
                If backup IsNot Nothing Then
                    dataSet.Clear()
                    dataSet.Merge(backup)
                End If
                ' Rethrows the error so the caller, such as the dictionary form's Save, can report
                ' the failure.
                Throw
            End Try
            Return count
        End Function
    End Class
End Namespace
