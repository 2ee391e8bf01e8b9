''' <summary>
''' LINQ to SQL data context of the module's own table, as the .dbml designer writes it.
''' </summary>
Partial Public Class dcGarconDataContext
	Inherits System.Data.Linq.DataContext
	
	Private Shared mappingSource As System.Data.Linq.Mapping.MappingSource = New Global.System.Data.Linq.Mapping.AttributeMappingSource()
	
	Public Sub New(ByVal connection As String)
		MyBase.New(connection, mappingSource)
	End Sub
	
	Public ReadOnly Property GARCON_Fidels() As System.Data.Linq.Table(Of GARCON_Fidel)
		Get
			Return Me.GetTable(Of GARCON_Fidel)
		End Get
	End Property
End Class
