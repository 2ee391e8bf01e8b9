''' <summary>
''' A dialog that edits the garment measurement record tied to a loyalty card. ShowDialog fills the
''' choice lists, then loads the record for the given card or queues a new one for insertion. It
''' binds that record to the form and shows the dialog. Clicking OK saves every pending change
''' through the same data context.
''' </summary>
Public Class frmFidelGarcon
    Inherits Syvoza.slBase.frmBaseDlg

    ''' <summary>
    ''' The context lasts as long as the form, so the record loaded in ShowDialog is tracked and
    ''' saved by this same instance.
    ''' </summary>
    Private ReadOnly _db As New dcGarconDataContext(Syvoza.slConnect.defs.gDBConfigMgr.cxString)

    Private _extFidel As GARCON_Fidel

    ''' <summary>
    ''' Affiche la fenêtre de fidélité
    ''' </summary>
    ''' <param name="idFidel">Identifiant de la carte de fidélité.</param>
    Public Overloads Function ShowDialog(ByVal idFidel As Integer) As System.Windows.Forms.DialogResult

        SetIcon(My.Resources.Fidel_16)

        ' Each list shows its "Value" property and stores its "ID" property.
        cbEpaule.DisplayMember = "Value"
        cbEpaule.ValueMember = "ID"
        cbEpaule.DataSource = defs.EpauleList

        cbBassin.DisplayMember = "Value"
        cbBassin.ValueMember = "ID"
        cbBassin.DataSource = defs.BassinList

        cbCuisse.DisplayMember = "Value"
        cbCuisse.ValueMember = "ID"
        cbCuisse.DataSource = defs.CuisseList

        cbCoupeVeste1.DisplayMember = "Value"
        cbCoupeVeste1.ValueMember = "ID"
        cbCoupeVeste1.DataSource = defs.CoupeVeste1Liste

        cbCoupeVeste2.DisplayMember = "Value"
        cbCoupeVeste2.ValueMember = "ID"
        cbCoupeVeste2.DataSource = defs.CoupeVeste2Liste


        cbCoupePantalon.DisplayMember = "Value"
        cbCoupePantalon.ValueMember = "ID"
        cbCoupePantalon.DataSource = defs.CoupePantalonListe

        cbCoupePantalon2.DisplayMember = "Value"
        cbCoupePantalon2.ValueMember = "ID"
        cbCoupePantalon2.DataSource = defs.CoupePantalon2Liste


        cbTailleChemiseOpt.DisplayMember = "Value"
        cbTailleChemiseOpt.ValueMember = "ID"
        cbTailleChemiseOpt.DataSource = defs.TailleChemiseList

        _extFidel = _db.GARCON_Fidels.FirstOrDefault(Function(g) g.idCarteFidel = idFidel)

        ' When the card has no record yet, a new one is created with the card's id. It reaches the
        ' database only when SubmitChanges runs.
        If (_extFidel Is Nothing) Then
            _extFidel = New GARCON_Fidel
            _extFidel.idCarteFidel = idFidel
            _db.GARCON_Fidels.InsertOnSubmit(_extFidel)
        End If

        ' Controls bound through this source write edits straight into the tracked entity.
        DcGarconDataContextBindingSource.DataSource = _extFidel

        Return MyBase.ShowDialog()
    End Function

    Private Sub btOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOK.Click
        ' Only OK saves; closing any other way leaves the edits and any queued insert unsaved.
        _db.SubmitChanges()
    End Sub
End Class
