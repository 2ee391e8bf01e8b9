' Stand-in for ComponentOne's C1.Data: a data set that fills its table views with a real query on the
' connection of the data library it names, and views over the rows it read.
Imports System.ComponentModel
Imports System.Globalization

Namespace C1.Data

    ''' <summary>A condition on one table view, in SQL, added to the query that fills it.</summary>
    Public Class FilterCondition
        Public ReadOnly Property TableViewName As String
        Public ReadOnly Property Condition As String

        Public Sub New(ByVal dataSet As C1DataSet, ByVal tableViewName As String, ByVal condition As String)
            Me.TableViewName = tableViewName
            Me.Condition = condition
        End Sub
    End Class

    Public Class FillEventArgs
        Inherits EventArgs
        Public ReadOnly Property Filter As New List(Of FilterCondition)
    End Class

    Public Class C1DataSet
        Inherits Component
        Implements ISupportInitialize

        Friend ReadOnly Tables As New Dictionary(Of String, DataTable)(StringComparer.OrdinalIgnoreCase)

        Public Property CaseSensitive As Boolean
        Public Property DataLibrary As String
        Public Property DataLibraryUrl As String
        Public Property DataSetDef As String
        Public Property FillOnRequest As Boolean
        Public Property Locale As CultureInfo
        Public Property Name As String
        ''' <summary>Class of DataLibrary's assembly whose CreateConnection opens the database.</summary>
        Public Property SchemaClassName As String
        Public Property SchemaDef As Object

        Public Event BeforeFill(ByVal sender As Object, ByVal e As FillEventArgs)

        Public Sub Clear()
            Tables.Clear()
        End Sub

        ''' <summary>Raises BeforeFill, then reads each table view with the conditions added for it.</summary>
        Public Sub Fill(ByVal tableViews() As String)
            Dim e As New FillEventArgs
            RaiseEvent BeforeFill(Me, e)
            Dim schema As Object = Activator.CreateInstance(Type.GetType(SchemaClassName & ", " & DataLibrary, True))
            Using cn As IDbConnection = schema.CreateConnection()
                cn.Open()
                For Each tv In tableViews
                    Dim conditions = From f In e.Filter Where String.Equals(f.TableViewName, tv, StringComparison.OrdinalIgnoreCase) Select "(" & f.Condition & ")"
                    Using cmd = cn.CreateCommand()
                        ' The table view name is queried as a table name, and SchemaDef and
                        ' DataSetDef are never read. In C1DataObjects, the schema maps each table
                        ' view to its table.
                        cmd.CommandText = "SELECT * FROM " & tv & If(conditions.Any(), " WHERE " & String.Join(" AND ", conditions), "")
                        Dim table As New DataTable(tv) With {.CaseSensitive = CaseSensitive}
                        table.Load(cmd.ExecuteReader())
                        Tables(tv) = table
                    End Using
                Next
            End Using
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class C1DataView
        Inherits Component
        Implements ISupportInitialize

        Public Property AllowAddNew As Boolean
        Public Property AllowDelete As Boolean
        Public Property AutoRefresh As Boolean
        Public Property DataSet As C1DataSet
        Public Property TableName As String
        Public Property TableViewName As String

        Private ReadOnly Property Table As DataTable
            Get
                Dim t As DataTable = Nothing
                DataSet.Tables.TryGetValue(TableViewName, t)
                Return t
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Return If(Table Is Nothing, 0, Table.Rows.Count)
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As C1DataRow
            Get
                Return New C1DataRow(Table.Rows(index))
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class C1DataRow
        Private ReadOnly row As DataRow

        Friend Sub New(ByVal row As DataRow)
            Me.row = row
        End Sub

        ''' <summary>A field by name; names are matched without regard to case.</summary>
        Default Public ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return row(name)
            End Get
        End Property
    End Class

End Namespace
