' Stand-in for the host framework's connection settings (Syvoza.slConnect) and data library (Syvoza.slDataLibrary).
Namespace Syvoza.slConnect

    Public Class cDBConfigMgr
        ''' <summary>The SQL Server connection string: setting EXTGARCON_SQL, by default the SQL Server stand-in on this machine.</summary>
        Public ReadOnly Property cxString As String
            Get
                Return If(Environment.GetEnvironmentVariable("EXTGARCON_SQL"), "Data Source=127.0.0.1,14330;Initial Catalog=garcon;User ID=garcon;Password=garcon")
            End Get
        End Property
    End Class

    Public Module defs
        Public gDBConfigMgr As New cDBConfigMgr
    End Module

End Namespace
