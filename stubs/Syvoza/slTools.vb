' Stand-in for the host framework's tools (Syvoza.slTools): list entries and SQL helpers.
Imports System.Data.SqlClient

Namespace Syvoza.slTools

    ''' <summary>An entry of a list bound to a combo box (DisplayMember "Value", ValueMember "ID").</summary>
    Public Class cListItem
        Public ReadOnly Property Value As String
        Public ReadOnly Property ID As Integer

        Public Sub New(ByVal value As String, ByVal id As Integer)
            Me.Value = value
            Me.ID = id
        End Sub

        Public Overrides Function ToString() As String
            Return Value
        End Function
    End Class

    Public Class SqlUtils

        ''' <summary>
        ''' Runs a stored procedure. The arguments are name/value pairs; the last pair is the output
        ''' parameter, whose value is returned.
        ''' </summary>
        Public Shared Function ExecReturnProc(ByVal procName As String, ParamArray args() As Object) As Object
            Return Run(procName, args, Function(cmd)
                                           cmd.CommandType = CommandType.StoredProcedure
                                           Dim result = cmd.Parameters(cmd.Parameters.Count - 1)
                                           result.Direction = ParameterDirection.Output
                                           cmd.ExecuteNonQuery()
                                           Return result.Value
                                       End Function)
        End Function

        ''' <summary>Runs a statement whose values are given as name/value pairs.</summary>
        Public Shared Function ExecNonQuery(ByVal sql As String, ParamArray args() As Object) As Integer
            Return Run(sql, args, Function(cmd) cmd.ExecuteNonQuery())
        End Function

        ''' <summary>Reads the rows of a query whose values are given as name/value pairs.</summary>
        Public Shared Function GetTable(ByVal sql As String, ParamArray args() As Object) As DataTable
            Return Run(sql, args, Function(cmd)
                                      Dim table As New DataTable
                                      table.Load(cmd.ExecuteReader())
                                      Return table
                                  End Function)
        End Function

        ''' <summary>Opens the host's database and hands work a command with the name/value pairs as parameters.</summary>
        Private Shared Function Run(Of T)(ByVal sql As String, ByVal args() As Object, ByVal work As Func(Of SqlCommand, T)) As T
            Using cn As New SqlConnection(Syvoza.slConnect.defs.gDBConfigMgr.cxString), cmd As New SqlCommand(sql, cn)
                AddParameters(cmd, args)
                cn.Open()
                Return work(cmd)
            End Using
        End Function

        Private Shared Sub AddParameters(ByVal cmd As SqlCommand, ByVal args() As Object)
            For i = 0 To args.Length - 2 Step 2
                Dim v = args(i + 1)
                If TypeOf v Is [Enum] Then v = Convert.ToInt32(v)
                cmd.Parameters.AddWithValue("@" & CStr(args(i)), If(v, DBNull.Value))
            Next
        End Sub
    End Class

End Namespace
