' Stand-in for ComponentOne's C1.Win.C1Input: a text box with a typed Value and a label that shows one.
Imports System.ComponentModel
Imports System.Globalization

Namespace C1.Win.C1Input

    Public Enum PostValidationInheritFlags
        None = 0
    End Enum

    Public Class PostValidation
        ''' <summary>
        ''' Inherit is only kept. No post-validation of ranges or value lists runs, as it does in
        ''' C1Input.
        ''' </summary>
        Public Property Inherit As PostValidationInheritFlags
    End Class

    ''' <summary>The message shown when the text does not convert to the field's DataType.</summary>
    Public Class ErrorInfo
        Public Property ErrorMessage As String
        Public Property ErrorMessageCaption As String

        Friend Sub Show(ByVal owner As Control)
            Using f As New Form With {.Text = ErrorMessageCaption, .FormBorderStyle = FormBorderStyle.FixedDialog, .ClientSize = New Size(300, 90),
                                      .StartPosition = FormStartPosition.CenterParent, .MinimizeBox = False, .MaximizeBox = False, .ShowInTaskbar = False}
                Dim ok As New Button With {.Text = "OK", .DialogResult = DialogResult.OK, .Location = New Point(112, 58)}
                f.Controls.Add(New Label With {.Text = ErrorMessage, .Location = New Point(10, 10), .Size = New Size(280, 40)})
                f.Controls.Add(ok)
                f.AcceptButton = ok
                f.ShowDialog(owner.FindForm())
            End Using
        End Sub
    End Class

    Public Class C1TextBox
        Inherits TextBox
        Implements ISupportInitialize

        Private _value As Object

        Public Property DataType As Type = GetType(String)
        Public Property EmptyAsNull As Boolean
        Public ReadOnly Property ErrorInfo As New ErrorInfo
        Public ReadOnly Property PostValidation As New PostValidation

        ''' <summary>Raised when Value changes; data binding listens to it.</summary>
        Public Event ValueChanged As EventHandler

        ''' <summary>The typed value (DataType, or Nothing when empty).</summary>
        <Bindable(True)>
        Public Property Value As Object
            Get
                Return _value
            End Get
            Set(ByVal v As Object)
                If IsDBNull(v) Then v = Nothing
                _value = v
                Text = Convert.ToString(v, CultureInfo.CurrentCulture)
                RaiseEvent ValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        ''' <summary>Leaving the field converts its text; a text that does not convert is refused with ErrorInfo's message.</summary>
        Protected Overrides Sub OnValidating(ByVal e As CancelEventArgs)
            Dim parsed As Object = Nothing
            Dim target As Type = If(Nullable.GetUnderlyingType(DataType), DataType)
            If Text.Trim().Length > 0 Then
                Try
                    parsed = Convert.ChangeType(Text.Trim(), target, CultureInfo.CurrentCulture)
                Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is OverflowException
                    ErrorInfo.Show(Me)
                    e.Cancel = True
                    Return
                End Try
            ElseIf Not EmptyAsNull AndAlso target Is DataType AndAlso target IsNot GetType(String) Then
                ErrorInfo.Show(Me)
                e.Cancel = True
                Return
            End If
            If Not Equals(parsed, _value) Then Value = parsed
            ' Mono's binding writes an empty value as DBNull, which a Nullable property refuses.
            For Each b As Binding In DataBindings
                b.DataSourceNullValue = Nothing
            Next
            MyBase.OnValidating(e)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class C1Label
        Inherits Label
        Implements ISupportInitialize

        Private _value As Object = DBNull.Value

        Public Property DataType As Type = GetType(String)

        Public Property Value As Object
            Get
                Return _value
            End Get
            Set(ByVal v As Object)
                _value = If(v Is Nothing OrElse IsDBNull(v), DBNull.Value, Convert.ChangeType(v, DataType))
                Text = Convert.ToString(_value, CultureInfo.CurrentCulture)
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
