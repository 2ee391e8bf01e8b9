' Hooks in the loyalty callback and offers an extended loyalty-card search. AddMenuItems places
' the search and update entries on the loyalty tab. FidelRech shows the search dialog modally, and
' UpdateExtModule reuses the frmCaisse2 script runner. InitModule sets the same shared callback as
' frmCaisse2.InitModule, so whichever runs last holds it.
Imports Syvoza.slTools
Imports Syvoza.slTools.cTools
Imports Syvoza.slBase
Imports Syvoza.slBase.clsLanguage
Imports Syvoza.slBase.extDefs
Imports Syvoza.slBase.Utils
Imports Syvoza.slConnect.clsDB
Imports System.Data.SqlClient
Imports Syvoza.slFidele

Public Class frmDetail

  Public Shared Sub InitModule()
    Syvoza.slFidele.defs.FidelDetailCallback = New EventHandler(AddressOf ShowFidelGarcon)
  End Sub

  Public Shared Sub AddMenuItems(ByRef buttons As ArrayList)
    buttons.Add(New cMenuDest("rbTabFidel", "rbGrpFidelRecherche", "cmd_FidelRechExt", "FidelRech", My.Resources.FidelRechEtend_32, "Recherche de carte de fidélité."))
    buttons.Add(New cMenuDest("rbTabFidel", "Fidélité étendue", "Mise à jour", "UpdateExtModule", My.Resources.update_32, "Mise à jour du module extGarcon"))
  End Sub


  Public Shared Sub ShowFidelGarcon(ByVal sender As Object, ByVal e As EventArgs)
    Using f As New frmFidelGarcon
      ' This is the same cast chain as in frmCaisse2.ShowFidelGarcon, so it works only for a
      ' button inside a C1Sizer on a frmClient.
      Dim client As frmClient = DirectCast(DirectCast(DirectCast(sender, System.Windows.Forms.Button).Parent, C1.Win.C1Sizer.C1Sizer).Parent, Syvoza.slFidele.frmClient)
      f.ShowDialog(client.idClient)
    End Using
  End Sub
  Public Shared Sub FidelRech()

    Using f As New frmFidelRechercheGarcon
      f.ShowDialog()
    End Using
  End Sub

  Public Shared Sub UpdateExtModule()
    frmCaisse2.UpdateExtModule()
  End Sub


End Class
