Imports Mono.Data.Sqlite

Partial Public Class DataSet1

    ''' <summary>
    ''' A table of the data set, built from its name, its primary key and its columns given as
    ''' name and type pairs. Its rows are of the typed row class.
    ''' </summary>
    Public Class Table(Of TRow As DataRow)
        Inherits TypedTableBase(Of TRow)

        ''' <summary>
        ''' Columns come as alternating name and type, so the loop steps by 2: "Birds", {"RingNo"},
        ''' "RingNo", GetType(String), "Year", GetType(String) gives two columns keyed on RingNo. An
        ''' odd count leaves the last name without a type, and columns(i + 1) throws
        ''' IndexOutOfRangeException.
        ''' </summary>
        Public Sub New(ByVal name As String, ByVal key() As String, ByVal ParamArray columns() As Object)
            TableName = name
            For i = 0 To columns.Length - 1 Step 2
                Me.Columns.Add(columns(i), columns(i + 1))
            Next
            ' This must follow the loop, because each key name is looked up among the columns just
            ' added. Several names make a composite key, and every part of it is matched in
            ' Update's WHERE clause.
            PrimaryKey = key.Select(Function(k) Me.Columns(k)).ToArray
        End Sub

        ''' <summary>
        ''' This and NewRowFromBuilder make the table create rows of TRow, so NewRow and Fill hand
        ''' back the typed row class.
        ''' </summary>
        Protected Overrides Function GetRowType() As Type
            Return GetType(TRow)
        End Function

        ''' <summary>
        ''' TRow needs a constructor that takes a DataRowBuilder, since the builder is passed on as
        ''' its only argument.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return Activator.CreateInstance(GetType(TRow), builder)
        End Function
    End Class

    Public Class Row
        Inherits DataRow

        Protected Sub New(ByVal builder As DataRowBuilder)
            MyBase.New(builder)
        End Sub

        ''' <summary>
        ''' An empty column reads as Nothing, the default of the property's type, and as "" for
        ''' text, so the code's comparisons with Nothing and its string members hold for it.
        ''' </summary>
        Protected Function Value(ByVal column As String) As Object
            If IsNull(column) Then Return If(Table.Columns(column).DataType Is GetType(String), "", Nothing)
            Return Me(column)
        End Function
    End Class
End Class

Namespace DataSet1TableAdapters

    ''' <summary>
    ''' Fills the table of its name from the database file and writes the table's changes back,
    ''' matching rows on the primary key.
    ''' </summary>
    Public MustInherit Class TableAdapter
        ''' <summary>
        ''' With True, each Fill empties the table first. With False, loaded rows are added to the
        ''' rows already there, or merged with them where the primary key matches.
        ''' </summary>
        Public Property ClearBeforeFill As Boolean = True

        Public ReadOnly Property TableName As String
            Get
                ' The table name comes from the subclass's own name, so BirdsTableAdapter reads
                ' and writes Birds. A subclass must be named after a table in the database and,
                ' for UpdateAll, in the data set.
                Return Me.GetType().Name.Replace("TableAdapter", "")
            End Get
        End Property

        Public Function Fill(ByVal table As DataTable) As Integer
            If ClearBeforeFill Then table.Clear()
            Using connection As New SqliteConnection("Data Source=|DataDirectory|\ResultCombinerDB.sdf")
                ' The adapter opens the closed connection for the fill and closes it afterwards.
                ' The result is the count of rows filled.
                Return New SqliteDataAdapter("SELECT * FROM [" & TableName & "]", connection).Fill(table)
            End Using
        End Function

        Public Function Update(ByVal table As DataTable) As Integer
            Using connection As New SqliteConnection("Data Source=|DataDirectory|\ResultCombinerDB.sdf")
                ' Every column, key columns included, goes into both the INSERT list and the SET
                ' list. The query is deferred and is enumerated again at each join below.
                Dim names = From c As DataColumn In table.Columns Select c.ColumnName
                ' Rows are found by their original key values, so a row whose key was edited
                ' locally is still matched by the key the database holds. A key of RaceName and
                ' RingNo gives [RaceName] = @Original_RaceName AND [RingNo] = @Original_RingNo.
                Dim keys = From c In table.PrimaryKey Select "[" & c.ColumnName & "] = @Original_" & c.ColumnName
                Dim where As String = " WHERE " & String.Join(" AND ", keys)
                Dim adapter As New SqliteDataAdapter()
                adapter.InsertCommand = Command(connection, table, "INSERT INTO [" & TableName & "] ([" & String.Join("], [", names) & "]) VALUES (@" & String.Join(", @", names) & ")")
                adapter.UpdateCommand = Command(connection, table, "UPDATE [" & TableName & "] SET " & String.Join(", ", From n In names Select "[" & n & "] = @" & n) & where)
                adapter.DeleteCommand = Command(connection, table, "DELETE FROM [" & TableName & "]" & where)
                ' Each Added row goes through the insert, each Modified row through the update and
                ' each Deleted row through the delete. Unchanged rows are skipped, and the result
                ' is the number of rows written.
                Return adapter.Update(table)
            End Using
        End Function

        Private Function Command(ByVal connection As SqliteConnection, ByVal table As DataTable, ByVal sql As String) As SqliteCommand
            ' Every command gets both parameters for every column, whichever ones its SQL uses. At
            ' update time SourceColumn fills @Name from the row's current value and @Original_Name
            ' from the value it had when it was loaded or last accepted.
            Dim cmd As New SqliteCommand(sql, connection)
            For Each c As DataColumn In table.Columns
                cmd.Parameters.Add(New SqliteParameter("@" & c.ColumnName) With {.SourceColumn = c.ColumnName})
                cmd.Parameters.Add(New SqliteParameter("@Original_" & c.ColumnName) With {.SourceColumn = c.ColumnName, .SourceVersion = DataRowVersion.Original})
            Next
            Return cmd
        End Function
    End Class

    ''' <summary>
    ''' These subclasses add nothing; each exists so that its name selects a table through
    ''' TableName.
    ''' </summary>
    Public Class BirdsTableAdapter
        Inherits TableAdapter
    End Class
    Public Class ClockDetailTableAdapter
        Inherits TableAdapter
    End Class
    Public Class ClubsTableAdapter
        Inherits TableAdapter
    End Class
    Public Class CombinesTableAdapter
        Inherits TableAdapter
    End Class
    Public Class MembersTableAdapter
        Inherits TableAdapter
    End Class
    Public Class ParticipantsTableAdapter
        Inherits TableAdapter
    End Class
    Public Class RacePointsTableAdapter
        Inherits TableAdapter
    End Class
    Public Class RaceProgramTableAdapter
        Inherits TableAdapter
    End Class
    Public Class RaceResultsTableAdapter
        Inherits TableAdapter
    End Class
    Public Class UnionInfoTableAdapter
        Inherits TableAdapter
    End Class

    Public Class TableAdapterManager
        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum

        Public Property UpdateOrder As UpdateOrderOption
        Public Property BackupDataSetBeforeUpdate As Boolean
        Public Property BirdsTableAdapter As BirdsTableAdapter
        Public Property ClockDetailTableAdapter As ClockDetailTableAdapter
        Public Property ClubsTableAdapter As ClubsTableAdapter
        Public Property CombinesTableAdapter As CombinesTableAdapter
        Public Property MembersTableAdapter As MembersTableAdapter
        Public Property ParticipantsTableAdapter As ParticipantsTableAdapter
        Public Property RacePointsTableAdapter As RacePointsTableAdapter
        Public Property RaceProgramTableAdapter As RaceProgramTableAdapter
        Public Property RaceResultsTableAdapter As RaceResultsTableAdapter
        Public Property UnionInfoTableAdapter As UnionInfoTableAdapter
        Public Property FederationsTableAdapter As Object
        Public Property SchemesTableAdapter As Object

        ''' <summary>
        ''' Writes the changes of every table whose adapter is set.
        ''' </summary>
        Public Function UpdateAll(ByVal dataSet As DataSet1) As Integer
            Dim count As Integer = 0
            ' Tables are written one at a time in this fixed order, Birds first and UnionInfo
            ' last, and each table's changes are all sent before the next table starts. Each
            ' Update opens its own connection, so when one throws, earlier tables stay saved and
            ' later ones are not written.
            For Each adapter As TableAdapter In New TableAdapter() {BirdsTableAdapter, ClockDetailTableAdapter, ClubsTableAdapter, CombinesTableAdapter, MembersTableAdapter, ParticipantsTableAdapter, RacePointsTableAdapter, RaceProgramTableAdapter, RaceResultsTableAdapter, UnionInfoTableAdapter}
                If adapter IsNot Nothing Then count += adapter.Update(dataSet.Tables(adapter.TableName))
            Next
            Return count
        End Function
    End Class
End Namespace
