' Stand-in for ComponentOne's C1.Win.C1FlexGrid: a grid whose row 0 is the fixed header row, shown with a DataGridView.
Imports System.ComponentModel

Namespace C1.Win.C1FlexGrid

    Public Enum TreeStyleFlags
        None = 0
    End Enum

    Public Class GridTree
        Public Property Column As Integer
        Public Property Style As TreeStyleFlags
    End Class

    Public Class C1FlexGrid
        Inherits UserControl
        Implements ISupportInitialize

        ''' <summary>
        ''' The grid cannot be edited. C1FlexGrid allows editing by default.
        ''' </summary>
        Friend ReadOnly View As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False,
            .AllowUserToDeleteRows = False, .RowHeadersVisible = False, .SelectionMode = DataGridViewSelectionMode.FullRowSelect, .MultiSelect = False}

        Public ReadOnly Property Rows As RowCollection
        Public ReadOnly Property Cols As ColumnCollection
        ''' <summary>
        ''' Tree settings are only kept; no outline tree is drawn.
        ''' </summary>
        Public ReadOnly Property Tree As New GridTree

        Public Sub New()
            Rows = New RowCollection(Me)
            Cols = New ColumnCollection(Me)
            Controls.Add(View)
            ' DoubleClick is raised only for cells below the header, whereas C1FlexGrid raises it
            ' wherever the grid is double-clicked.
            AddHandler View.CellDoubleClick, Sub(s, e) If e.RowIndex >= 0 Then OnDoubleClick(EventArgs.Empty)
        End Sub

        ''' <summary>The current row, counted with the fixed row; -1 when none.</summary>
        Public Property Row As Integer
            Get
                Return If(View.CurrentRow Is Nothing, -1, View.CurrentRow.Index + Rows.Fixed)
            End Get
            Set(ByVal value As Integer)
                View.CurrentCell = View.Rows(value - Rows.Fixed).Cells.Cast(Of DataGridViewCell).First(Function(c) c.Visible)
            End Set
        End Property

        Default Public Property Item(ByVal row As Integer, ByVal col As Integer) As Object
            Get
                Return Rows(row)(col)
            End Get
            Set(ByVal value As Object)
                Rows(row)(col) = value
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class Row
        Private ReadOnly grid As C1FlexGrid
        Private ReadOnly index As Integer

        Friend Sub New(ByVal grid As C1FlexGrid, ByVal index As Integer)
            Me.grid = grid
            Me.index = index
        End Sub

        ''' <summary>A cell of the row; in the fixed row, the column's caption. A value is converted to the column's DataType.</summary>
        Default Public Property Item(ByVal col As Integer) As Object
            Get
                If index < grid.Rows.Fixed Then Return grid.View.Columns(col).HeaderText
                Return grid.View.Rows(index - grid.Rows.Fixed).Cells(col).Value
            End Get
            Set(ByVal value As Object)
                Dim type = grid.View.Columns(col).ValueType
                If type IsNot Nothing AndAlso value IsNot Nothing AndAlso Not IsDBNull(value) Then value = Convert.ChangeType(value, type)
                grid.View.Rows(index - grid.Rows.Fixed).Cells(col).Value = value
            End Set
        End Property
    End Class

    Public Class RowCollection
        Private ReadOnly grid As C1FlexGrid

        Friend Sub New(ByVal grid As C1FlexGrid)
            Me.grid = grid
        End Sub

        Public ReadOnly Property Fixed As Integer = 1

        ''' <summary>Kept only: under Mono a row of this height hides its text, so rows keep the height that fits the font.</summary>
        Public Property DefaultSize As Integer

        ''' <summary>Rows in all, the fixed row included; rows beyond the count are dropped, new ones are empty.</summary>
        Public Property Count As Integer
            Get
                Return grid.View.Rows.Count + Fixed
            End Get
            Set(ByVal value As Integer)
                If grid.View.ColumnCount = 0 Then Return
                While grid.View.Rows.Count > Math.Max(0, value - Fixed)
                    grid.View.Rows.RemoveAt(grid.View.Rows.Count - 1)
                End While
                While grid.View.Rows.Count < value - Fixed
                    grid.View.Rows.Add()
                End While
            End Set
        End Property

        Public Function Add() As Row
            Return New Row(grid, grid.View.Rows.Add() + Fixed)
        End Function

        Default Public ReadOnly Property Item(ByVal index As Integer) As Row
            Get
                Return New Row(grid, index)
            End Get
        End Property
    End Class

    Public Class Column
        Friend ReadOnly View As DataGridViewColumn

        Friend Sub New(ByVal view As DataGridViewColumn)
            Me.View = view
        End Sub

        Public Property Caption As String
            Get
                Return View.HeaderText
            End Get
            Set(ByVal value As String)
                View.HeaderText = value
            End Set
        End Property

        Public Property DataType As Type
            Get
                Return View.ValueType
            End Get
            Set(ByVal value As Type)
                View.ValueType = value
            End Set
        End Property

        Public Property Format As String
            Get
                Return View.DefaultCellStyle.Format
            End Get
            Set(ByVal value As String)
                View.DefaultCellStyle.Format = value
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return View.Visible
            End Get
            Set(ByVal value As Boolean)
                View.Visible = value
            End Set
        End Property
    End Class

    Public Class ColumnCollection
        Private ReadOnly grid As C1FlexGrid

        Friend Sub New(ByVal grid As C1FlexGrid)
            Me.grid = grid
        End Sub

        ''' <summary>
        ''' The count covers data columns only, and there is no fixed column. In C1FlexGrid,
        ''' Cols.Fixed is one by default, which shifts column indexes.
        ''' </summary>
        Public Property Count As Integer
            Get
                Return grid.View.ColumnCount
            End Get
            Set(ByVal value As Integer)
                grid.View.ColumnCount = value
            End Set
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As Column
            Get
                Return New Column(grid.View.Columns(index))
            End Get
        End Property
    End Class

End Namespace
