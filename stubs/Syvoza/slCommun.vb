' Stand-in for the host framework's common parts (Syvoza.slCommun): grid printer, card print options,
' date range and dates dialog. There is no printer here: the printer writes what it prints to a text file
' (setting EXTGARCON_PRINT) and shows it.
Imports System.IO
Imports C1.Win.C1FlexGrid
Imports Syvoza.slTools

Namespace Syvoza.slCommun

    Public Enum EtiqPrintOpt
        FidelGarcon = 1
    End Enum

    Public Class CGridPrinter

        <Flags>
        Public Enum PrintStyleEnum
            Normal = 0
            Bold = 1
            UnderLined = 2
        End Enum

        Public Class PrintCell
            Public Property Text As String = ""
            Public Property Style As PrintStyleEnum
        End Class

        ''' <summary>A table of texts printed above the grid; cells come into being when used.</summary>
        Public Class PrintTable
            Friend ReadOnly Texts As New SortedDictionary(Of Integer, SortedDictionary(Of Integer, PrintCell))

            Public ReadOnly Property Cells(ByVal row As Integer, ByVal col As Integer) As PrintCell
                Get
                    If Not Texts.ContainsKey(row) Then Texts(row) = New SortedDictionary(Of Integer, PrintCell)
                    If Not Texts(row).ContainsKey(col) Then Texts(row)(col) = New PrintCell
                    Return Texts(row)(col)
                End Get
            End Property
        End Class

        Public Shared ReadOnly Property OutputFile As String
            Get
                Return If(Environment.GetEnvironmentVariable("EXTGARCON_PRINT"), Path.Combine(Path.GetTempPath(), "extGarcon-impression.txt"))
            End Get
        End Property

        Public Function PrepareHeaderTable() As PrintTable
            Return New PrintTable
        End Function

        Public Sub AddTableText(ByVal table As PrintTable, ByVal row As Integer, ByVal col As Integer, ByVal text As String, ByVal style As PrintStyleEnum, ByVal wholeRow As Boolean)
            table.Cells(row, col).Text = text
            table.Cells(row, col).Style = style
        End Sub

        ''' <summary>Prints the title, the header table and the visible columns of the grid.</summary>
        Public Sub PrintGrid(ByVal title As String, ByVal header As PrintTable, ByVal grid As C1FlexGrid)
            Dim lines As New List(Of String) From {title, ""}
            For Each row In header.Texts.Values
                Dim text = String.Join("  ", row.Values.Select(Function(c) c.Text)).TrimEnd()
                lines.AddRange(text.Split({vbNewLine}, StringSplitOptions.RemoveEmptyEntries))
                If row.Values.Any(Function(c) c.Style.HasFlag(PrintStyleEnum.UnderLined)) Then lines.Add(New String("-"c, text.Length))
            Next
            lines.Add("")
            Dim cols = Enumerable.Range(0, grid.Cols.Count).Where(Function(c) grid.Cols(c).Visible).ToList()
            For r = 0 To grid.Rows.Count - 1
                Dim row = r
                lines.Add(String.Join(vbTab, cols.Select(Function(c) If(row < grid.Rows.Fixed, grid.Cols(c).Caption, Cell(grid(row, c), grid.Cols(c).Format)))))
            Next
            File.WriteAllLines(OutputFile, lines)
            Using f As New Form With {.Text = "Impression - " & OutputFile, .Size = New Size(800, 500), .StartPosition = FormStartPosition.CenterParent, .ShowInTaskbar = False}
                f.Controls.Add(New TextBox With {.Name = "txtOutput", .Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Both, .WordWrap = False,
                                                 .Dock = DockStyle.Fill, .Font = New Font(FontFamily.GenericMonospace, 9), .Text = String.Join(vbNewLine, lines)})
                f.ShowDialog(Form.ActiveForm)
            End Using
        End Sub

        Private Shared Function Cell(ByVal value As Object, ByVal format As String) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            Return If(String.IsNullOrEmpty(format), Convert.ToString(value), String.Format("{0:" & format & "}", value))
        End Function
    End Class

    ''' <summary>A period with a title; Store keeps it in the database for the views that read it.</summary>
    Public Class ucDateRange
        Inherits UserControl

        Private ReadOnly lblTitle As New Label With {.Dock = DockStyle.Top, .Height = 14}
        Private ReadOnly dtpStart As New DateTimePicker With {.Name = "dtpStart", .Format = DateTimePickerFormat.Short, .Dock = DockStyle.Top}
        Private ReadOnly dtpEnd As New DateTimePicker With {.Name = "dtpEnd", .Format = DateTimePickerFormat.Short, .Dock = DockStyle.Top}

        Public Sub New()
            Controls.AddRange(New Control() {dtpEnd, dtpStart, lblTitle})
        End Sub

        Public Property TitleText As String
            Get
                Return lblTitle.Text
            End Get
            Set(ByVal value As String)
                lblTitle.Text = value
                lblTitle.Visible = value <> ""
            End Set
        End Property

        Public Property TitleBold As Boolean
            Get
                Return lblTitle.Font.Bold
            End Get
            Set(ByVal value As Boolean)
                lblTitle.Font = New Font(lblTitle.Font, If(value, FontStyle.Bold, FontStyle.Regular))
            End Set
        End Property

        Public ReadOnly Property StartDateStr As String
            Get
                Return dtpStart.Value.ToString("dd/MM/yyyy")
            End Get
        End Property

        Public ReadOnly Property EndDateStr As String
            Get
                Return dtpEnd.Value.ToString("dd/MM/yyyy")
            End Get
        End Property

        ''' <summary>Stores the period, both days included, as the purchase period of the views.</summary>
        Public Sub Store()
            SqlUtils.ExecNonQuery("DELETE FROM PeriodeAchats; INSERT INTO PeriodeAchats (debut, finExclue) VALUES (@debut, @fin)",
                                  "debut", dtpStart.Value.Date, "fin", dtpEnd.Value.Date.AddDays(1))
        End Sub
    End Class

    Public Class frmEnterDates
        Inherits Form

        Private ReadOnly dtpStart As New DateTimePicker With {.Name = "dtpStart", .Location = New Point(40, 12), .Width = 150}
        Private ReadOnly dtpEnd As New DateTimePicker With {.Name = "dtpEnd", .Location = New Point(40, 40), .Width = 150}

        Public Sub New()
            Text = "Dates"
            FormBorderStyle = FormBorderStyle.FixedDialog
            StartPosition = FormStartPosition.CenterParent
            ShowInTaskbar = False
            ClientSize = New Size(210, 110)
            Dim ok As New Button With {.Text = "OK", .DialogResult = DialogResult.OK, .Location = New Point(30, 75)}
            Dim cancel As New Button With {.Text = "Annuler", .DialogResult = DialogResult.Cancel, .Location = New Point(110, 75)}
            Controls.AddRange(New Control() {New Label With {.Text = "Du", .Location = New Point(8, 15), .Width = 30}, dtpStart,
                                             New Label With {.Text = "Au", .Location = New Point(8, 43), .Width = 30}, dtpEnd, ok, cancel})
            AcceptButton = ok
            CancelButton = cancel
        End Sub

        ''' <summary>The pickers choose a day and a month.</summary>
        Public Sub SetDaySelector()
            For Each dtp In {dtpStart, dtpEnd}
                dtp.Format = DateTimePickerFormat.Custom
                dtp.CustomFormat = "dd MMMM"
            Next
        End Sub

        Public Property StartDate As Date
            Get
                Return dtpStart.Value
            End Get
            Set(ByVal value As Date)
                dtpStart.Value = value
            End Set
        End Property

        Public Property EndDate As Date
            Get
                Return dtpEnd.Value
            End Get
            Set(ByVal value As Date)
                dtpEnd.Value = value
            End Set
        End Property
    End Class

End Namespace
