' Stand-in for the host framework's card search criteria (Syvoza.Detail): a box to tick and bounds to give;
' GetFilter turns them into an SQL condition on SQLFieldName.
Imports System.ComponentModel
Imports System.Globalization
Imports Syvoza.slBase

Namespace Syvoza.Detail

    ''' <summary>Tells whether a value typed into a criterion is acceptable.</summary>
    Public Delegate Function FidelFilterValueCheck(ByVal value As Object) As Boolean

    Public MustInherit Class ucFidelFilter
        Inherits UserControl

        Protected ReadOnly chk As New CheckBox With {.Name = "chkFilter", .Dock = DockStyle.Fill}
        Protected ReadOnly tblBounds As New TableLayoutPanel With {.Dock = DockStyle.Fill, .ColumnCount = 3, .RowCount = 1, .Margin = Padding.Empty}

        Public Property SQLFieldName As String
        Public Property FidelFilterValueCheckCallback As FidelFilterValueCheck
        Public Property ValidationMessage As String

        ''' <summary>Raised when the box is ticked or unticked and when a bound changes.</summary>
        Public Event CheckedChanged As EventHandler

        Protected Sub New()
            tblBounds.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 50))
            tblBounds.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 25))
            tblBounds.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 25))
            tblBounds.Controls.Add(chk, 0, 0)
            Controls.Add(tblBounds)
            AddHandler chk.CheckedChanged, AddressOf OnCriterionChanged
        End Sub

        Protected Sub AddBound(ByVal bound As Control, ByVal col As Integer)
            bound.Dock = DockStyle.Fill
            bound.Margin = New Padding(1)
            tblBounds.Controls.Add(bound, col, 0)
            AddHandler bound.TextChanged, AddressOf OnCriterionChanged
        End Sub

        Private Sub OnCriterionChanged(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent CheckedChanged(Me, EventArgs.Empty)
        End Sub

        ''' <summary>The criterion's name; with a filter on, the criterion in words.</summary>
        Public Property DisplayText As String
            Get
                Return If(HasFilter, chk.Text & " " & BoundsText(), chk.Text)
            End Get
            Set(ByVal value As String)
                chk.Text = value
            End Set
        End Property

        ''' <summary>The box is ticked and a bound is given.</summary>
        Public ReadOnly Property HasFilter As Boolean
            Get
                Return chk.Checked AndAlso HasBounds()
            End Get
        End Property

        Protected MustOverride Function HasBounds() As Boolean
        Protected MustOverride Function BoundsText() As String
        Public MustOverride Function GetFilter() As String
    End Class

    ''' <summary>A criterion with a lower and an upper bound typed as text; either may stay empty.</summary>
    Public MustInherit Class ucFidelFilterInterval
        Inherits ucFidelFilter

        Protected ReadOnly txtMin As New TextBox With {.Name = "txtMin"}
        Protected ReadOnly txtMax As New TextBox With {.Name = "txtMax"}

        Protected Sub New()
            AddBound(txtMin, 1)
            AddBound(txtMax, 2)
            AddHandler txtMin.Validating, AddressOf Bound_Validating
            AddHandler txtMax.Validating, AddressOf Bound_Validating
        End Sub

        ''' <summary>The default check of a typed value, used when no FidelFilterValueCheckCallback is set.</summary>
        Protected MustOverride Function IsValidValue(ByVal value As String) As Boolean
        ''' <summary>A valid typed value as an SQL literal.</summary>
        Protected MustOverride Function SqlValue(ByVal value As String) As String

        ''' <summary>A refused value is removed from its box and ValidationMessage tells why.</summary>
        Private Sub Bound_Validating(ByVal sender As Object, ByVal e As CancelEventArgs)
            Dim box = DirectCast(sender, TextBox)
            Dim value = box.Text.Trim()
            If value = "" Then Return
            If If(FidelFilterValueCheckCallback Is Nothing, IsValidValue(value), FidelFilterValueCheckCallback(value)) Then Return
            box.Text = ""
            SyvozaMessage.Show(If(ValidationMessage, "Valeur incorrecte : " & value), "Erreur de saisie", SyvozaMessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Sub

        Protected Overrides Function HasBounds() As Boolean
            Return txtMin.Text.Trim() <> "" OrElse txtMax.Text.Trim() <> ""
        End Function

        Protected Overrides Function BoundsText() As String
            Dim min = txtMin.Text.Trim(), max = txtMax.Text.Trim()
            If min = "" Then Return "jusqu'à " & max
            If max = "" Then Return "à partir de " & min
            Return "de " & min & " à " & max
        End Function

        Public Overrides Function GetFilter() As String
            Dim conditions As New List(Of String)
            If txtMin.Text.Trim() <> "" Then conditions.Add(SQLFieldName & " >= " & SqlValue(txtMin.Text.Trim()))
            If txtMax.Text.Trim() <> "" Then conditions.Add(SQLFieldName & " <= " & SqlValue(txtMax.Text.Trim()))
            Return String.Join(" AND ", conditions)
        End Function
    End Class

    Public Class UcFidelFilterIntervalInt
        Inherits ucFidelFilterInterval

        ''' <summary>The bounds are départements (or postcodes) matched on the start of SQLFieldName.</summary>
        Public Property IsDepartement As Boolean

        Protected Overrides Function IsValidValue(ByVal value As String) As Boolean
            Return Integer.TryParse(value, NumberStyles.None, CultureInfo.CurrentCulture, Nothing)
        End Function

        Protected Overrides Function SqlValue(ByVal value As String) As String
            If IsDepartement Then Return "'" & value.Replace("'", "''") & "'"
            Return Integer.Parse(value, CultureInfo.CurrentCulture).ToString(CultureInfo.InvariantCulture)
        End Function

        Public Overrides Function GetFilter() As String
            If Not IsDepartement Then Return MyBase.GetFilter()
            Dim min = txtMin.Text.Trim(), max = txtMax.Text.Trim()
            If max = "" Then Return SQLFieldName & " LIKE " & SqlValue(min & "%")
            Dim conditions As New List(Of String)
            If min <> "" Then conditions.Add("LEFT(" & SQLFieldName & ", " & min.Length & ") >= " & SqlValue(min))
            conditions.Add("LEFT(" & SQLFieldName & ", " & max.Length & ") <= " & SqlValue(max))
            Return String.Join(" AND ", conditions)
        End Function
    End Class

    Public Class ucFidelFilterIntervalCurrency
        Inherits ucFidelFilterInterval

        Protected Overrides Function IsValidValue(ByVal value As String) As Boolean
            Return Decimal.TryParse(value, NumberStyles.Number, CultureInfo.CurrentCulture, Nothing)
        End Function

        Protected Overrides Function SqlValue(ByVal value As String) As String
            Return Decimal.Parse(value, NumberStyles.Number, CultureInfo.CurrentCulture).ToString(CultureInfo.InvariantCulture)
        End Function
    End Class

    ''' <summary>A period, both days included.</summary>
    Public Class UcFidelFilterDate
        Inherits ucFidelFilter

        Private ReadOnly dtpStart As New DateTimePicker With {.Name = "dtpStart", .Format = DateTimePickerFormat.Short}
        Private ReadOnly dtpEnd As New DateTimePicker With {.Name = "dtpEnd", .Format = DateTimePickerFormat.Short}

        Public Sub New()
            AddBound(dtpStart, 1)
            AddBound(dtpEnd, 2)
        End Sub

        Protected Overrides Function HasBounds() As Boolean
            Return True
        End Function

        Protected Overrides Function BoundsText() As String
            Return "du " & dtpStart.Value.ToString("dd/MM/yyyy") & " au " & dtpEnd.Value.ToString("dd/MM/yyyy")
        End Function

        Public Overrides Function GetFilter() As String
            Return SQLFieldName & " >= '" & dtpStart.Value.ToString("yyyyMMdd") & "' AND " & SQLFieldName & " < '" & dtpEnd.Value.Date.AddDays(1).ToString("yyyyMMdd") & "'"
        End Function
    End Class

End Namespace
