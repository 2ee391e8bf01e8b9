<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFidelRechercheGarcon
    Inherits Syvoza.slBaseGrid.frmBaseRech

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFidelRechercheGarcon))
        Me.lblPrintCount = New C1.Win.C1Input.C1Label()
        Me.lblPrintCountT = New System.Windows.Forms.Label()
        Me.btPrintEtiq = New System.Windows.Forms.Button()
        Me.gbFilterAchats = New System.Windows.Forms.GroupBox()
        Me.ucFCA = New Syvoza.Detail.ucFidelFilterIntervalCurrency()
        Me.ucFPassages = New Syvoza.Detail.UcFidelFilterIntervalInt()
        Me.chkFilterPeriode = New System.Windows.Forms.CheckBox()
        Me.ucDateAchats = New Syvoza.slCommun.ucDateRange()
        Me.gbFilterClient = New System.Windows.Forms.GroupBox()
        Me.tblFilterCli = New System.Windows.Forms.TableLayoutPanel()
        Me.ucFDateDerniereVisite = New Syvoza.Detail.UcFidelFilterDate()
        Me.cbIntitule = New System.Windows.Forms.ComboBox()
        Me.ucFDepartement = New Syvoza.Detail.UcFidelFilterIntervalInt()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ucFDateCrea = New Syvoza.Detail.UcFidelFilterDate()
        Me.cbMobile = New System.Windows.Forms.ComboBox()
        Me.ucFDateModif = New Syvoza.Detail.UcFidelFilterDate()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.chkAnniv = New System.Windows.Forms.CheckBox()
        Me.cbEmail = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.gbFiltrageGarcon = New System.Windows.Forms.GroupBox()
        Me.tblFilterGarcon = New System.Windows.Forms.TableLayoutPanel()
        Me.cbCoupePantalon2 = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.ucFTaillePantalon2 = New Syvoza.Detail.UcFidelFilterIntervalInt()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ucFTaillePantalonSport = New Syvoza.Detail.UcFidelFilterIntervalInt()
        Me.ucFTailleVesteSport = New Syvoza.Detail.UcFidelFilterIntervalInt()
        Me.ucFTailleGilet = New Syvoza.Detail.UcFidelFilterIntervalInt()
        Me.ucFTaillePantalon = New Syvoza.Detail.UcFidelFilterIntervalInt()
        Me.cbCoupeVeste2 = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ucFTailleVeste2 = New Syvoza.Detail.UcFidelFilterIntervalInt()
        Me.cbCoupeVeste1 = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ucFTailleVeste1 = New Syvoza.Detail.UcFidelFilterIntervalInt()
        Me.ucFTaille = New Syvoza.Detail.UcFidelFilterIntervalInt()
        Me.ucFPoids = New Syvoza.Detail.UcFidelFilterIntervalInt()
        Me.ucFTourPoitrine = New Syvoza.Detail.UcFidelFilterIntervalInt()
        Me.ucFTourTaille = New Syvoza.Detail.UcFidelFilterIntervalInt()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cbEpaule = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.cbBassin = New System.Windows.Forms.ComboBox()
        Me.cbCuisse = New System.Windows.Forms.ComboBox()
        Me.cbCoupePantalon = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.cbTailleChemiseOpt = New System.Windows.Forms.ComboBox()
        Me.DSFidelRech = New C1.Data.C1DataSet()
        Me.dvFidelRech = New C1.Data.C1DataView()
        Me.dvFidelRechPeriode = New C1.Data.C1DataView()
        Me.gbResult.SuspendLayout()
        CType(Me.fgResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.szDialog, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.szDialog.SuspendLayout()
        CType(Me.C1StatusBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPrintCount, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbFilterAchats.SuspendLayout()
        Me.gbFilterClient.SuspendLayout()
        Me.tblFilterCli.SuspendLayout()
        Me.gbFiltrageGarcon.SuspendLayout()
        Me.tblFilterGarcon.SuspendLayout()
        CType(Me.DSFidelRech, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dvFidelRech, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dvFidelRechPeriode, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'elemSel
        '
        Me.elemSel.Size = New System.Drawing.Size(687, 20)
        '
        'lblNoResult
        '
        Me.lblNoResult.Location = New System.Drawing.Point(762, 232)
        '
        'btSearch
        '
        Me.btSearch.Location = New System.Drawing.Point(765, 196)
        Me.btSearch.Size = New System.Drawing.Size(121, 33)
        '
        'gbResult
        '
        Me.gbResult.Location = New System.Drawing.Point(8, 293)
        Me.gbResult.Size = New System.Drawing.Size(900, 269)
        '
        'fgResult
        '
        Me.fgResult.Rows.Count = 3
        Me.fgResult.Rows.DefaultSize = 17
        Me.fgResult.Size = New System.Drawing.Size(896, 252)
        Me.fgResult.Tree.Column = 0
        Me.fgResult.Tree.Style = CType(0, C1.Win.C1FlexGrid.TreeStyleFlags)
        '
        'szDialog
        '
        Me.szDialog.AutoSizeMode = C1.Win.C1Sizer.AutoSizeEnum.None
        Me.szDialog.Controls.Add(Me.gbFiltrageGarcon)
        Me.szDialog.Controls.Add(Me.lblPrintCount)
        Me.szDialog.Controls.Add(Me.lblPrintCountT)
        Me.szDialog.Controls.Add(Me.btPrintEtiq)
        Me.szDialog.Controls.Add(Me.gbFilterAchats)
        Me.szDialog.Controls.Add(Me.gbFilterClient)
        Me.szDialog.GridDefinition = resources.GetString("szDialog.GridDefinition")
        Me.szDialog.Size = New System.Drawing.Size(913, 596)
        Me.szDialog.Controls.SetChildIndex(Me.btClose, 0)
        Me.szDialog.Controls.SetChildIndex(Me.btPrint, 0)
        Me.szDialog.Controls.SetChildIndex(Me.gbResult, 0)
        Me.szDialog.Controls.SetChildIndex(Me.btSearch, 0)
        Me.szDialog.Controls.SetChildIndex(Me.lblNoResult, 0)
        Me.szDialog.Controls.SetChildIndex(Me.elemSel, 0)
        Me.szDialog.Controls.SetChildIndex(Me.gbFilterClient, 0)
        Me.szDialog.Controls.SetChildIndex(Me.gbFilterAchats, 0)
        Me.szDialog.Controls.SetChildIndex(Me.btPrintEtiq, 0)
        Me.szDialog.Controls.SetChildIndex(Me.lblPrintCountT, 0)
        Me.szDialog.Controls.SetChildIndex(Me.lblPrintCount, 0)
        Me.szDialog.Controls.SetChildIndex(Me.gbFiltrageGarcon, 0)
        '
        'btClose
        '
        Me.btClose.Location = New System.Drawing.Point(834, 566)
        Me.btClose.Size = New System.Drawing.Size(74, 24)
        '
        'btPrint
        '
        Me.btPrint.Location = New System.Drawing.Point(746, 566)
        Me.btPrint.Size = New System.Drawing.Size(83, 24)
        '
        'C1StatusBar1
        '
        Me.C1StatusBar1.Location = New System.Drawing.Point(0, 596)
        Me.C1StatusBar1.Size = New System.Drawing.Size(913, 23)
        '
        'lblPrintCount
        '
        Me.lblPrintCount.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblPrintCount.DataType = GetType(Integer)
        Me.lblPrintCount.ForeColor = System.Drawing.Color.Black
        Me.lblPrintCount.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPrintCount.Location = New System.Drawing.Point(718, 10)
        Me.lblPrintCount.Name = "lblPrintCount"
        Me.lblPrintCount.Size = New System.Drawing.Size(31, 12)
        Me.lblPrintCount.TabIndex = 9
        Me.lblPrintCount.Tag = Nothing
        Me.lblPrintCount.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblPrintCountT
        '
        Me.lblPrintCountT.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPrintCountT.Location = New System.Drawing.Point(750, 10)
        Me.lblPrintCountT.Name = "lblPrintCountT"
        Me.lblPrintCountT.Size = New System.Drawing.Size(156, 12)
        Me.lblPrintCountT.TabIndex = 10
        Me.lblPrintCountT.Text = "cartes en attente d'impression"
        '
        'btPrintEtiq
        '
        Me.btPrintEtiq.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btPrintEtiq.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btPrintEtiq.Location = New System.Drawing.Point(637, 566)
        Me.btPrintEtiq.Name = "btPrintEtiq"
        Me.btPrintEtiq.Size = New System.Drawing.Size(103, 24)
        Me.btPrintEtiq.TabIndex = 13
        Me.btPrintEtiq.Text = "Imprimer cartes (F7)"
        '
        'gbFilterAchats
        '
        Me.gbFilterAchats.Controls.Add(Me.ucFCA)
        Me.gbFilterAchats.Controls.Add(Me.ucFPassages)
        Me.gbFilterAchats.Controls.Add(Me.chkFilterPeriode)
        Me.gbFilterAchats.Controls.Add(Me.ucDateAchats)
        Me.gbFilterAchats.Location = New System.Drawing.Point(746, 34)
        Me.gbFilterAchats.Name = "gbFilterAchats"
        Me.gbFilterAchats.Size = New System.Drawing.Size(160, 146)
        Me.gbFilterAchats.TabIndex = 12
        Me.gbFilterAchats.TabStop = False
        Me.gbFilterAchats.Text = "Filtrage Achats"
        '
        'ucFCA
        '
        Me.ucFCA.DisplayText = "C.A."
        Me.ucFCA.FidelFilterValueCheckCallback = Nothing
        Me.ucFCA.Location = New System.Drawing.Point(7, 20)
        Me.ucFCA.Name = "ucFCA"
        Me.ucFCA.Size = New System.Drawing.Size(167, 20)
        Me.ucFCA.SQLFieldName = Nothing
        Me.ucFCA.TabIndex = 5
        Me.ucFCA.ValidationMessage = Nothing
        '
        'ucFPassages
        '
        Me.ucFPassages.DisplayText = "Passages"
        Me.ucFPassages.FidelFilterValueCheckCallback = Nothing
        Me.ucFPassages.IsDepartement = False
        Me.ucFPassages.Location = New System.Drawing.Point(7, 46)
        Me.ucFPassages.Name = "ucFPassages"
        Me.ucFPassages.Size = New System.Drawing.Size(155, 18)
        Me.ucFPassages.SQLFieldName = Nothing
        Me.ucFPassages.TabIndex = 4
        Me.ucFPassages.ValidationMessage = Nothing
        '
        'chkFilterPeriode
        '
        Me.chkFilterPeriode.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkFilterPeriode.Location = New System.Drawing.Point(7, 73)
        Me.chkFilterPeriode.Name = "chkFilterPeriode"
        Me.chkFilterPeriode.Size = New System.Drawing.Size(92, 16)
        Me.chkFilterPeriode.TabIndex = 0
        Me.chkFilterPeriode.Text = "Filtrer période"
        '
        'ucDateAchats
        '
        Me.ucDateAchats.Enabled = False
        Me.ucDateAchats.Location = New System.Drawing.Point(30, 92)
        Me.ucDateAchats.Name = "ucDateAchats"
        Me.ucDateAchats.Size = New System.Drawing.Size(120, 48)
        Me.ucDateAchats.TabIndex = 3
        Me.ucDateAchats.TitleBold = False
        Me.ucDateAchats.TitleText = ""
        '
        'gbFilterClient
        '
        Me.gbFilterClient.Controls.Add(Me.tblFilterCli)
        Me.gbFilterClient.Location = New System.Drawing.Point(8, 34)
        Me.gbFilterClient.Name = "gbFilterClient"
        Me.gbFilterClient.Size = New System.Drawing.Size(360, 173)
        Me.gbFilterClient.TabIndex = 11
        Me.gbFilterClient.TabStop = False
        Me.gbFilterClient.Text = "Filtrage Client"
        '
        'tblFilterCli
        '
        Me.tblFilterCli.ColumnCount = 6
        Me.tblFilterCli.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.tblFilterCli.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.tblFilterCli.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.tblFilterCli.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.tblFilterCli.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.tblFilterCli.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.tblFilterCli.Controls.Add(Me.ucFDateDerniereVisite, 0, 4)
        Me.tblFilterCli.Controls.Add(Me.cbIntitule, 5, 5)
        Me.tblFilterCli.Controls.Add(Me.ucFDepartement, 0, 3)
        Me.tblFilterCli.Controls.Add(Me.Label3, 4, 5)
        Me.tblFilterCli.Controls.Add(Me.ucFDateCrea, 0, 0)
        Me.tblFilterCli.Controls.Add(Me.cbMobile, 3, 5)
        Me.tblFilterCli.Controls.Add(Me.ucFDateModif, 0, 1)
        Me.tblFilterCli.Controls.Add(Me.Label2, 2, 5)
        Me.tblFilterCli.Controls.Add(Me.chkAnniv, 0, 2)
        Me.tblFilterCli.Controls.Add(Me.cbEmail, 1, 5)
        Me.tblFilterCli.Controls.Add(Me.Label1, 0, 5)
        Me.tblFilterCli.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblFilterCli.Location = New System.Drawing.Point(3, 16)
        Me.tblFilterCli.Name = "tblFilterCli"
        Me.tblFilterCli.RowCount = 6
        Me.tblFilterCli.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.tblFilterCli.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.tblFilterCli.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.tblFilterCli.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.tblFilterCli.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.tblFilterCli.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tblFilterCli.Size = New System.Drawing.Size(354, 154)
        Me.tblFilterCli.TabIndex = 11
        '
        'ucFDateDerniereVisite
        '
        Me.tblFilterCli.SetColumnSpan(Me.ucFDateDerniereVisite, 6)
        Me.ucFDateDerniereVisite.DisplayText = "Dernière visite"
        Me.ucFDateDerniereVisite.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ucFDateDerniereVisite.FidelFilterValueCheckCallback = Nothing
        Me.ucFDateDerniereVisite.Location = New System.Drawing.Point(3, 107)
        Me.ucFDateDerniereVisite.Name = "ucFDateDerniereVisite"
        Me.ucFDateDerniereVisite.Size = New System.Drawing.Size(348, 20)
        Me.ucFDateDerniereVisite.SQLFieldName = "dernierAchat"
        Me.ucFDateDerniereVisite.TabIndex = 13
        Me.ucFDateDerniereVisite.ValidationMessage = Nothing
        '
        'cbIntitule
        '
        Me.cbIntitule.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbIntitule.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbIntitule.Location = New System.Drawing.Point(289, 133)
        Me.cbIntitule.Name = "cbIntitule"
        Me.cbIntitule.Size = New System.Drawing.Size(62, 21)
        Me.cbIntitule.TabIndex = 10
        '
        'ucFDepartement
        '
        Me.tblFilterCli.SetColumnSpan(Me.ucFDepartement, 6)
        Me.ucFDepartement.DisplayText = "Département"
        Me.ucFDepartement.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ucFDepartement.FidelFilterValueCheckCallback = Nothing
        Me.ucFDepartement.IsDepartement = True
        Me.ucFDepartement.Location = New System.Drawing.Point(3, 81)
        Me.ucFDepartement.Name = "ucFDepartement"
        Me.ucFDepartement.Size = New System.Drawing.Size(348, 20)
        Me.ucFDepartement.SQLFieldName = "cp"
        Me.ucFDepartement.TabIndex = 14
        Me.ucFDepartement.ValidationMessage = "Erreur de saisie. Le département doit contenir 1, 2 ou 5 chiffres."
        '
        'Label3
        '
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(239, 130)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(44, 27)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Intitulé"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ucFDateCrea
        '
        Me.tblFilterCli.SetColumnSpan(Me.ucFDateCrea, 6)
        Me.ucFDateCrea.DisplayText = "Date de création"
        Me.ucFDateCrea.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ucFDateCrea.FidelFilterValueCheckCallback = Nothing
        Me.ucFDateCrea.Location = New System.Drawing.Point(3, 3)
        Me.ucFDateCrea.Name = "ucFDateCrea"
        Me.ucFDateCrea.Size = New System.Drawing.Size(348, 20)
        Me.ucFDateCrea.SQLFieldName = "dateCreation"
        Me.ucFDateCrea.TabIndex = 11
        Me.ucFDateCrea.ValidationMessage = Nothing
        '
        'cbMobile
        '
        Me.cbMobile.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbMobile.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbMobile.Items.AddRange(New Object() {"Tous", "Avec", "Sans"})
        Me.cbMobile.Location = New System.Drawing.Point(171, 133)
        Me.cbMobile.Name = "cbMobile"
        Me.cbMobile.Size = New System.Drawing.Size(62, 21)
        Me.cbMobile.TabIndex = 8
        '
        'ucFDateModif
        '
        Me.tblFilterCli.SetColumnSpan(Me.ucFDateModif, 6)
        Me.ucFDateModif.DisplayText = "Date de modification"
        Me.ucFDateModif.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ucFDateModif.FidelFilterValueCheckCallback = Nothing
        Me.ucFDateModif.Location = New System.Drawing.Point(3, 29)
        Me.ucFDateModif.Name = "ucFDateModif"
        Me.ucFDateModif.Size = New System.Drawing.Size(348, 20)
        Me.ucFDateModif.SQLFieldName = "dateModif"
        Me.ucFDateModif.TabIndex = 12
        Me.ucFDateModif.ValidationMessage = Nothing
        '
        'Label2
        '
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(121, 130)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(44, 27)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Mobile"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkAnniv
        '
        Me.tblFilterCli.SetColumnSpan(Me.chkAnniv, 6)
        Me.chkAnniv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkAnniv.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkAnniv.Location = New System.Drawing.Point(3, 55)
        Me.chkAnniv.Name = "chkAnniv"
        Me.chkAnniv.Size = New System.Drawing.Size(348, 20)
        Me.chkAnniv.TabIndex = 2
        Me.chkAnniv.Text = "Anniversaire"
        '
        'cbEmail
        '
        Me.cbEmail.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbEmail.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbEmail.Items.AddRange(New Object() {"Tous", "Avec", "Sans"})
        Me.cbEmail.Location = New System.Drawing.Point(53, 133)
        Me.cbEmail.Name = "cbEmail"
        Me.cbEmail.Size = New System.Drawing.Size(62, 21)
        Me.cbEmail.TabIndex = 6
        '
        'Label1
        '
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(3, 130)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(44, 27)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Email"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'gbFiltrageGarcon
        '
        Me.gbFiltrageGarcon.Controls.Add(Me.tblFilterGarcon)
        Me.gbFiltrageGarcon.Location = New System.Drawing.Point(374, 34)
        Me.gbFiltrageGarcon.Name = "gbFiltrageGarcon"
        Me.gbFiltrageGarcon.Size = New System.Drawing.Size(369, 254)
        Me.gbFiltrageGarcon.TabIndex = 14
        Me.gbFiltrageGarcon.TabStop = False
        Me.gbFiltrageGarcon.Text = "Filtrage étendu"
        '
        'tblFilterGarcon
        '
        Me.tblFilterGarcon.ColumnCount = 6
        Me.tblFilterGarcon.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.tblFilterGarcon.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.tblFilterGarcon.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.tblFilterGarcon.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33332!))
        Me.tblFilterGarcon.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.tblFilterGarcon.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.tblFilterGarcon.Controls.Add(Me.cbCoupePantalon2, 0, 6)
        Me.tblFilterGarcon.Controls.Add(Me.Label10, 0, 6)
        Me.tblFilterGarcon.Controls.Add(Me.ucFTaillePantalon2, 0, 6)
        Me.tblFilterGarcon.Controls.Add(Me.Label9, 0, 8)
        Me.tblFilterGarcon.Controls.Add(Me.ucFTaillePantalonSport, 0, 8)
        Me.tblFilterGarcon.Controls.Add(Me.ucFTailleVesteSport, 3, 7)
        Me.tblFilterGarcon.Controls.Add(Me.ucFTailleGilet, 0, 7)
        Me.tblFilterGarcon.Controls.Add(Me.ucFTaillePantalon, 0, 5)
        Me.tblFilterGarcon.Controls.Add(Me.cbCoupeVeste2, 5, 4)
        Me.tblFilterGarcon.Controls.Add(Me.Label4, 3, 4)
        Me.tblFilterGarcon.Controls.Add(Me.ucFTailleVeste2, 0, 4)
        Me.tblFilterGarcon.Controls.Add(Me.cbCoupeVeste1, 5, 3)
        Me.tblFilterGarcon.Controls.Add(Me.Label8, 3, 3)
        Me.tblFilterGarcon.Controls.Add(Me.ucFTailleVeste1, 0, 3)
        Me.tblFilterGarcon.Controls.Add(Me.ucFTaille, 0, 0)
        Me.tblFilterGarcon.Controls.Add(Me.ucFPoids, 0, 1)
        Me.tblFilterGarcon.Controls.Add(Me.ucFTourPoitrine, 3, 0)
        Me.tblFilterGarcon.Controls.Add(Me.ucFTourTaille, 3, 1)
        Me.tblFilterGarcon.Controls.Add(Me.Label5, 0, 2)
        Me.tblFilterGarcon.Controls.Add(Me.cbEpaule, 1, 2)
        Me.tblFilterGarcon.Controls.Add(Me.Label6, 2, 2)
        Me.tblFilterGarcon.Controls.Add(Me.Label7, 4, 2)
        Me.tblFilterGarcon.Controls.Add(Me.cbBassin, 3, 2)
        Me.tblFilterGarcon.Controls.Add(Me.cbCuisse, 5, 2)
        Me.tblFilterGarcon.Controls.Add(Me.cbCoupePantalon, 5, 5)
        Me.tblFilterGarcon.Controls.Add(Me.Label12, 3, 5)
        Me.tblFilterGarcon.Controls.Add(Me.cbTailleChemiseOpt, 5, 8)
        Me.tblFilterGarcon.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblFilterGarcon.Location = New System.Drawing.Point(3, 16)
        Me.tblFilterGarcon.Name = "tblFilterGarcon"
        Me.tblFilterGarcon.RowCount = 9
        Me.tblFilterGarcon.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.tblFilterGarcon.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.tblFilterGarcon.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.tblFilterGarcon.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.tblFilterGarcon.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.tblFilterGarcon.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.tblFilterGarcon.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.tblFilterGarcon.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.tblFilterGarcon.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.tblFilterGarcon.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tblFilterGarcon.Size = New System.Drawing.Size(363, 235)
        Me.tblFilterGarcon.TabIndex = 50
        '
        'cbCoupePantalon2
        '
        Me.cbCoupePantalon2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbCoupePantalon2.FormattingEnabled = True
        Me.cbCoupePantalon2.Location = New System.Drawing.Point(294, 159)
        Me.cbCoupePantalon2.Name = "cbCoupePantalon2"
        Me.cbCoupePantalon2.Size = New System.Drawing.Size(66, 21)
        Me.cbCoupePantalon2.TabIndex = 67
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.tblFilterGarcon.SetColumnSpan(Me.Label10, 2)
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label10.Location = New System.Drawing.Point(174, 156)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(114, 26)
        Me.Label10.TabIndex = 66
        Me.Label10.Text = "Coupe pantalon 2"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ucFTaillePantalon2
        '
        Me.tblFilterGarcon.SetColumnSpan(Me.ucFTaillePantalon2, 3)
        Me.ucFTaillePantalon2.DisplayText = "Taille pantalon 2"
        Me.ucFTaillePantalon2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ucFTaillePantalon2.FidelFilterValueCheckCallback = Nothing
        Me.ucFTaillePantalon2.IsDepartement = False
        Me.ucFTaillePantalon2.Location = New System.Drawing.Point(3, 159)
        Me.ucFTaillePantalon2.Name = "ucFTaillePantalon2"
        Me.ucFTaillePantalon2.Size = New System.Drawing.Size(165, 20)
        Me.ucFTaillePantalon2.SQLFieldName = "TaillePantalon2"
        Me.ucFTaillePantalon2.TabIndex = 65
        Me.ucFTaillePantalon2.ValidationMessage = Nothing
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.tblFilterGarcon.SetColumnSpan(Me.Label9, 2)
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label9.Location = New System.Drawing.Point(174, 208)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(114, 27)
        Me.Label9.TabIndex = 64
        Me.Label9.Text = "Taille chemise"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ucFTaillePantalonSport
        '
        Me.tblFilterGarcon.SetColumnSpan(Me.ucFTaillePantalonSport, 3)
        Me.ucFTaillePantalonSport.DisplayText = "Taille pantalon sport"
        Me.ucFTaillePantalonSport.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ucFTaillePantalonSport.FidelFilterValueCheckCallback = Nothing
        Me.ucFTaillePantalonSport.IsDepartement = False
        Me.ucFTaillePantalonSport.Location = New System.Drawing.Point(3, 211)
        Me.ucFTaillePantalonSport.Name = "ucFTaillePantalonSport"
        Me.ucFTaillePantalonSport.Size = New System.Drawing.Size(165, 21)
        Me.ucFTaillePantalonSport.SQLFieldName = "TaillePantalonSportOpt"
        Me.ucFTaillePantalonSport.TabIndex = 62
        Me.ucFTaillePantalonSport.ValidationMessage = Nothing
        '
        'ucFTailleVesteSport
        '
        Me.tblFilterGarcon.SetColumnSpan(Me.ucFTailleVesteSport, 3)
        Me.ucFTailleVesteSport.DisplayText = "Taille veste sport"
        Me.ucFTailleVesteSport.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ucFTailleVesteSport.FidelFilterValueCheckCallback = Nothing
        Me.ucFTailleVesteSport.IsDepartement = False
        Me.ucFTailleVesteSport.Location = New System.Drawing.Point(174, 185)
        Me.ucFTailleVesteSport.Name = "ucFTailleVesteSport"
        Me.ucFTailleVesteSport.Size = New System.Drawing.Size(186, 20)
        Me.ucFTailleVesteSport.SQLFieldName = "TailleVesteSportOpt"
        Me.ucFTailleVesteSport.TabIndex = 61
        Me.ucFTailleVesteSport.ValidationMessage = Nothing
        '
        'ucFTailleGilet
        '
        Me.tblFilterGarcon.SetColumnSpan(Me.ucFTailleGilet, 3)
        Me.ucFTailleGilet.DisplayText = "Taille gilet"
        Me.ucFTailleGilet.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ucFTailleGilet.FidelFilterValueCheckCallback = Nothing
        Me.ucFTailleGilet.IsDepartement = False
        Me.ucFTailleGilet.Location = New System.Drawing.Point(3, 185)
        Me.ucFTailleGilet.Name = "ucFTailleGilet"
        Me.ucFTailleGilet.Size = New System.Drawing.Size(165, 20)
        Me.ucFTailleGilet.SQLFieldName = "TailleGiletOpt"
        Me.ucFTailleGilet.TabIndex = 60
        Me.ucFTailleGilet.ValidationMessage = Nothing
        '
        'ucFTaillePantalon
        '
        Me.tblFilterGarcon.SetColumnSpan(Me.ucFTaillePantalon, 3)
        Me.ucFTaillePantalon.DisplayText = "Taille pantalon"
        Me.ucFTaillePantalon.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ucFTaillePantalon.FidelFilterValueCheckCallback = Nothing
        Me.ucFTaillePantalon.IsDepartement = False
        Me.ucFTaillePantalon.Location = New System.Drawing.Point(3, 133)
        Me.ucFTaillePantalon.Name = "ucFTaillePantalon"
        Me.ucFTaillePantalon.Size = New System.Drawing.Size(165, 20)
        Me.ucFTaillePantalon.SQLFieldName = "TaillePantalon"
        Me.ucFTaillePantalon.TabIndex = 59
        Me.ucFTaillePantalon.ValidationMessage = Nothing
        '
        'cbCoupeVeste2
        '
        Me.cbCoupeVeste2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbCoupeVeste2.FormattingEnabled = True
        Me.cbCoupeVeste2.Location = New System.Drawing.Point(294, 107)
        Me.cbCoupeVeste2.Name = "cbCoupeVeste2"
        Me.cbCoupeVeste2.Size = New System.Drawing.Size(66, 21)
        Me.cbCoupeVeste2.TabIndex = 12
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.tblFilterGarcon.SetColumnSpan(Me.Label4, 2)
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Location = New System.Drawing.Point(174, 104)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(114, 26)
        Me.Label4.TabIndex = 56
        Me.Label4.Text = "Coupe de veste 2"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ucFTailleVeste2
        '
        Me.tblFilterGarcon.SetColumnSpan(Me.ucFTailleVeste2, 3)
        Me.ucFTailleVeste2.DisplayText = "Taille veste 2"
        Me.ucFTailleVeste2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ucFTailleVeste2.FidelFilterValueCheckCallback = Nothing
        Me.ucFTailleVeste2.IsDepartement = False
        Me.ucFTailleVeste2.Location = New System.Drawing.Point(3, 107)
        Me.ucFTailleVeste2.Name = "ucFTailleVeste2"
        Me.ucFTailleVeste2.Size = New System.Drawing.Size(165, 20)
        Me.ucFTailleVeste2.SQLFieldName = "TailleVeste2"
        Me.ucFTailleVeste2.TabIndex = 55
        Me.ucFTailleVeste2.ValidationMessage = Nothing
        '
        'cbCoupeVeste1
        '
        Me.cbCoupeVeste1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbCoupeVeste1.FormattingEnabled = True
        Me.cbCoupeVeste1.Location = New System.Drawing.Point(294, 81)
        Me.cbCoupeVeste1.Name = "cbCoupeVeste1"
        Me.cbCoupeVeste1.Size = New System.Drawing.Size(66, 21)
        Me.cbCoupeVeste1.TabIndex = 42
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.tblFilterGarcon.SetColumnSpan(Me.Label8, 2)
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label8.Location = New System.Drawing.Point(174, 78)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(114, 26)
        Me.Label8.TabIndex = 43
        Me.Label8.Text = "Coupe de veste 1"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ucFTailleVeste1
        '
        Me.tblFilterGarcon.SetColumnSpan(Me.ucFTailleVeste1, 3)
        Me.ucFTailleVeste1.DisplayText = "Taille veste 1"
        Me.ucFTailleVeste1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ucFTailleVeste1.FidelFilterValueCheckCallback = Nothing
        Me.ucFTailleVeste1.IsDepartement = False
        Me.ucFTailleVeste1.Location = New System.Drawing.Point(3, 81)
        Me.ucFTailleVeste1.Name = "ucFTailleVeste1"
        Me.ucFTailleVeste1.Size = New System.Drawing.Size(165, 20)
        Me.ucFTailleVeste1.SQLFieldName = "TailleVeste1"
        Me.ucFTailleVeste1.TabIndex = 54
        Me.ucFTailleVeste1.ValidationMessage = Nothing
        '
        'ucFTaille
        '
        Me.tblFilterGarcon.SetColumnSpan(Me.ucFTaille, 3)
        Me.ucFTaille.DisplayText = "Taille"
        Me.ucFTaille.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ucFTaille.FidelFilterValueCheckCallback = Nothing
        Me.ucFTaille.IsDepartement = False
        Me.ucFTaille.Location = New System.Drawing.Point(3, 3)
        Me.ucFTaille.Name = "ucFTaille"
        Me.ucFTaille.Size = New System.Drawing.Size(165, 20)
        Me.ucFTaille.SQLFieldName = "taille"
        Me.ucFTaille.TabIndex = 50
        Me.ucFTaille.ValidationMessage = Nothing
        '
        'ucFPoids
        '
        Me.tblFilterGarcon.SetColumnSpan(Me.ucFPoids, 3)
        Me.ucFPoids.DisplayText = "Poids"
        Me.ucFPoids.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ucFPoids.FidelFilterValueCheckCallback = Nothing
        Me.ucFPoids.IsDepartement = False
        Me.ucFPoids.Location = New System.Drawing.Point(3, 29)
        Me.ucFPoids.Name = "ucFPoids"
        Me.ucFPoids.Size = New System.Drawing.Size(165, 20)
        Me.ucFPoids.SQLFieldName = "poids"
        Me.ucFPoids.TabIndex = 51
        Me.ucFPoids.ValidationMessage = Nothing
        '
        'ucFTourPoitrine
        '
        Me.tblFilterGarcon.SetColumnSpan(Me.ucFTourPoitrine, 3)
        Me.ucFTourPoitrine.DisplayText = "Tour de poitrine"
        Me.ucFTourPoitrine.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ucFTourPoitrine.FidelFilterValueCheckCallback = Nothing
        Me.ucFTourPoitrine.IsDepartement = False
        Me.ucFTourPoitrine.Location = New System.Drawing.Point(174, 3)
        Me.ucFTourPoitrine.Name = "ucFTourPoitrine"
        Me.ucFTourPoitrine.Size = New System.Drawing.Size(186, 20)
        Me.ucFTourPoitrine.SQLFieldName = "tourPoitrine"
        Me.ucFTourPoitrine.TabIndex = 52
        Me.ucFTourPoitrine.ValidationMessage = Nothing
        '
        'ucFTourTaille
        '
        Me.tblFilterGarcon.SetColumnSpan(Me.ucFTourTaille, 3)
        Me.ucFTourTaille.DisplayText = "Tour de taille"
        Me.ucFTourTaille.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ucFTourTaille.FidelFilterValueCheckCallback = Nothing
        Me.ucFTourTaille.IsDepartement = False
        Me.ucFTourTaille.Location = New System.Drawing.Point(174, 29)
        Me.ucFTourTaille.Name = "ucFTourTaille"
        Me.ucFTourTaille.Size = New System.Drawing.Size(186, 20)
        Me.ucFTourTaille.SQLFieldName = "tourTaille"
        Me.ucFTourTaille.TabIndex = 53
        Me.ucFTourTaille.ValidationMessage = Nothing
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Location = New System.Drawing.Point(3, 52)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(44, 26)
        Me.Label5.TabIndex = 47
        Me.Label5.Text = "Epaule"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cbEpaule
        '
        Me.cbEpaule.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbEpaule.FormattingEnabled = True
        Me.cbEpaule.Location = New System.Drawing.Point(53, 55)
        Me.cbEpaule.Name = "cbEpaule"
        Me.cbEpaule.Size = New System.Drawing.Size(65, 21)
        Me.cbEpaule.TabIndex = 44
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Location = New System.Drawing.Point(124, 52)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(44, 26)
        Me.Label6.TabIndex = 48
        Me.Label6.Text = "Bassin"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.Location = New System.Drawing.Point(244, 52)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(44, 26)
        Me.Label7.TabIndex = 49
        Me.Label7.Text = "Cuisse"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cbBassin
        '
        Me.cbBassin.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbBassin.FormattingEnabled = True
        Me.cbBassin.Location = New System.Drawing.Point(174, 55)
        Me.cbBassin.Name = "cbBassin"
        Me.cbBassin.Size = New System.Drawing.Size(64, 21)
        Me.cbBassin.TabIndex = 45
        '
        'cbCuisse
        '
        Me.cbCuisse.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbCuisse.FormattingEnabled = True
        Me.cbCuisse.Location = New System.Drawing.Point(294, 55)
        Me.cbCuisse.Name = "cbCuisse"
        Me.cbCuisse.Size = New System.Drawing.Size(66, 21)
        Me.cbCuisse.TabIndex = 46
        '
        'cbCoupePantalon
        '
        Me.cbCoupePantalon.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbCoupePantalon.FormattingEnabled = True
        Me.cbCoupePantalon.Location = New System.Drawing.Point(294, 133)
        Me.cbCoupePantalon.Name = "cbCoupePantalon"
        Me.cbCoupePantalon.Size = New System.Drawing.Size(66, 21)
        Me.cbCoupePantalon.TabIndex = 57
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.tblFilterGarcon.SetColumnSpan(Me.Label12, 2)
        Me.Label12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label12.Location = New System.Drawing.Point(174, 130)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(114, 26)
        Me.Label12.TabIndex = 58
        Me.Label12.Text = "Coupe pantalon"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cbTailleChemiseOpt
        '
        Me.cbTailleChemiseOpt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTailleChemiseOpt.FormattingEnabled = True
        Me.cbTailleChemiseOpt.Location = New System.Drawing.Point(294, 211)
        Me.cbTailleChemiseOpt.Name = "cbTailleChemiseOpt"
        Me.cbTailleChemiseOpt.Size = New System.Drawing.Size(66, 21)
        Me.cbTailleChemiseOpt.TabIndex = 63
        '
        'DSFidelRech
        '
        Me.DSFidelRech.CaseSensitive = False
        Me.DSFidelRech.DataLibrary = "slDataLibrary"
        Me.DSFidelRech.DataLibraryUrl = ""
        Me.DSFidelRech.DataSetDef = "DSFidelRech"
        Me.DSFidelRech.FillOnRequest = False
        Me.DSFidelRech.Locale = New System.Globalization.CultureInfo("fr-FR")
        Me.DSFidelRech.Name = "DSFidelRech"
        Me.DSFidelRech.SchemaClassName = "Syvoza.slDataLibrary.DataClass"
        Me.DSFidelRech.SchemaDef = Nothing
        '
        'dvFidelRech
        '
        Me.dvFidelRech.AllowAddNew = False
        Me.dvFidelRech.AllowDelete = False
        Me.dvFidelRech.AutoRefresh = False
        Me.dvFidelRech.DataSet = Me.DSFidelRech
        Me.dvFidelRech.TableName = ""
        Me.dvFidelRech.TableViewName = "GarconFidelRech"
        '
        'dvFidelRechPeriode
        '
        Me.dvFidelRechPeriode.AllowAddNew = False
        Me.dvFidelRechPeriode.AllowDelete = False
        Me.dvFidelRechPeriode.AutoRefresh = False
        Me.dvFidelRechPeriode.DataSet = Me.DSFidelRech
        Me.dvFidelRechPeriode.TableName = ""
        Me.dvFidelRechPeriode.TableViewName = "GarconFidelRechPeriode"
        '
        'frmFidelRechercheGarcon
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(913, 619)
        Me.MinimumSize = New System.Drawing.Size(921, 648)
        Me.Name = "frmFidelRechercheGarcon"
        Me.Text = "Cartes de fidélité"
        Me.gbResult.ResumeLayout(False)
        CType(Me.fgResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.szDialog, System.ComponentModel.ISupportInitialize).EndInit()
        Me.szDialog.ResumeLayout(False)
        CType(Me.C1StatusBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPrintCount, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbFilterAchats.ResumeLayout(False)
        Me.gbFilterClient.ResumeLayout(False)
        Me.tblFilterCli.ResumeLayout(False)
        Me.gbFiltrageGarcon.ResumeLayout(False)
        Me.tblFilterGarcon.ResumeLayout(False)
        Me.tblFilterGarcon.PerformLayout()
        CType(Me.DSFidelRech, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dvFidelRech, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dvFidelRechPeriode, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Protected Friend WithEvents lblPrintCount As C1.Win.C1Input.C1Label
    Protected Friend WithEvents lblPrintCountT As System.Windows.Forms.Label
    Protected Friend WithEvents btPrintEtiq As System.Windows.Forms.Button
    Protected Friend WithEvents gbFilterAchats As System.Windows.Forms.GroupBox
    Protected Friend WithEvents ucFCA As Syvoza.Detail.ucFidelFilterIntervalCurrency
    Protected Friend WithEvents ucFPassages As Syvoza.Detail.UcFidelFilterIntervalInt
    Protected Friend WithEvents chkFilterPeriode As System.Windows.Forms.CheckBox
    Protected Friend WithEvents ucDateAchats As Syvoza.slCommun.ucDateRange
    Protected Friend WithEvents gbFilterClient As System.Windows.Forms.GroupBox
    Protected Friend WithEvents tblFilterCli As System.Windows.Forms.TableLayoutPanel
    Protected Friend WithEvents ucFDateDerniereVisite As Syvoza.Detail.UcFidelFilterDate
    Protected Friend WithEvents cbIntitule As System.Windows.Forms.ComboBox
    Protected Friend WithEvents ucFDepartement As Syvoza.Detail.UcFidelFilterIntervalInt
    Protected Friend WithEvents Label3 As System.Windows.Forms.Label
    Protected Friend WithEvents ucFDateCrea As Syvoza.Detail.UcFidelFilterDate
    Protected Friend WithEvents cbMobile As System.Windows.Forms.ComboBox
    Protected Friend WithEvents ucFDateModif As Syvoza.Detail.UcFidelFilterDate
    Protected Friend WithEvents Label2 As System.Windows.Forms.Label
    Protected Friend WithEvents chkAnniv As System.Windows.Forms.CheckBox
    Protected Friend WithEvents cbEmail As System.Windows.Forms.ComboBox
    Protected Friend WithEvents Label1 As System.Windows.Forms.Label

    Protected Friend WithEvents DSFidelRech As C1.Data.C1DataSet
    Protected Friend WithEvents dvFidelRech As C1.Data.C1DataView
    Protected Friend WithEvents dvFidelRechPeriode As C1.Data.C1DataView
    Friend WithEvents gbFiltrageGarcon As System.Windows.Forms.GroupBox
    Friend WithEvents tblFilterGarcon As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ucFTaillePantalonSport As Syvoza.Detail.UcFidelFilterIntervalInt
    Friend WithEvents ucFTailleVesteSport As Syvoza.Detail.UcFidelFilterIntervalInt
    Friend WithEvents ucFTailleGilet As Syvoza.Detail.UcFidelFilterIntervalInt
    Friend WithEvents ucFTaillePantalon As Syvoza.Detail.UcFidelFilterIntervalInt
    Friend WithEvents cbCoupeVeste2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ucFTailleVeste2 As Syvoza.Detail.UcFidelFilterIntervalInt
    Friend WithEvents cbCoupeVeste1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ucFTailleVeste1 As Syvoza.Detail.UcFidelFilterIntervalInt
    Friend WithEvents ucFTaille As Syvoza.Detail.UcFidelFilterIntervalInt
    Friend WithEvents ucFPoids As Syvoza.Detail.UcFidelFilterIntervalInt
    Friend WithEvents ucFTourPoitrine As Syvoza.Detail.UcFidelFilterIntervalInt
    Friend WithEvents ucFTourTaille As Syvoza.Detail.UcFidelFilterIntervalInt
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cbEpaule As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cbBassin As System.Windows.Forms.ComboBox
    Friend WithEvents cbCuisse As System.Windows.Forms.ComboBox
    Friend WithEvents cbCoupePantalon As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents cbTailleChemiseOpt As System.Windows.Forms.ComboBox
    Friend WithEvents ucFTaillePantalon2 As Syvoza.Detail.UcFidelFilterIntervalInt
    Friend WithEvents cbCoupePantalon2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label

End Class
