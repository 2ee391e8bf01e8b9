' Searches person records holding contact details, purchase totals and body measurements, and
' lists the matches in a grid from which the user can open a record or queue label prints. The
' constructor gathers the filter controls into lstFilterControls, and Load binds the drop-down
' lists. On a search, FillGrid picks a data view and fills the dataset. The dataset's BeforeFill
' hook calls AddFiltersToDataSet, which turns each active criterion into a filter condition on
' that view; FillGrid then copies the rows into grid columns indexed by colDef. PrepareHeaders
' writes the same criteria as print header text, and any change to a criterion turns the action
' buttons off.
Imports Syvoza
Imports Syvoza.slCommun.CGridPrinter
Imports Syvoza.slCommun
Imports System.Collections.Generic
Imports Syvoza.slBaseGrid
Imports Syvoza.Detail
Imports Syvoza.slBase
Imports System.Windows.Forms
Imports Syvoza.slTools

Public Class frmFidelRechercheGarcon
    Inherits frmBaseRech

    ''' <summary>
    ''' Filter controls that share one code path. Their order sets both the order of the filter
    ''' conditions and the order of the print header rows. Each one's CheckedChanged disables the
    ''' action buttons.
    ''' </summary>
    Protected ReadOnly lstFilterControls As New List(Of ucFidelFilter)

    ''' <summary>
    ''' Birthday bounds coded as month*100+day, so 14 March becomes 314. They are set only once the
    ''' birthday dialog has been confirmed.
    ''' </summary>
    Private anniversaireDu, anniversaireAu As Integer
    ''' <summary>
    ''' Start at today so the first opening of the birthday dialog shows the current day for both
    ''' bounds.
    ''' </summary>
    Private dateAnniversaireDu As Date = Now, dateAnniversaireAu As Date = Now
    ''' <summary>
    ''' Column descriptions for the grid, in the same order as colDef. A new column must be added
    ''' here and in colDef at the same position, or rows will be written into the wrong columns.
    ''' </summary>
    Dim myColList() As cGridColDesc =
    {New cGridColDesc(My.Resources.ButtonNum, cGridColDesc.gridColType.GridInteger),
     New cGridColDesc(My.Resources.ButtonMag, cGridColDesc.gridColType.GridString),
     New cGridColDesc(My.Resources.ButtonIntit, cGridColDesc.gridColType.GridString),
     New cGridColDesc(My.Resources.ButtonNom, cGridColDesc.gridColType.GridString),
     New cGridColDesc(My.Resources.ButtonPrenom, cGridColDesc.gridColType.GridString),
     New cGridColDesc(My.Resources.ButtonAdresse, cGridColDesc.gridColType.GridString),
     New cGridColDesc("Adresse 2", cGridColDesc.gridColType.GridString),
     New cGridColDesc(My.Resources.ButtonCP, cGridColDesc.gridColType.GridString),
     New cGridColDesc(My.Resources.ButtonVille, cGridColDesc.gridColType.GridString),
     New cGridColDesc(My.Resources.ButtonMobile, cGridColDesc.gridColType.GridString),
     New cGridColDesc(My.Resources.ButtonEmail, cGridColDesc.gridColType.GridString),
     New cGridColDesc(My.Resources.ButtonPassages, cGridColDesc.gridColType.GridInteger),
     New cGridColDesc(My.Resources.ButtonArticles, cGridColDesc.gridColType.GridInteger),
     New cGridColDesc(My.Resources.ButtonMontant, cGridColDesc.gridColType.GridCurrency, 2),
     New cGridColDesc(My.Resources.ButtonAnniversaire, cGridColDesc.gridColType.GridString),
     New cGridColDesc(My.Resources.ButtonDernierAchat, cGridColDesc.gridColType.GridDate),
     New cGridColDesc(My.Resources.ButtonCreation, cGridColDesc.gridColType.GridDate),
     New cGridColDesc(My.Resources.ButtonModification, cGridColDesc.gridColType.GridDate),
     New cGridColDesc(My.Resources.ButtonNClient, cGridColDesc.gridColType.GridString),
     New cGridColDesc(My.Resources.ButtonObs, cGridColDesc.gridColType.GridString, 1)}


    ''' <summary>
    ''' Grid column indexes, matching myColList one for one. lastCol follows the 20 real columns, so
    ''' its value is 20.
    ''' </summary>
    Enum colDef
        numero
        magasin
        intit
        nom
        prenom
        adresse
        adresse2
        cp
        ville
        mobile
        email
        nbrPassages
        nbrArt
        montant
        dateAnniv
        dateDernierAchat
        dateCrea
        dateModif
        numInterne
        obs
        lastCol
    End Enum

    Public Sub New()

        ' Cet appel est requis par le concepteur.
        InitializeComponent()

        ' Ajoutez une initialisation quelconque après l'appel InitializeComponent().
        Me.szDialog.AutoSizeMode = C1.Win.C1Sizer.AutoSizeEnum.Grid

        ' The column list must be assigned before the base form builds the grid from colList.
        Me.colList = myColList

        lstFilterControls.Add(Me.ucFDateCrea)
        lstFilterControls.Add(Me.ucFDateModif)
        lstFilterControls.Add(Me.ucFDateDerniereVisite)
        lstFilterControls.Add(Me.ucFPassages)
        lstFilterControls.Add(Me.ucFDepartement)
        lstFilterControls.Add(Me.ucFCA)
        lstFilterControls.Add(Me.ucFTaille)
        lstFilterControls.Add(Me.ucFPoids)
        lstFilterControls.Add(Me.ucFTourPoitrine)
        lstFilterControls.Add(Me.ucFTourTaille)

        lstFilterControls.Add(Me.ucFTailleVeste1)
        lstFilterControls.Add(Me.ucFTailleVeste2)
        lstFilterControls.Add(Me.ucFTaillePantalon)
        lstFilterControls.Add(Me.ucFTaillePantalon2)
        lstFilterControls.Add(Me.ucFTailleGilet)
        lstFilterControls.Add(Me.ucFTailleVesteSport)
        lstFilterControls.Add(Me.ucFTaillePantalonSport)


        ' Every control in the list gets the shared handler. ucFCA and ucFPassages are also
        ' handled by PassageOrCA, so a change to either runs both handlers.
        For Each ucF As ucFidelFilter In lstFilterControls
            AddHandler ucF.CheckedChanged, AddressOf CheckedChanged
        Next
        ' Redéfinition du délégué de test pour "Departement"
        ucFDepartement.FidelFilterValueCheckCallback = AddressOf DepartementValueCheck
    End Sub

    ''' <summary>
    ''' Skipped in design mode, where the data sources and the stored-procedure call are not
    ''' available.
    ''' </summary>
    Private Sub frmFidelRecherche_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Not DesignMode Then
            cbIntitule.ValueMember = "ID"
            cbIntitule.DisplayMember = "Value"
            cbIntitule.DataSource = listIntitules

            ' Starts the pending-label counter from a stored procedure, passing the FidelGarcon
            ' print option and a cnt parameter of 0. PreparePrint later adds to this value in
            ' memory without querying again.
            lblPrintCount.Value = SqlUtils.ExecReturnProc("CountFidelPrint", "opt", EtiqPrintOpt.FidelGarcon, "cnt", 0)
            ' Stays disabled until a CA or passages filter is active, which PassageOrCA handles.
            chkFilterPeriode.Enabled = False

            SetIcon(My.Resources.FidelRechEtend_16)

            ' Initialisation des listes déroulantes
            cbEpaule.DisplayMember = "Value"
            cbEpaule.ValueMember = "ID"
            cbEpaule.DataSource = EpauleList

            cbBassin.DisplayMember = "Value"
            cbBassin.ValueMember = "ID"
            cbBassin.DataSource = BassinList

            cbCuisse.DisplayMember = "Value"
            cbCuisse.ValueMember = "ID"
            cbCuisse.DataSource = CuisseList

            cbCoupeVeste1.DisplayMember = "Value"
            cbCoupeVeste1.ValueMember = "ID"
            cbCoupeVeste1.DataSource = CoupeVeste1Liste

            cbCoupeVeste2.DisplayMember = "Value"
            cbCoupeVeste2.ValueMember = "ID"
            cbCoupeVeste2.DataSource = CoupeVeste2Liste

            cbCoupePantalon.DisplayMember = "Value"
            cbCoupePantalon.ValueMember = "ID"
            cbCoupePantalon.DataSource = CoupePantalonListe

            cbCoupePantalon2.DisplayMember = "Value"
            cbCoupePantalon2.ValueMember = "ID"
            cbCoupePantalon2.DataSource = CoupePantalon2Liste

            cbTailleChemiseOpt.DisplayMember = "Value"
            cbTailleChemiseOpt.ValueMember = "ID"
            cbTailleChemiseOpt.DataSource = TailleChemiseList

        End If
    End Sub

    ''' <summary>
    ''' Adds the label print button to the buttons that the base form switches on and off.
    ''' </summary>
    Protected Overrides Sub EnableActionButtons(ByVal enable As Boolean)
        btPrintEtiq.Enabled = enable
        MyBase.EnableActionButtons(enable)
    End Sub

    ''' <summary>
    ''' Shows the day-range dialog starting from the last confirmed range. On OK it stores both
    ''' dates, their month*100+day codes and a dd/MM caption on chkAnniv. It returns False on cancel
    ''' and leaves the previous values in place.
    ''' </summary>
    Private Function EnterDateAnniv() As Boolean
        Using frmDateAnniv As New frmEnterDates
            frmDateAnniv.SetDaySelector()
            frmDateAnniv.StartDate = dateAnniversaireDu
            frmDateAnniv.EndDate = dateAnniversaireAu
            If frmDateAnniv.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                dateAnniversaireDu = frmDateAnniv.StartDate
                dateAnniversaireAu = frmDateAnniv.EndDate

                ' Conversion au format entier de ces dates
                anniversaireDu = dateAnniversaireDu.Month * 100 + dateAnniversaireDu.Day
                anniversaireAu = dateAnniversaireAu.Month * 100 + dateAnniversaireAu.Day

                Me.chkAnniv.Text = String.Format(My.Resources.TxtFormatAnniversaireDu0Au1,
                                                frmDateAnniv.StartDate.ToString("dd/MM"),
                                                frmDateAnniv.EndDate.ToString("dd/MM"))
                Return True
            End If

            Return False
        End Using
    End Function

    ''' <summary>
    ''' Value check for ucFDepartement. For example, "75" and "75001" pass, while "750" fails.
    ''' </summary>
    Private Function DepartementValueCheck(ByVal value As Object) As Boolean
        Dim length = CStr(value).Length

        Return length = 1 OrElse length = 2 OrElse length = 5
    End Function

    ''' <summary>
    ''' The view chosen by the last FillGrid. AddFiltersToDataSet and PostFillGrid both read it, so
    ''' it must be set before the dataset is filled.
    ''' </summary>
    Protected currentDV As C1.Data.C1DataView
    Protected Overrides Function FillGrid() As Integer
        Dim idx As Integer
        Dim curRow As C1.Win.C1FlexGrid.Row
        Dim fidelRow As C1.Data.C1DataRow

        ' The period view is used only when a CA or passages filter is active and the period box
        ' is ticked; any other case uses the total view. Store runs before Fill, so it takes place
        ' ahead of the BeforeFill filter hook and the query.
        If (ucFCA.HasFilter OrElse ucFPassages.HasFilter) AndAlso chkFilterPeriode.Checked Then
            ucDateAchats.Store()
            currentDV = dvFidelRechPeriode
        Else
            currentDV = dvFidelRech
        End If
        BeginDatabaseSearch()

        ' Only the chosen view's table is filled. DSFidelRech.Fill raises BeforeFill, which adds
        ' the filter conditions for this same view.
        Dim tablesToFill() As String = {currentDV.TableViewName}

        DSFidelRech.Clear()
        DSFidelRech.Fill(tablesToFill)

        ' EndDatabaseSearch runs on both the empty path and the normal path before any row is
        ' added.
        If currentDV.Count = 0 Then
            EndDatabaseSearch()
            Return 0
        End If

        EndDatabaseSearch()

        For idx = 0 To currentDV.Count - 1
            ' Reports progress as a fraction below 1. With 50 rows, row 25 reports 25/50 = 0.5.
            StepProgressBar(idx / currentDV.Count)
            fidelRow = currentDV.Item(idx)
            curRow = Me.fgResult.Rows.Add()

            curRow(colDef.numero) = fidelRow("id")
            curRow(colDef.intit) = Utils.GetIntitule(CInt(fidelRow("intitule")))
            curRow(colDef.nom) = fidelRow("nom")
            curRow(colDef.prenom) = fidelRow("prenom")
            curRow(colDef.magasin) = fidelRow("nomMag")
            curRow(colDef.adresse) = fidelRow("adr")
            curRow(colDef.adresse2) = fidelRow("adr2")
            curRow(colDef.cp) = fidelRow("cp")
            curRow(colDef.ville) = fidelRow("ville")
            curRow(colDef.email) = fidelRow("email")
            curRow(colDef.mobile) = fidelRow("mobile")
            curRow(colDef.numInterne) = fidelRow("numInterne")
            curRow(colDef.obs) = fidelRow("observations")

            ' Shows per-period figures only when the period box is ticked. This matches the SQL
            ' field names that AddFiltersToDataSet chose for the passages and CA filters.
            If chkFilterPeriode.Checked Then
                curRow(colDef.nbrPassages) = fidelRow("nbrPassPer")
                curRow(colDef.nbrArt) = fidelRow("nbrArtPer")
                curRow(colDef.montant) = fidelRow("montantPer")
            Else
                curRow(colDef.nbrPassages) = fidelRow("nbrPassTot")
                curRow(colDef.nbrArt) = fidelRow("nbrArtTot")
                curRow(colDef.montant) = fidelRow("montantTot")
            End If

            If chkAnniv.Checked Then
                If fidelRow("moisNaiss") Is DBNull.Value Then
                    curRow(colDef.dateAnniv) = ""
                Else
                    ' moisNaiss holds month*100+day, so 1225 becomes "25/12" (day, then month).
                    ' With a year the text becomes a full date parsed by CDate under the current
                    ' culture; without one the day/month text is stored as is.
                    Dim mois As Integer = CInt(fidelRow("moisNaiss"))
                    Dim str = mois Mod 100 & "/" & mois \ 100
                    If fidelRow("anneeNaiss") IsNot DBNull.Value Then
                        str &= "/" & CStr(fidelRow("anneeNaiss"))
                        curRow(colDef.dateAnniv) = CDate(str)
                    Else
                        curRow(colDef.dateAnniv) = str
                    End If
                End If
            End If

            ' The three date columns are filled only when their filter is active, and PostFillGrid
            ' shows only those columns.
            If ucFDateDerniereVisite.HasFilter Then
                curRow(colDef.dateDernierAchat) = fidelRow("dernierAchat")
            End If

            If ucFDateCrea.HasFilter Then
                curRow(colDef.dateCrea) = fidelRow("dateCreation")
            End If

            If ucFDateModif.HasFilter Then
                curRow(colDef.dateModif) = fidelRow("dateModif")
            End If
        Next

        Return currentDV.Count
    End Function

    ''' <summary>
    ''' Column visibility follows the same conditions FillGrid used to fill them, so empty columns
    ''' stay hidden.
    ''' </summary>
    Protected Overrides Sub PostFillGrid()
        ' Adaptation des colonnes visibles selon les filtres choisis
        Me.fgResult.Cols(colDef.dateAnniv).Visible = Me.chkAnniv.Checked
        Me.fgResult.Cols(colDef.dateDernierAchat).Visible = ucFDateDerniereVisite.HasFilter
        Me.fgResult.Cols(colDef.dateCrea).Visible = ucFDateCrea.HasFilter
        Me.fgResult.Cols(colDef.dateModif).Visible = ucFDateModif.HasFilter

        ' Base visible si au moins 1 enregistrement trouvé
        If currentDV.Count <> 0 Then
            lblNoResult.Visible = True
            lblNoResult.Text = String.Format(My.Resources.TxtFormatCartes, currentDV.Count)
        End If

        MyBase.PostFillGrid()
    End Sub

    ''' <summary>
    ''' Opens the selected record by the id in the numero column and does nothing if PrepareData
    ''' fails. Both OK and Retry rerun the search so the grid reflects any changes.
    ''' </summary>
    Protected Overrides Sub ZoomGrid(ByVal gridRow As C1.Win.C1FlexGrid.Row)
        Using dlg As New slFidele.frmFidelInfo
            If Not dlg.PrepareData(CInt(gridRow(colDef.numero)), New slFidele.ucFidelAucun, Nothing, New ArrayList, New ArrayList) Then
                Return
            End If

            Select Case dlg.ShowDialog()
                Case System.Windows.Forms.DialogResult.OK
                    ProcessStartSearch()
                Case System.Windows.Forms.DialogResult.Retry
                    ProcessStartSearch()
            End Select
        End Using
    End Sub

    ''' <summary>
    ''' Builds the print header table. Row 0 holds the shop selector title, and each active
    ''' criterion takes the next row as nbrCrit grows. Remaining drop-down criteria are joined with
    ''' line breaks into a single last row.
    ''' </summary>
    Protected Overrides Sub PrepareHeaders()
        Dim nbrCrit As Integer = 0

        headerTable = cp.PrepareHeaderTable()

        cp.AddTableText(headerTable, nbrCrit, 0, gMagSelector.Title, PrintStyleEnum.Bold Or PrintStyleEnum.UnderLined, True)

        For Each ucF In lstFilterControls
            If ucF.HasFilter Then
                nbrCrit += 1
                Dim displayText As String = ucF.DisplayText

                ' Controls are matched by Name. CA and passages get the purchase date range
                ' appended only when the period box is ticked, as that is when the period view was
                ' used.
                If ucF.Name = ucFCA.Name OrElse ucF.Name = ucFPassages.Name Then
                    If chkFilterPeriode.Checked Then
                        displayText += String.Format(My.Resources.TxtFormatEntreLe0EtLe1,
                                                     ucDateAchats.StartDateStr,
                                                     ucDateAchats.EndDateStr)
                    End If
                End If

                headerTable.Cells(nbrCrit, 0).Text = displayText
            End If
        Next

        If chkAnniv.Checked Then
            nbrCrit += 1
            headerTable.Cells(nbrCrit, 0).Text = chkAnniv.Text
        End If

        Dim otherText As String = ""

        ' Index 1 means "with", index 2 means "without"; any other index adds no text. This is the
        ' same rule AddFiltersToDataSet applies.
        Select Case cbEmail.SelectedIndex
            Case 1
                otherText += My.Resources.TxtAyantUnEmail & vbNewLine
            Case 2
                otherText += My.Resources.TxtSansEmail & vbNewLine
        End Select

        Select Case cbMobile.SelectedIndex
            Case 1
                otherText += My.Resources.TxtAvecUnNumeroDeMobile & vbNewLine
            Case 2
                otherText += My.Resources.TxtSansNumeroDeMobile & vbNewLine
        End Select

        ' An intitule value of 0 means no filter. This is the same test used when building the
        ' query.
        If CInt(cbIntitule.SelectedValue) <> 0 Then
            otherText += My.Resources.TxtIntitule & cbIntitule.Text & vbNewLine
        End If

        ' Informations issues des sous-filtres "Taille"
        If cbEpaule.SelectedIndex <> 0 Then otherText &= String.Format("Epaule {0}. ", cbEpaule.Text) & vbNewLine
        If cbBassin.SelectedIndex <> 0 Then otherText &= String.Format("Bassin {0}. ", cbBassin.Text) & vbNewLine
        If cbCuisse.SelectedIndex <> 0 Then otherText &= String.Format("Cuisse {0}. ", cbCuisse.Text) & vbNewLine
        If cbCoupeVeste1.SelectedIndex <> 0 Then otherText &= String.Format("Coupe veste 1 {0}. ", cbCoupeVeste1.Text) & vbNewLine
        If cbCoupeVeste2.SelectedIndex <> 0 Then otherText &= String.Format("Coupe veste 2 {0}. ", cbCoupeVeste2.Text) & vbNewLine
        If cbCoupePantalon.SelectedIndex <> 0 Then otherText &= String.Format("Coupe pantalon {0}. ", cbCoupePantalon.Text) & vbNewLine
        If cbCoupePantalon2.SelectedIndex <> 0 Then otherText &= String.Format("Coupe pantalon 2 {0}. ", cbCoupePantalon2.Text) & vbNewLine
        If cbTailleChemiseOpt.SelectedIndex <> 0 Then otherText &= String.Format("Taille chemise opt. {0}. ", cbTailleChemiseOpt.Text) & vbNewLine

        If otherText.Length <> 0 Then
            nbrCrit += 1
            headerTable.Cells(nbrCrit, 0).Text = otherText
        End If
    End Sub

    ''' <summary>
    ''' Queues every result row from firstDataRow to lastDataRow for label printing with the
    ''' FidelGarcon option, using the id in the numero column. It returns at once when the grid has
    ''' no data rows.
    ''' </summary>
    Private Sub PreparePrint()
        Dim idx As Integer

        If dataRows = 0 Then
            Exit Sub
        End If

        For idx = firstDataRow To lastDataRow
            slFidele.utils.AddFidelPrint(CInt(fgResult(idx, colDef.numero)), EtiqPrintOpt.FidelGarcon)
        Next
        SyvozaMessage.Show(String.Format(My.Resources.TxtFormatCartesDeFidelitesOntEteAjouteesALaListeDImpressionDe, dataRows),
                           My.Resources.TitleCartesDeFidelite,
                           SyvozaMessageBoxButtons.OK,
                           MessageBoxIcon.Information)

        ' Adds the queued count to the displayed counter instead of querying the stored procedure
        ' again.
        Me.lblPrintCount.Value = CInt(lblPrintCount.Value) + dataRows
    End Sub

    ''' <summary>
    ''' Shared handler for the filter controls. Any change to a criterion disables the action
    ''' buttons, including label printing, until they are re-enabled elsewhere.
    ''' </summary>
    Protected Sub CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        EnableActionButtons(False)
    End Sub

    ''' <summary>
    ''' Keeps the period option usable only while CA or passages filters something, and unticks it
    ''' otherwise. That unticking triggers chkFilterPeriode_CheckedChanged, which disables
    ''' ucDateAchats.
    ''' </summary>
    Private Sub PassageOrCA(ByVal sender As Object, ByVal e As System.EventArgs) Handles ucFCA.CheckedChanged, ucFPassages.CheckedChanged
        Me.chkFilterPeriode.Enabled = Me.ucFCA.HasFilter OrElse Me.ucFPassages.HasFilter
        If Not Me.chkFilterPeriode.Enabled Then Me.chkFilterPeriode.Checked = False
    End Sub

    Private Sub chkFilterPeriode_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkFilterPeriode.CheckedChanged
        EnableActionButtons(False)
        ucDateAchats.Enabled = chkFilterPeriode.Checked
    End Sub

    ''' <summary>
    ''' If the birthday dialog is cancelled, the box is unticked. That raises this handler again
    ''' with Checked False, so the dialog does not reopen.
    ''' </summary>
    Private Sub chkAnniv_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAnniv.CheckedChanged
        EnableActionButtons(False)

        If chkAnniv.Checked Then
            If Not EnterDateAnniv() Then chkAnniv.Checked = False
        End If
    End Sub

    Private Sub cbEmail_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbEmail.SelectedIndexChanged
        EnableActionButtons(False)
    End Sub

    Private Sub cbMobile_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbMobile.SelectedIndexChanged
        EnableActionButtons(False)
    End Sub

    Private Sub cbIntitule_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbIntitule.SelectedIndexChanged
        EnableActionButtons(False)
    End Sub

    Private Sub cbEpaule_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbEpaule.SelectedIndexChanged
        EnableActionButtons(False)
    End Sub

    Private Sub cbBassin_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbBassin.SelectedIndexChanged
        EnableActionButtons(False)
    End Sub

    Private Sub cbCuisse_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbCuisse.SelectedIndexChanged
        EnableActionButtons(False)
    End Sub

    Private Sub cbCoupeVeste1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbCoupeVeste1.SelectedIndexChanged
        EnableActionButtons(False)
    End Sub

    Private Sub cbCoupeVeste2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbCoupeVeste2.SelectedIndexChanged
        EnableActionButtons(False)
    End Sub

    Private Sub cbCoupePantalon_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbCoupePantalon.SelectedIndexChanged
        EnableActionButtons(False)
    End Sub

    Private Sub cbCoupePantalon2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbCoupePantalon2.SelectedIndexChanged
        EnableActionButtons(False)
    End Sub

    Private Sub cbTailleChemiseOpt_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbTailleChemiseOpt.SelectedIndexChanged
        EnableActionButtons(False)
    End Sub

    Private Sub btPrintEtiq_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btPrintEtiq.Click
        PreparePrint()
    End Sub

    ''' <summary>
    ''' F7 does the same as the print button, but only while that button is enabled. F6 only shows
    ''' the observations column; SaveDialogOptions stores that choice.
    ''' </summary>
    Private Sub frmFidelRecherche_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.F7 And btPrintEtiq.Enabled Then
            PreparePrint()
            e.Handled = True
        ElseIf e.KeyCode = Keys.F6 Then
            ' Montrer champs "Observations"
            fgResult.Cols(colDef.obs).Visible = True
        End If
    End Sub

    Private Sub DSFidelRech_BeforeFill(ByVal sender As Object, ByVal e As C1.Data.FillEventArgs) Handles DSFidelRech.BeforeFill
        AddFiltersToDataSet(e)
    End Sub

    ''' <summary>
    ''' Runs from BeforeFill on every fill, using currentDV as FillGrid set it. It is Overridable so
    ''' a derived form can change or extend the filter set.
    ''' </summary>
    Protected Overridable Sub AddFiltersToDataSet(ByVal e As C1.Data.FillEventArgs)
        ' Filtres sur Passages et C.A.
        If chkFilterPeriode.Checked Then
            ' The field names must be set before GetFilter is called below, so that the passages
            ' and CA conditions target the period or total columns to match the chosen view.
            ucFPassages.SQLFieldName = "nbrPassPer"
            ucFCA.SQLFieldName = "montantPer"
        Else
            ucFPassages.SQLFieldName = "nbrPassTot"
            ucFCA.SQLFieldName = "montantTot"
        End If

        ' Boucle d'ajout des filtres
        For Each ucF In lstFilterControls
            If ucF.HasFilter Then
                e.Filter.Add(New C1.Data.FilterCondition(DSFidelRech, currentDV.TableViewName, ucF.GetFilter))
            End If
        Next

        If chkAnniv.Checked Then
            ' Normal case, both bounds within one year: for example 301 to 415 keeps codes between
            ' 301 and 415. When the range crosses the year end, as with 1220 to 110, the start is
            ' greater than the end and the OR branch applies.
            If anniversaireDu <= anniversaireAu Then
                e.Filter.Add(New C1.Data.FilterCondition(DSFidelRech, currentDV.TableViewName, "moisNaiss >= " & anniversaireDu))
                e.Filter.Add(New C1.Data.FilterCondition(DSFidelRech, currentDV.TableViewName, "moisNaiss <= " & anniversaireAu))
            Else
                ' A range across the new year runs from its start to 31 December, then from 1 January to its end.
                e.Filter.Add(New C1.Data.FilterCondition(DSFidelRech, currentDV.TableViewName, "moisNaiss >= " & anniversaireDu & " or moisNaiss <= " & anniversaireAu))
            End If
        End If

        Select Case cbEmail.SelectedIndex
            Case 1
                ' Empty text and null are both treated as having no email. The mobile filter below
                ' follows the same rule.
                e.Filter.Add(New C1.Data.FilterCondition(DSFidelRech, currentDV.TableViewName, "email <> '' and email is not null"))
            Case 2
                e.Filter.Add(New C1.Data.FilterCondition(DSFidelRech, currentDV.TableViewName, "email = '' or email is null"))
        End Select

        Select Case cbMobile.SelectedIndex
            Case 1
                e.Filter.Add(New C1.Data.FilterCondition(DSFidelRech, currentDV.TableViewName, "mobile <> '' and mobile is not null"))
            Case 2
                e.Filter.Add(New C1.Data.FilterCondition(DSFidelRech, currentDV.TableViewName, "mobile = '' or mobile is null"))
        End Select

        ' The selected ID is converted to an integer before being placed in the condition text; 0
        ' means no intitule filter.
        If CInt(cbIntitule.SelectedValue) <> 0 Then
            e.Filter.Add(New C1.Data.FilterCondition(DSFidelRech, currentDV.TableViewName, "intitule = " & CInt(cbIntitule.SelectedValue)))
        End If

        ' Each measurement filter matches its column to the selected list ID; index 0 leaves that
        ' measurement unfiltered.
        If cbBassin.SelectedIndex <> 0 Then
            e.Filter.Add(New C1.Data.FilterCondition(DSFidelRech, currentDV.TableViewName, "Bassin = " & CInt(cbBassin.SelectedValue)))
        End If
        If cbEpaule.SelectedIndex <> 0 Then
            e.Filter.Add(New C1.Data.FilterCondition(DSFidelRech, currentDV.TableViewName, "Epaule = " & CInt(cbEpaule.SelectedValue)))
        End If
        If cbCuisse.SelectedIndex <> 0 Then
            e.Filter.Add(New C1.Data.FilterCondition(DSFidelRech, currentDV.TableViewName, "Cuisse = " & CInt(cbCuisse.SelectedValue)))
        End If
        If cbCoupeVeste1.SelectedIndex <> 0 Then
            e.Filter.Add(New C1.Data.FilterCondition(DSFidelRech, currentDV.TableViewName, "CoupeVeste1 = " & CInt(cbCoupeVeste1.SelectedValue)))
        End If
        If cbCoupeVeste2.SelectedIndex <> 0 Then
            e.Filter.Add(New C1.Data.FilterCondition(DSFidelRech, currentDV.TableViewName, "CoupeVeste2 = " & CInt(cbCoupeVeste2.SelectedValue)))
        End If
        If cbCoupePantalon.SelectedIndex <> 0 Then
            e.Filter.Add(New C1.Data.FilterCondition(DSFidelRech, currentDV.TableViewName, "CoupePantalon = " & CInt(cbCoupePantalon.SelectedValue)))
        End If
        If cbCoupePantalon2.SelectedIndex <> 0 Then
            e.Filter.Add(New C1.Data.FilterCondition(DSFidelRech, currentDV.TableViewName, "CoupePantalon2 = " & CInt(cbCoupePantalon2.SelectedValue)))
        End If
        If cbTailleChemiseOpt.SelectedIndex <> 0 Then
            e.Filter.Add(New C1.Data.FilterCondition(DSFidelRech, currentDV.TableViewName, "TailleChemiseOpt = " & CInt(cbTailleChemiseOpt.SelectedValue)))
        End If
    End Sub

    ''' <summary>
    ''' Stores whether the observations column is visible, after the base options are saved.
    ''' </summary>
    Protected Overrides Sub SaveDialogOptions()
        MyBase.SaveDialogOptions()
        ' Sauvegarde du choix de l'utilisateur pour "Observations"
        gDialogOptMgr.SetOption(Me, "ShowObs", Me.fgResult.Cols(colDef.obs).Visible.ToString)

    End Sub

    Protected Overrides Sub LoadDialogOptions()
        MyBase.LoadDialogOptions()
        ' Restores the observations column; it stays hidden when no option has been stored.
        Me.fgResult.Cols(colDef.obs).Visible = CBool(gDialogOptMgr.GetOption(Me, "ShowObs", CStr(False)))

    End Sub
End Class
