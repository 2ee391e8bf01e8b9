' Plugs extended loyalty features into the host application. InitModule installs ShowFidelGarcon
' as the shared loyalty-detail callback, and AddMenuItems adds a tools-tab entry that names
' UpdateExtModule only by its string. UpdateExtModule applies the embedded SQL script to the
' configured database.
Imports Syvoza.slTools
Imports Syvoza.slBase
Imports Syvoza.slBase.clsLanguage
Imports Syvoza.slBase.extDefs
Imports Syvoza.slBase.Utils
Imports C1.Win.C1FlexGrid
Imports C1.Win.C1Input
Imports Syvoza.slCommun.SlCommun
Imports Syvoza.slBaseGrid
Imports Syvoza.slConnect.clsDB
Imports System.Data.SqlClient
Imports Syvoza.slFidele

Public Class frmCaisse2

  Public Shared Sub InitModule()
    Syvoza.slFidele.defs.FidelDetailCallback = New EventHandler(AddressOf ShowFidelGarcon)
  End Sub

  Public Shared Sub AddMenuItems(ByRef buttons As ArrayList)
    buttons.Add(New cMenuDest("rbTabTools", "Fidélité étendue", "Mise à jour", "UpdateExtModule", My.Resources.update_32, "Mise à jour du module extGarcon"))
  End Sub


  Public Shared Sub ShowFidelGarcon(ByVal sender As Object, ByVal e As EventArgs)
    Using f As New frmFidelGarcon
      ' Climbs from the clicked button through its C1Sizer to the owning frmClient. DirectCast
      ' throws InvalidCastException for any other container chain.
      Dim client As frmClient = DirectCast(DirectCast(DirectCast(sender, System.Windows.Forms.Button).Parent, C1.Win.C1Sizer.C1Sizer).Parent, Syvoza.slFidele.frmClient)
      f.ShowDialog(client.idClient)
    End Using
  End Sub

  ''' <summary>
  ''' Brings the module's database objects up to date: runs the module's script batch by batch (GO
  ''' lines separate them), then tells the user.
  ''' </summary>
  Public Shared Sub UpdateExtModule()
    Using cn As New SqlConnection(Syvoza.slConnect.defs.gDBConfigMgr.cxString)
      cn.Open()
      ' Multiline lets ^ and $ match at each line, so a split happens only at a line holding
      ' nothing but GO, and the match is case-sensitive. GO is a client-side batch separator that
      ' SQL Server rejects inside a command.
      For Each batch In System.Text.RegularExpressions.Regex.Split(My.Resources.GarconUpdate, "^\s*GO\s*$", System.Text.RegularExpressions.RegexOptions.Multiline)
        ' Skips empty pieces, such as the one after a trailing GO.
        If batch.Trim() <> "" Then
          Using cmd As New SqlCommand(batch, cn)
            ' Batches run in order with no transaction. If one fails, the exception stops the rest
            ' and skips the message, while earlier batches stay applied.
            cmd.ExecuteNonQuery()
          End Using
        End If
      Next
    End Using
    SyvozaMessage.Show(My.Resources.TxtModuleAJour, "Mise à jour", SyvozaMessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information)
  End Sub

End Class
