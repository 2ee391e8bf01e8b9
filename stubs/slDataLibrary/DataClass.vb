' Stand-in for the host's data library: the schema class that C1DataSet names opens the host's database.
Namespace Syvoza.slDataLibrary

    Public Class DataClass
        Public Function CreateConnection() As System.Data.IDbConnection
            Return New System.Data.SqlClient.SqlConnection(Syvoza.slConnect.defs.gDBConfigMgr.cxString)
        End Function
    End Class

End Namespace
