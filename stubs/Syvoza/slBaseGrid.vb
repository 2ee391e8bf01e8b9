' Stand-in for the host framework's search forms (Syvoza.slBaseGrid): the base search dialog and its flow.
Imports C1.Win.C1FlexGrid
Imports Syvoza.slBase
Imports Syvoza.slCommun

Namespace Syvoza.slBaseGrid

    Public Class cGridColDesc
        Public Enum gridColType
            GridInteger
            GridString
            GridCurrency
            GridDate
        End Enum

        Public ReadOnly Property Caption As String
        Public ReadOnly Property ColType As gridColType
        ''' <summary>The decimals of a currency column.</summary>
        Public ReadOnly Property Param As Integer

        Public Sub New(ByVal caption As String, ByVal colType As gridColType, Optional ByVal param As Integer = 0)
            Me.Caption = caption
            Me.ColType = colType
            Me.Param = param
        End Sub
    End Class

    ''' <summary>
    ''' A search dialog: the search button fills the grid (FillGrid, PostFillGrid), the print button prints
    ''' the criteria (PrepareHeaders) and the grid, a double-click on a row zooms on it (ZoomGrid).
    ''' </summary>
    Public Class frmBaseRech
        Inherits frmBaseDlg

        Protected WithEvents szDialog As New C1.Win.C1Sizer.C1Sizer With {.Name = "szDialog", .Dock = DockStyle.Fill}
        Protected elemSel As New Label With {.Name = "elemSel", .Location = New Point(8, 8), .AutoSize = True}
        Protected lblNoResult As New Label With {.Name = "lblNoResult", .Size = New Size(140, 20), .Visible = False}
        Protected WithEvents btSearch As New Button With {.Name = "btSearch", .Text = "Rechercher"}
        Protected gbResult As New GroupBox With {.Name = "gbResult", .Text = "Résultats"}
        Protected WithEvents fgResult As New C1FlexGrid With {.Name = "fgResult", .Dock = DockStyle.Fill}
        Protected WithEvents btClose As New Button With {.Name = "btClose", .Text = "Fermer", .DialogResult = DialogResult.Cancel}
        Protected WithEvents btPrint As New Button With {.Name = "btPrint", .Text = "Imprimer"}
        Protected C1StatusBar1 As New C1.Win.C1Ribbon.C1StatusBar With {.Dock = DockStyle.Bottom}
        Private ReadOnly progress As New ToolStripProgressBar
        Private ReadOnly status As New ToolStripStatusLabel

        ''' <summary>The grid's columns, set by the derived form before it loads.</summary>
        Protected colList As cGridColDesc()
        Protected cp As New CGridPrinter
        Protected headerTable As CGridPrinter.PrintTable
        ''' <summary>Rows found by the last search.</summary>
        Protected dataRows As Integer

        Public Sub New()
            KeyPreview = True
            gbResult.Controls.Add(fgResult)
            szDialog.Controls.AddRange(New Control() {elemSel, lblNoResult, btSearch, gbResult, btClose, btPrint})
            C1StatusBar1.Items.AddRange(New ToolStripItem() {status, progress})
            Controls.Add(szDialog)
            Controls.Add(C1StatusBar1)
            szDialog.BringToFront()
            CancelButton = btClose
        End Sub

        Protected ReadOnly Property firstDataRow As Integer
            Get
                Return fgResult.Rows.Fixed
            End Get
        End Property

        Protected ReadOnly Property lastDataRow As Integer
            Get
                Return fgResult.Rows.Count - 1
            End Get
        End Property

        Protected Overrides Sub OnLoad(ByVal e As EventArgs)
            If colList IsNot Nothing Then
                fgResult.Cols.Count = colList.Length
                For i = 0 To colList.Length - 1
                    fgResult.Cols(i).Caption = colList(i).Caption
                    Select Case colList(i).ColType
                        Case cGridColDesc.gridColType.GridInteger
                            fgResult.Cols(i).DataType = GetType(Integer)
                        Case cGridColDesc.gridColType.GridCurrency
                            fgResult.Cols(i).DataType = GetType(Decimal)
                            fgResult.Cols(i).Format = "N" & colList(i).Param
                        Case cGridColDesc.gridColType.GridDate
                            fgResult.Cols(i).DataType = GetType(Date)
                            fgResult.Cols(i).Format = "d"
                    End Select
                Next
                fgResult.Rows.Count = fgResult.Rows.Fixed
            End If
            elemSel.Text = gMagSelector.Title
            MyBase.OnLoad(e)
            LoadDialogOptions()
            EnableActionButtons(False)
        End Sub

        Protected Overrides Sub OnFormClosed(ByVal e As FormClosedEventArgs)
            SaveDialogOptions()
            MyBase.OnFormClosed(e)
        End Sub

        ''' <summary>Runs the search: empties the grid, fills it, then shows the result.</summary>
        Protected Sub ProcessStartSearch()
            lblNoResult.Visible = False
            fgResult.Rows.Count = fgResult.Rows.Fixed
            dataRows = FillGrid()
            progress.Value = 0
            If dataRows = 0 Then
                lblNoResult.Text = "Aucun résultat"
                lblNoResult.Visible = True
            End If
            PostFillGrid()
            EnableActionButtons(dataRows > 0)
        End Sub

        Protected Sub BeginDatabaseSearch()
            Cursor = Cursors.WaitCursor
            status.Text = "Recherche en cours..."
        End Sub

        ''' <summary>Ends the wait state that BeginDatabaseSearch set; FillGrid calls it.</summary>
        Protected Sub EndDatabaseSearch()
            Cursor = Cursors.Default
            status.Text = ""
        End Sub

        ''' <summary>Shows the part done, from 0 to 1.</summary>
        Protected Sub StepProgressBar(ByVal part As Double)
            progress.Value = CInt(Math.Min(1, Math.Max(0, part)) * 100)
        End Sub

        ''' <summary>Fills the grid and returns the number of rows found.</summary>
        Protected Overridable Function FillGrid() As Integer
            Return 0
        End Function

        Protected Overridable Sub PostFillGrid()
        End Sub

        Protected Overridable Sub ZoomGrid(ByVal gridRow As Row)
        End Sub

        ''' <summary>Builds headerTable, the criteria printed above the grid.</summary>
        Protected Overridable Sub PrepareHeaders()
            headerTable = cp.PrepareHeaderTable()
        End Sub

        Protected Overridable Sub EnableActionButtons(ByVal enable As Boolean)
            btPrint.Enabled = enable
        End Sub

        Protected Overridable Sub SaveDialogOptions()
        End Sub

        Protected Overridable Sub LoadDialogOptions()
        End Sub

        Private Sub btSearch_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btSearch.Click
            ProcessStartSearch()
        End Sub

        Private Sub btPrint_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btPrint.Click
            PrepareHeaders()
            cp.PrintGrid(Text, headerTable, fgResult)
        End Sub

        Private Sub fgResult_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles fgResult.DoubleClick
            If fgResult.Row >= fgResult.Rows.Fixed Then ZoomGrid(fgResult.Rows(fgResult.Row))
        End Sub
    End Class

End Namespace
