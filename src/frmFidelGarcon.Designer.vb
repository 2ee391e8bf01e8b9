<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFidelGarcon
    Inherits Syvoza.slBase.frmBaseDlg

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
            If disposing AndAlso _db IsNot Nothing Then
                _db.Dispose()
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
        Me.components = New System.ComponentModel.Container()
        Me.btOK = New System.Windows.Forms.Button()
        Me.btCancel = New System.Windows.Forms.Button()
        Me.gbMorpho = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.cbCuisse = New System.Windows.Forms.ComboBox()
        Me.DcGarconDataContextBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cbBassin = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cbEpaule = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.tbPoids = New C1.Win.C1Input.C1TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.tbTourPoitrine = New C1.Win.C1Input.C1TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.tbTourTaille = New C1.Win.C1Input.C1TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tbTaille = New C1.Win.C1Input.C1TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.C1TextBox25 = New C1.Win.C1Input.C1TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.cbCoupePantalon2 = New System.Windows.Forms.ComboBox()
        Me.C1TextBox6 = New C1.Win.C1Input.C1TextBox()
        Me.C1TextBox5 = New C1.Win.C1Input.C1TextBox()
        Me.C1TextBox4 = New C1.Win.C1Input.C1TextBox()
        Me.C1TextBox3 = New C1.Win.C1Input.C1TextBox()
        Me.C1TextBox2 = New C1.Win.C1Input.C1TextBox()
        Me.C1TextBox1 = New C1.Win.C1Input.C1TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.cbTailleChemiseOpt = New System.Windows.Forms.ComboBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.cbCoupePantalon = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.cbCoupeVeste2 = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.cbCoupeVeste1 = New System.Windows.Forms.ComboBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.C1TextBox19 = New C1.Win.C1Input.C1TextBox()
        Me.C1TextBox15 = New C1.Win.C1Input.C1TextBox()
        Me.C1TextBox16 = New C1.Win.C1Input.C1TextBox()
        Me.C1TextBox17 = New C1.Win.C1Input.C1TextBox()
        Me.C1TextBox18 = New C1.Win.C1Input.C1TextBox()
        Me.C1TextBox10 = New C1.Win.C1Input.C1TextBox()
        Me.C1TextBox11 = New C1.Win.C1Input.C1TextBox()
        Me.C1TextBox13 = New C1.Win.C1Input.C1TextBox()
        Me.C1TextBox14 = New C1.Win.C1Input.C1TextBox()
        Me.C1TextBox7 = New C1.Win.C1Input.C1TextBox()
        Me.C1TextBox8 = New C1.Win.C1Input.C1TextBox()
        Me.C1TextBox9 = New C1.Win.C1Input.C1TextBox()
        Me.C1TextBox12 = New C1.Win.C1Input.C1TextBox()
        Me.C1TextBox24 = New C1.Win.C1Input.C1TextBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.C1TextBox20 = New C1.Win.C1Input.C1TextBox()
        Me.C1TextBox21 = New C1.Win.C1Input.C1TextBox()
        Me.C1TextBox22 = New C1.Win.C1Input.C1TextBox()
        Me.C1TextBox23 = New C1.Win.C1Input.C1TextBox()
        Me.C1TextBox27 = New C1.Win.C1Input.C1TextBox()
        Me.C1TextBox28 = New C1.Win.C1Input.C1TextBox()
        Me.C1TextBox29 = New C1.Win.C1Input.C1TextBox()
        Me.C1TextBox30 = New C1.Win.C1Input.C1TextBox()
        Me.C1TextBox31 = New C1.Win.C1Input.C1TextBox()
        Me.C1TextBox32 = New C1.Win.C1Input.C1TextBox()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.CheckBox11 = New System.Windows.Forms.CheckBox()
        Me.CheckBox12 = New System.Windows.Forms.CheckBox()
        Me.CheckBox13 = New System.Windows.Forms.CheckBox()
        Me.CheckBox15 = New System.Windows.Forms.CheckBox()
        Me.CheckBox16 = New System.Windows.Forms.CheckBox()
        Me.CheckBox17 = New System.Windows.Forms.CheckBox()
        Me.CheckBox18 = New System.Windows.Forms.CheckBox()
        Me.CheckBox19 = New System.Windows.Forms.CheckBox()
        Me.CheckBox14 = New System.Windows.Forms.CheckBox()
        Me.CheckBox20 = New System.Windows.Forms.CheckBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.CheckBox26 = New System.Windows.Forms.CheckBox()
        Me.CheckBox25 = New System.Windows.Forms.CheckBox()
        Me.CheckBox24 = New System.Windows.Forms.CheckBox()
        Me.CheckBox23 = New System.Windows.Forms.CheckBox()
        Me.CheckBox22 = New System.Windows.Forms.CheckBox()
        Me.CheckBox21 = New System.Windows.Forms.CheckBox()
        Me.CheckBox27 = New System.Windows.Forms.CheckBox()
        Me.CheckBox28 = New System.Windows.Forms.CheckBox()
        Me.CheckBox29 = New System.Windows.Forms.CheckBox()
        Me.CheckBox30 = New System.Windows.Forms.CheckBox()
        Me.CheckBox32 = New System.Windows.Forms.CheckBox()
        Me.CheckBox31 = New System.Windows.Forms.CheckBox()
        Me.CheckBox33 = New System.Windows.Forms.CheckBox()
        Me.CheckBox34 = New System.Windows.Forms.CheckBox()
        Me.gbMorpho.SuspendLayout()
        CType(Me.DcGarconDataContextBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbPoids, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbTourPoitrine, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbTourTaille, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbTaille, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.C1TextBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1TextBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1TextBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1TextBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1TextBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1TextBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1TextBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1TextBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1TextBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1TextBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1TextBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1TextBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1TextBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1TextBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1TextBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1TextBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1TextBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1TextBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1TextBox30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1TextBox31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1TextBox32, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'btOK
        '
        Me.btOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btOK.Location = New System.Drawing.Point(465, 680)
        Me.btOK.Name = "btOK"
        Me.btOK.Size = New System.Drawing.Size(75, 23)
        Me.btOK.TabIndex = 7
        Me.btOK.Text = "OK"
        Me.btOK.UseVisualStyleBackColor = True
        '
        'btCancel
        '
        Me.btCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btCancel.Location = New System.Drawing.Point(384, 680)
        Me.btCancel.Name = "btCancel"
        Me.btCancel.Size = New System.Drawing.Size(75, 23)
        Me.btCancel.TabIndex = 8
        Me.btCancel.Text = "Annuler"
        Me.btCancel.UseVisualStyleBackColor = True
        '
        'gbMorpho
        '
        Me.gbMorpho.Controls.Add(Me.Label7)
        Me.gbMorpho.Controls.Add(Me.cbCuisse)
        Me.gbMorpho.Controls.Add(Me.Label6)
        Me.gbMorpho.Controls.Add(Me.cbBassin)
        Me.gbMorpho.Controls.Add(Me.Label5)
        Me.gbMorpho.Controls.Add(Me.cbEpaule)
        Me.gbMorpho.Controls.Add(Me.Label4)
        Me.gbMorpho.Controls.Add(Me.tbPoids)
        Me.gbMorpho.Controls.Add(Me.Label3)
        Me.gbMorpho.Controls.Add(Me.tbTourPoitrine)
        Me.gbMorpho.Controls.Add(Me.Label2)
        Me.gbMorpho.Controls.Add(Me.tbTourTaille)
        Me.gbMorpho.Controls.Add(Me.Label1)
        Me.gbMorpho.Controls.Add(Me.tbTaille)
        Me.gbMorpho.Location = New System.Drawing.Point(9, 9)
        Me.gbMorpho.Name = "gbMorpho"
        Me.gbMorpho.Size = New System.Drawing.Size(235, 254)
        Me.gbMorpho.TabIndex = 0
        Me.gbMorpho.TabStop = False
        Me.gbMorpho.Text = "Morphologie"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(13, 173)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(38, 13)
        Me.Label7.TabIndex = 43
        Me.Label7.Text = "Cuisse"
        '
        'cbCuisse
        '
        Me.cbCuisse.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.DcGarconDataContextBindingSource, "Cuisse", True))
        Me.cbCuisse.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbCuisse.FormattingEnabled = True
        Me.cbCuisse.Location = New System.Drawing.Point(107, 170)
        Me.cbCuisse.Name = "cbCuisse"
        Me.cbCuisse.Size = New System.Drawing.Size(121, 21)
        Me.cbCuisse.TabIndex = 6
        '
        'DcGarconDataContextBindingSource
        '
        Me.DcGarconDataContextBindingSource.DataSource = GetType(extGarcon.GARCON_Fidel)
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(13, 146)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(38, 13)
        Me.Label6.TabIndex = 41
        Me.Label6.Text = "Bassin"
        '
        'cbBassin
        '
        Me.cbBassin.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.DcGarconDataContextBindingSource, "Bassin", True))
        Me.cbBassin.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbBassin.FormattingEnabled = True
        Me.cbBassin.Location = New System.Drawing.Point(107, 143)
        Me.cbBassin.Name = "cbBassin"
        Me.cbBassin.Size = New System.Drawing.Size(121, 21)
        Me.cbBassin.TabIndex = 5
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(13, 119)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(40, 13)
        Me.Label5.TabIndex = 39
        Me.Label5.Text = "Epaule"
        '
        'cbEpaule
        '
        Me.cbEpaule.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.DcGarconDataContextBindingSource, "Epaule", True))
        Me.cbEpaule.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbEpaule.FormattingEnabled = True
        Me.cbEpaule.Location = New System.Drawing.Point(107, 116)
        Me.cbEpaule.Name = "cbEpaule"
        Me.cbEpaule.Size = New System.Drawing.Size(121, 21)
        Me.cbEpaule.TabIndex = 4
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(13, 45)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(33, 13)
        Me.Label4.TabIndex = 37
        Me.Label4.Text = "Poids"
        '
        'tbPoids
        '
        Me.tbPoids.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbPoids.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DcGarconDataContextBindingSource, "poids", True))
        Me.tbPoids.DataType = GetType(System.Nullable(Of Short))
        Me.tbPoids.EmptyAsNull = True
        Me.tbPoids.ErrorInfo.ErrorMessage = "Entrez le poids en Kg"
        Me.tbPoids.ErrorInfo.ErrorMessageCaption = "Erreur de saisie"
        Me.tbPoids.Location = New System.Drawing.Point(107, 45)
        Me.tbPoids.MaxLength = 3
        Me.tbPoids.Name = "tbPoids"
        Me.tbPoids.Size = New System.Drawing.Size(46, 18)
        Me.tbPoids.TabIndex = 1
        Me.tbPoids.Tag = Nothing
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(13, 69)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(81, 13)
        Me.Label3.TabIndex = 35
        Me.Label3.Text = "Tour de poitrine"
        '
        'tbTourPoitrine
        '
        Me.tbTourPoitrine.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbTourPoitrine.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DcGarconDataContextBindingSource, "tourPoitrine", True))
        Me.tbTourPoitrine.DataType = GetType(System.Nullable(Of Short))
        Me.tbTourPoitrine.EmptyAsNull = True
        Me.tbTourPoitrine.ErrorInfo.ErrorMessage = "Entrez la valeur en cm"
        Me.tbTourPoitrine.ErrorInfo.ErrorMessageCaption = "Erreur de saisie"
        Me.tbTourPoitrine.Location = New System.Drawing.Point(107, 67)
        Me.tbTourPoitrine.MaxLength = 3
        Me.tbTourPoitrine.Name = "tbTourPoitrine"
        Me.tbTourPoitrine.Size = New System.Drawing.Size(46, 18)
        Me.tbTourPoitrine.TabIndex = 2
        Me.tbTourPoitrine.Tag = Nothing
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(13, 93)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(68, 13)
        Me.Label2.TabIndex = 33
        Me.Label2.Text = "Tour de taille"
        '
        'tbTourTaille
        '
        Me.tbTourTaille.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbTourTaille.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DcGarconDataContextBindingSource, "tourTaille", True))
        Me.tbTourTaille.DataType = GetType(System.Nullable(Of Short))
        Me.tbTourTaille.EmptyAsNull = True
        Me.tbTourTaille.ErrorInfo.ErrorMessage = "Entrez la valeur en cm"
        Me.tbTourTaille.ErrorInfo.ErrorMessageCaption = "Erreur de saisie"
        Me.tbTourTaille.Location = New System.Drawing.Point(107, 91)
        Me.tbTourTaille.MaxLength = 3
        Me.tbTourTaille.Name = "tbTourTaille"
        Me.tbTourTaille.Size = New System.Drawing.Size(46, 18)
        Me.tbTourTaille.TabIndex = 3
        Me.tbTourTaille.Tag = Nothing
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(13, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(32, 13)
        Me.Label1.TabIndex = 31
        Me.Label1.Text = "Taille"
        '
        'tbTaille
        '
        Me.tbTaille.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbTaille.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DcGarconDataContextBindingSource, "taille", True))
        Me.tbTaille.DataType = GetType(System.Nullable(Of Short))
        Me.tbTaille.EmptyAsNull = True
        Me.tbTaille.ErrorInfo.ErrorMessage = "Entrez la valeur en cm"
        Me.tbTaille.ErrorInfo.ErrorMessageCaption = "Erreur de saisie"
        Me.tbTaille.Location = New System.Drawing.Point(107, 21)
        Me.tbTaille.MaxLength = 3
        Me.tbTaille.Name = "tbTaille"
        Me.tbTaille.Size = New System.Drawing.Size(46, 18)
        Me.tbTaille.TabIndex = 0
        Me.tbTaille.Tag = Nothing
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.C1TextBox25)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.cbCoupePantalon2)
        Me.GroupBox1.Controls.Add(Me.C1TextBox6)
        Me.GroupBox1.Controls.Add(Me.C1TextBox5)
        Me.GroupBox1.Controls.Add(Me.C1TextBox4)
        Me.GroupBox1.Controls.Add(Me.C1TextBox3)
        Me.GroupBox1.Controls.Add(Me.C1TextBox2)
        Me.GroupBox1.Controls.Add(Me.C1TextBox1)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.cbTailleChemiseOpt)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.cbCoupePantalon)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.cbCoupeVeste2)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.cbCoupeVeste1)
        Me.GroupBox1.Location = New System.Drawing.Point(251, 9)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.GroupBox1.Size = New System.Drawing.Size(258, 295)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Coupe optimale"
        '
        'C1TextBox25
        '
        Me.C1TextBox25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.C1TextBox25.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DcGarconDataContextBindingSource, "TaillePantalon2", True))
        Me.C1TextBox25.DataType = GetType(System.Nullable(Of Short))
        Me.C1TextBox25.ErrorInfo.ErrorMessage = "Entrez la valeur en cm"
        Me.C1TextBox25.ErrorInfo.ErrorMessageCaption = "Erreur de saisie"
        Me.C1TextBox25.Location = New System.Drawing.Point(200, 181)
        Me.C1TextBox25.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.C1TextBox25.MaxLength = 3
        Me.C1TextBox25.Name = "C1TextBox25"
        Me.C1TextBox25.PostValidation.Inherit = CType(1, C1.Win.C1Input.PostValidationInheritFlags)
        Me.C1TextBox25.Size = New System.Drawing.Size(45, 18)
        Me.C1TextBox25.TabIndex = 61
        Me.C1TextBox25.Tag = Nothing
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(13, 182)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(100, 13)
        Me.Label18.TabIndex = 63
        Me.Label18.Text = "Taille de pantalon 2"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(13, 159)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(91, 13)
        Me.Label19.TabIndex = 62
        Me.Label19.Text = "Coupe pantalon 2"
        '
        'cbCoupePantalon2
        '
        Me.cbCoupePantalon2.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.DcGarconDataContextBindingSource, "CoupePantalon2", True))
        Me.cbCoupePantalon2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbCoupePantalon2.FormattingEnabled = True
        Me.cbCoupePantalon2.Location = New System.Drawing.Point(141, 157)
        Me.cbCoupePantalon2.Name = "cbCoupePantalon2"
        Me.cbCoupePantalon2.Size = New System.Drawing.Size(105, 21)
        Me.cbCoupePantalon2.TabIndex = 60
        '
        'C1TextBox6
        '
        Me.C1TextBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.C1TextBox6.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DcGarconDataContextBindingSource, "TaillePantalonSportOpt", True))
        Me.C1TextBox6.DataType = GetType(System.Nullable(Of Short))
        Me.C1TextBox6.ErrorInfo.ErrorMessage = "Entrez la valeur en cm"
        Me.C1TextBox6.ErrorInfo.ErrorMessageCaption = "Erreur de saisie"
        Me.C1TextBox6.Location = New System.Drawing.Point(200, 248)
        Me.C1TextBox6.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.C1TextBox6.MaxLength = 3
        Me.C1TextBox6.Name = "C1TextBox6"
        Me.C1TextBox6.PostValidation.Inherit = CType(1, C1.Win.C1Input.PostValidationInheritFlags)
        Me.C1TextBox6.Size = New System.Drawing.Size(45, 18)
        Me.C1TextBox6.TabIndex = 8
        Me.C1TextBox6.Tag = Nothing
        '
        'C1TextBox5
        '
        Me.C1TextBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.C1TextBox5.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DcGarconDataContextBindingSource, "TailleVesteSportOpt", True))
        Me.C1TextBox5.DataType = GetType(System.Nullable(Of Short))
        Me.C1TextBox5.ErrorInfo.ErrorMessage = "Entrez la valeur en cm"
        Me.C1TextBox5.ErrorInfo.ErrorMessageCaption = "Erreur de saisie"
        Me.C1TextBox5.Location = New System.Drawing.Point(200, 226)
        Me.C1TextBox5.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.C1TextBox5.MaxLength = 3
        Me.C1TextBox5.Name = "C1TextBox5"
        Me.C1TextBox5.PostValidation.Inherit = CType(1, C1.Win.C1Input.PostValidationInheritFlags)
        Me.C1TextBox5.Size = New System.Drawing.Size(45, 18)
        Me.C1TextBox5.TabIndex = 7
        Me.C1TextBox5.Tag = Nothing
        '
        'C1TextBox4
        '
        Me.C1TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.C1TextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DcGarconDataContextBindingSource, "TailleGiletOpt", True))
        Me.C1TextBox4.DataType = GetType(System.Nullable(Of Short))
        Me.C1TextBox4.ErrorInfo.ErrorMessage = "Entrez la valeur en cm"
        Me.C1TextBox4.ErrorInfo.ErrorMessageCaption = "Erreur de saisie"
        Me.C1TextBox4.Location = New System.Drawing.Point(200, 205)
        Me.C1TextBox4.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.C1TextBox4.MaxLength = 3
        Me.C1TextBox4.Name = "C1TextBox4"
        Me.C1TextBox4.PostValidation.Inherit = CType(1, C1.Win.C1Input.PostValidationInheritFlags)
        Me.C1TextBox4.Size = New System.Drawing.Size(45, 18)
        Me.C1TextBox4.TabIndex = 6
        Me.C1TextBox4.Tag = Nothing
        '
        'C1TextBox3
        '
        Me.C1TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.C1TextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DcGarconDataContextBindingSource, "TailleVeste2", True))
        Me.C1TextBox3.DataType = GetType(System.Nullable(Of Short))
        Me.C1TextBox3.ErrorInfo.ErrorMessage = "Entrez la valeur en cm"
        Me.C1TextBox3.ErrorInfo.ErrorMessageCaption = "Erreur de saisie"
        Me.C1TextBox3.Location = New System.Drawing.Point(202, 90)
        Me.C1TextBox3.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.C1TextBox3.MaxLength = 3
        Me.C1TextBox3.Name = "C1TextBox3"
        Me.C1TextBox3.PostValidation.Inherit = CType(1, C1.Win.C1Input.PostValidationInheritFlags)
        Me.C1TextBox3.Size = New System.Drawing.Size(45, 18)
        Me.C1TextBox3.TabIndex = 3
        Me.C1TextBox3.Tag = Nothing
        '
        'C1TextBox2
        '
        Me.C1TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.C1TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DcGarconDataContextBindingSource, "TailleVeste1", True))
        Me.C1TextBox2.DataType = GetType(System.Nullable(Of Short))
        Me.C1TextBox2.ErrorInfo.ErrorMessage = "Entrez la valeur en cm"
        Me.C1TextBox2.ErrorInfo.ErrorMessageCaption = "Erreur de saisie"
        Me.C1TextBox2.Location = New System.Drawing.Point(200, 43)
        Me.C1TextBox2.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.C1TextBox2.MaxLength = 3
        Me.C1TextBox2.Name = "C1TextBox2"
        Me.C1TextBox2.PostValidation.Inherit = CType(1, C1.Win.C1Input.PostValidationInheritFlags)
        Me.C1TextBox2.Size = New System.Drawing.Size(45, 18)
        Me.C1TextBox2.TabIndex = 1
        Me.C1TextBox2.Tag = Nothing
        '
        'C1TextBox1
        '
        Me.C1TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.C1TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DcGarconDataContextBindingSource, "TaillePantalon", True))
        Me.C1TextBox1.DataType = GetType(System.Nullable(Of Short))
        Me.C1TextBox1.ErrorInfo.ErrorMessage = "Entrez la valeur en cm"
        Me.C1TextBox1.ErrorInfo.ErrorMessageCaption = "Erreur de saisie"
        Me.C1TextBox1.Location = New System.Drawing.Point(200, 135)
        Me.C1TextBox1.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.C1TextBox1.MaxLength = 3
        Me.C1TextBox1.Name = "C1TextBox1"
        Me.C1TextBox1.PostValidation.Inherit = CType(1, C1.Win.C1Input.PostValidationInheritFlags)
        Me.C1TextBox1.Size = New System.Drawing.Size(45, 18)
        Me.C1TextBox1.TabIndex = 5
        Me.C1TextBox1.Tag = Nothing
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(13, 274)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(125, 13)
        Me.Label17.TabIndex = 59
        Me.Label17.Text = "Taille de chemise optimal"
        '
        'cbTailleChemiseOpt
        '
        Me.cbTailleChemiseOpt.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.DcGarconDataContextBindingSource, "TailleChemiseOpt", True))
        Me.cbTailleChemiseOpt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTailleChemiseOpt.FormattingEnabled = True
        Me.cbTailleChemiseOpt.Location = New System.Drawing.Point(160, 272)
        Me.cbTailleChemiseOpt.Name = "cbTailleChemiseOpt"
        Me.cbTailleChemiseOpt.Size = New System.Drawing.Size(87, 21)
        Me.cbTailleChemiseOpt.TabIndex = 9
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(13, 227)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(138, 13)
        Me.Label16.TabIndex = 57
        Me.Label16.Text = "Taille de veste sport optimal"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(13, 205)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(105, 13)
        Me.Label15.TabIndex = 55
        Me.Label15.Text = "Taille de gilet optimal"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(13, 250)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(153, 13)
        Me.Label14.TabIndex = 53
        Me.Label14.Text = "Taille de pantalon sport optimal"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(13, 136)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(91, 13)
        Me.Label13.TabIndex = 51
        Me.Label13.Text = "Taille de pantalon"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(13, 113)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(82, 13)
        Me.Label12.TabIndex = 49
        Me.Label12.Text = "Coupe pantalon"
        '
        'cbCoupePantalon
        '
        Me.cbCoupePantalon.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.DcGarconDataContextBindingSource, "CoupePantalon", True))
        Me.cbCoupePantalon.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbCoupePantalon.FormattingEnabled = True
        Me.cbCoupePantalon.Location = New System.Drawing.Point(141, 111)
        Me.cbCoupePantalon.Name = "cbCoupePantalon"
        Me.cbCoupePantalon.Size = New System.Drawing.Size(105, 21)
        Me.cbCoupePantalon.TabIndex = 4
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(13, 90)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(85, 13)
        Me.Label10.TabIndex = 47
        Me.Label10.Text = "Taille de veste 2"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(13, 66)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(91, 13)
        Me.Label11.TabIndex = 45
        Me.Label11.Text = "Coupe de veste 2"
        '
        'cbCoupeVeste2
        '
        Me.cbCoupeVeste2.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.DcGarconDataContextBindingSource, "CoupeVeste2", True))
        Me.cbCoupeVeste2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbCoupeVeste2.FormattingEnabled = True
        Me.cbCoupeVeste2.Location = New System.Drawing.Point(141, 64)
        Me.cbCoupeVeste2.Name = "cbCoupeVeste2"
        Me.cbCoupeVeste2.Size = New System.Drawing.Size(105, 21)
        Me.cbCoupeVeste2.TabIndex = 2
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(13, 44)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(85, 13)
        Me.Label9.TabIndex = 43
        Me.Label9.Text = "Taille de veste 1"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(13, 19)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(91, 13)
        Me.Label8.TabIndex = 41
        Me.Label8.Text = "Coupe de veste 1"
        '
        'cbCoupeVeste1
        '
        Me.cbCoupeVeste1.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.DcGarconDataContextBindingSource, "CoupeVeste1", True))
        Me.cbCoupeVeste1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbCoupeVeste1.FormattingEnabled = True
        Me.cbCoupeVeste1.Location = New System.Drawing.Point(141, 18)
        Me.cbCoupeVeste1.Name = "cbCoupeVeste1"
        Me.cbCoupeVeste1.Size = New System.Drawing.Size(105, 21)
        Me.cbCoupeVeste1.TabIndex = 0
        '
        'CheckBox2
        '
        Me.CheckBox2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DcGarconDataContextBindingSource, "RetouchesPantalonEnleverSacPoches", True))
        Me.CheckBox2.Location = New System.Drawing.Point(2, 310)
        Me.CheckBox2.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(135, 17)
        Me.CheckBox2.TabIndex = 27
        Me.CheckBox2.Text = "Enlever sac de poches"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DcGarconDataContextBindingSource, "RetouchesPantalonRenfort", True))
        Me.CheckBox1.Location = New System.Drawing.Point(2, 288)
        Me.CheckBox1.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(61, 17)
        Me.CheckBox1.TabIndex = 26
        Me.CheckBox1.Text = "Renfort"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'C1TextBox19
        '
        Me.C1TextBox19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.C1TextBox19.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DcGarconDataContextBindingSource, "RetouchesPantalonRetressisBas", True))
        Me.C1TextBox19.DataType = GetType(System.Nullable(Of Decimal))
        Me.C1TextBox19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1TextBox19.ErrorInfo.ErrorMessage = "Entrez la valeur en cm"
        Me.C1TextBox19.ErrorInfo.ErrorMessageCaption = "Erreur de saisie"
        Me.C1TextBox19.Location = New System.Drawing.Point(175, 266)
        Me.C1TextBox19.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.C1TextBox19.MaxLength = 7
        Me.C1TextBox19.Name = "C1TextBox19"
        Me.C1TextBox19.PostValidation.Inherit = CType(1, C1.Win.C1Input.PostValidationInheritFlags)
        Me.C1TextBox19.Size = New System.Drawing.Size(54, 18)
        Me.C1TextBox19.TabIndex = 25
        Me.C1TextBox19.Tag = Nothing
        '
        'C1TextBox15
        '
        Me.C1TextBox15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.C1TextBox15.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DcGarconDataContextBindingSource, "RetouchesPantalonReprCoteJambe", True))
        Me.C1TextBox15.DataType = GetType(System.Nullable(Of Decimal))
        Me.C1TextBox15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1TextBox15.ErrorInfo.ErrorMessage = "Entrez la valeur en cm"
        Me.C1TextBox15.ErrorInfo.ErrorMessageCaption = "Erreur de saisie"
        Me.C1TextBox15.Location = New System.Drawing.Point(175, 244)
        Me.C1TextBox15.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.C1TextBox15.MaxLength = 7
        Me.C1TextBox15.Name = "C1TextBox15"
        Me.C1TextBox15.PostValidation.Inherit = CType(1, C1.Win.C1Input.PostValidationInheritFlags)
        Me.C1TextBox15.Size = New System.Drawing.Size(54, 18)
        Me.C1TextBox15.TabIndex = 23
        Me.C1TextBox15.Tag = Nothing
        '
        'C1TextBox16
        '
        Me.C1TextBox16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.C1TextBox16.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DcGarconDataContextBindingSource, "RetouchesPantalonRelachPointe", True))
        Me.C1TextBox16.DataType = GetType(System.Nullable(Of Decimal))
        Me.C1TextBox16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1TextBox16.ErrorInfo.ErrorMessage = "Entrez la valeur en cm"
        Me.C1TextBox16.ErrorInfo.ErrorMessageCaption = "Erreur de saisie"
        Me.C1TextBox16.Location = New System.Drawing.Point(175, 222)
        Me.C1TextBox16.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.C1TextBox16.MaxLength = 7
        Me.C1TextBox16.Name = "C1TextBox16"
        Me.C1TextBox16.PostValidation.Inherit = CType(1, C1.Win.C1Input.PostValidationInheritFlags)
        Me.C1TextBox16.Size = New System.Drawing.Size(54, 18)
        Me.C1TextBox16.TabIndex = 21
        Me.C1TextBox16.Tag = Nothing
        '
        'C1TextBox17
        '
        Me.C1TextBox17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.C1TextBox17.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DcGarconDataContextBindingSource, "RetouchesPantalonCreuserFond", True))
        Me.C1TextBox17.DataType = GetType(System.Nullable(Of Decimal))
        Me.C1TextBox17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1TextBox17.ErrorInfo.ErrorMessage = "Entrez la valeur en cm"
        Me.C1TextBox17.ErrorInfo.ErrorMessageCaption = "Erreur de saisie"
        Me.C1TextBox17.Location = New System.Drawing.Point(175, 200)
        Me.C1TextBox17.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.C1TextBox17.MaxLength = 7
        Me.C1TextBox17.Name = "C1TextBox17"
        Me.C1TextBox17.PostValidation.Inherit = CType(1, C1.Win.C1Input.PostValidationInheritFlags)
        Me.C1TextBox17.Size = New System.Drawing.Size(54, 18)
        Me.C1TextBox17.TabIndex = 19
        Me.C1TextBox17.Tag = Nothing
        '
        'C1TextBox18
        '
        Me.C1TextBox18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.C1TextBox18.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DcGarconDataContextBindingSource, "RetouchesPantalonRelachUniqBassin", True))
        Me.C1TextBox18.DataType = GetType(System.Nullable(Of Decimal))
        Me.C1TextBox18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1TextBox18.ErrorInfo.ErrorMessage = "Entrez la valeur en cm"
        Me.C1TextBox18.ErrorInfo.ErrorMessageCaption = "Erreur de saisie"
        Me.C1TextBox18.Location = New System.Drawing.Point(175, 178)
        Me.C1TextBox18.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.C1TextBox18.MaxLength = 7
        Me.C1TextBox18.Name = "C1TextBox18"
        Me.C1TextBox18.PostValidation.Inherit = CType(1, C1.Win.C1Input.PostValidationInheritFlags)
        Me.C1TextBox18.Size = New System.Drawing.Size(54, 18)
        Me.C1TextBox18.TabIndex = 17
        Me.C1TextBox18.Tag = Nothing
        '
        'C1TextBox10
        '
        Me.C1TextBox10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.C1TextBox10.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DcGarconDataContextBindingSource, "RetouchesPantalonRelachUniqTaille", True))
        Me.C1TextBox10.DataType = GetType(System.Nullable(Of Decimal))
        Me.C1TextBox10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1TextBox10.ErrorInfo.ErrorMessage = "Entrez la valeur en cm"
        Me.C1TextBox10.ErrorInfo.ErrorMessageCaption = "Erreur de saisie"
        Me.C1TextBox10.Location = New System.Drawing.Point(175, 156)
        Me.C1TextBox10.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.C1TextBox10.MaxLength = 7
        Me.C1TextBox10.Name = "C1TextBox10"
        Me.C1TextBox10.PostValidation.Inherit = CType(1, C1.Win.C1Input.PostValidationInheritFlags)
        Me.C1TextBox10.Size = New System.Drawing.Size(54, 18)
        Me.C1TextBox10.TabIndex = 15
        Me.C1TextBox10.Tag = Nothing
        '
        'C1TextBox11
        '
        Me.C1TextBox11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.C1TextBox11.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DcGarconDataContextBindingSource, "RetouchesPantalonRelachTailleEtBassin", True))
        Me.C1TextBox11.DataType = GetType(System.Nullable(Of Decimal))
        Me.C1TextBox11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1TextBox11.ErrorInfo.ErrorMessage = "Entrez la valeur en cm"
        Me.C1TextBox11.ErrorInfo.ErrorMessageCaption = "Erreur de saisie"
        Me.C1TextBox11.Location = New System.Drawing.Point(175, 134)
        Me.C1TextBox11.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.C1TextBox11.MaxLength = 7
        Me.C1TextBox11.Name = "C1TextBox11"
        Me.C1TextBox11.PostValidation.Inherit = CType(1, C1.Win.C1Input.PostValidationInheritFlags)
        Me.C1TextBox11.Size = New System.Drawing.Size(54, 18)
        Me.C1TextBox11.TabIndex = 13
        Me.C1TextBox11.Tag = Nothing
        '
        'C1TextBox13
        '
        Me.C1TextBox13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.C1TextBox13.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DcGarconDataContextBindingSource, "RetouchesPantalonReprTailleEtBassin", True))
        Me.C1TextBox13.DataType = GetType(System.Nullable(Of Decimal))
        Me.C1TextBox13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1TextBox13.ErrorInfo.ErrorMessage = "Entrez la valeur en cm"
        Me.C1TextBox13.ErrorInfo.ErrorMessageCaption = "Erreur de saisie"
        Me.C1TextBox13.Location = New System.Drawing.Point(175, 112)
        Me.C1TextBox13.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.C1TextBox13.MaxLength = 7
        Me.C1TextBox13.Name = "C1TextBox13"
        Me.C1TextBox13.PostValidation.Inherit = CType(1, C1.Win.C1Input.PostValidationInheritFlags)
        Me.C1TextBox13.Size = New System.Drawing.Size(54, 18)
        Me.C1TextBox13.TabIndex = 11
        Me.C1TextBox13.Tag = Nothing
        '
        'C1TextBox14
        '
        Me.C1TextBox14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.C1TextBox14.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DcGarconDataContextBindingSource, "RetouchesPantalonReprUniqBassin", True))
        Me.C1TextBox14.DataType = GetType(System.Nullable(Of Decimal))
        Me.C1TextBox14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1TextBox14.ErrorInfo.ErrorMessage = "Entrez la valeur en cm"
        Me.C1TextBox14.ErrorInfo.ErrorMessageCaption = "Erreur de saisie"
        Me.C1TextBox14.Location = New System.Drawing.Point(175, 90)
        Me.C1TextBox14.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.C1TextBox14.MaxLength = 7
        Me.C1TextBox14.Name = "C1TextBox14"
        Me.C1TextBox14.PostValidation.Inherit = CType(1, C1.Win.C1Input.PostValidationInheritFlags)
        Me.C1TextBox14.Size = New System.Drawing.Size(54, 18)
        Me.C1TextBox14.TabIndex = 9
        Me.C1TextBox14.Tag = Nothing
        '
        'C1TextBox7
        '
        Me.C1TextBox7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.C1TextBox7.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DcGarconDataContextBindingSource, "RetouchesPantalonReprUniqTaille", True))
        Me.C1TextBox7.DataType = GetType(System.Nullable(Of Decimal))
        Me.C1TextBox7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1TextBox7.ErrorInfo.ErrorMessage = "Entrez la valeur en cm"
        Me.C1TextBox7.ErrorInfo.ErrorMessageCaption = "Erreur de saisie"
        Me.C1TextBox7.Location = New System.Drawing.Point(175, 68)
        Me.C1TextBox7.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.C1TextBox7.MaxLength = 7
        Me.C1TextBox7.Name = "C1TextBox7"
        Me.C1TextBox7.PostValidation.Inherit = CType(1, C1.Win.C1Input.PostValidationInheritFlags)
        Me.C1TextBox7.Size = New System.Drawing.Size(54, 18)
        Me.C1TextBox7.TabIndex = 7
        Me.C1TextBox7.Tag = Nothing
        '
        'C1TextBox8
        '
        Me.C1TextBox8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.C1TextBox8.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DcGarconDataContextBindingSource, "RetouchesPantalonEntrejambe", True))
        Me.C1TextBox8.DataType = GetType(System.Nullable(Of Decimal))
        Me.C1TextBox8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1TextBox8.ErrorInfo.ErrorMessage = "Entrez la valeur en cm"
        Me.C1TextBox8.ErrorInfo.ErrorMessageCaption = "Erreur de saisie"
        Me.C1TextBox8.Location = New System.Drawing.Point(175, 46)
        Me.C1TextBox8.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.C1TextBox8.MaxLength = 7
        Me.C1TextBox8.Name = "C1TextBox8"
        Me.C1TextBox8.PostValidation.Inherit = CType(1, C1.Win.C1Input.PostValidationInheritFlags)
        Me.C1TextBox8.Size = New System.Drawing.Size(54, 18)
        Me.C1TextBox8.TabIndex = 5
        Me.C1TextBox8.Tag = Nothing
        '
        'C1TextBox9
        '
        Me.C1TextBox9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.C1TextBox9.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DcGarconDataContextBindingSource, "RetouchesPantalonBasRevers", True))
        Me.C1TextBox9.DataType = GetType(System.Nullable(Of Decimal))
        Me.C1TextBox9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1TextBox9.ErrorInfo.ErrorMessage = "Entrez la valeur en cm"
        Me.C1TextBox9.ErrorInfo.ErrorMessageCaption = "Erreur de saisie"
        Me.C1TextBox9.Location = New System.Drawing.Point(175, 24)
        Me.C1TextBox9.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.C1TextBox9.MaxLength = 7
        Me.C1TextBox9.Name = "C1TextBox9"
        Me.C1TextBox9.PostValidation.Inherit = CType(1, C1.Win.C1Input.PostValidationInheritFlags)
        Me.C1TextBox9.Size = New System.Drawing.Size(54, 18)
        Me.C1TextBox9.TabIndex = 3
        Me.C1TextBox9.Tag = Nothing
        '
        'C1TextBox12
        '
        Me.C1TextBox12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.C1TextBox12.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DcGarconDataContextBindingSource, "RetouchesPantalonBasSimple", True))
        Me.C1TextBox12.DataType = GetType(System.Nullable(Of Decimal))
        Me.C1TextBox12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1TextBox12.ErrorInfo.ErrorMessage = "Entrez la valeur en cm"
        Me.C1TextBox12.ErrorInfo.ErrorMessageCaption = "Erreur de saisie"
        Me.C1TextBox12.Location = New System.Drawing.Point(175, 2)
        Me.C1TextBox12.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.C1TextBox12.MaxLength = 7
        Me.C1TextBox12.Name = "C1TextBox12"
        Me.C1TextBox12.PostValidation.Inherit = CType(1, C1.Win.C1Input.PostValidationInheritFlags)
        Me.C1TextBox12.Size = New System.Drawing.Size(54, 18)
        Me.C1TextBox12.TabIndex = 1
        Me.C1TextBox12.Tag = Nothing
        '
        'C1TextBox24
        '
        Me.C1TextBox24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.C1TextBox24.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DcGarconDataContextBindingSource, "RetouchesVesteCintrageGilet", True))
        Me.C1TextBox24.DataType = GetType(System.Nullable(Of Decimal))
        Me.C1TextBox24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1TextBox24.ErrorInfo.ErrorMessage = "Entrez la valeur en cm"
        Me.C1TextBox24.ErrorInfo.ErrorMessageCaption = "Erreur de saisie"
        Me.C1TextBox24.Location = New System.Drawing.Point(235, 288)
        Me.C1TextBox24.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.C1TextBox24.MaxLength = 7
        Me.C1TextBox24.Name = "C1TextBox24"
        Me.C1TextBox24.PostValidation.Inherit = CType(1, C1.Win.C1Input.PostValidationInheritFlags)
        Me.C1TextBox24.Size = New System.Drawing.Size(57, 18)
        Me.C1TextBox24.TabIndex = 26
        Me.C1TextBox24.Tag = Nothing
        '
        'CheckBox3
        '
        Me.CheckBox3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CheckBox3.AutoSize = True
        Me.TableLayoutPanel2.SetColumnSpan(Me.CheckBox3, 2)
        Me.CheckBox3.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DcGarconDataContextBindingSource, "RetouchesVesteReprendreCol", True))
        Me.CheckBox3.Location = New System.Drawing.Point(135, 156)
        Me.CheckBox3.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(104, 17)
        Me.CheckBox3.TabIndex = 15
        Me.CheckBox3.Text = "Reprendre le col"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox7
        '
        Me.CheckBox7.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DcGarconDataContextBindingSource, "RetouchesVestePliCol", True))
        Me.CheckBox7.Location = New System.Drawing.Point(2, 156)
        Me.CheckBox7.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(69, 17)
        Me.CheckBox7.TabIndex = 14
        Me.CheckBox7.Text = "Pli de col"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        Me.CheckBox5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CheckBox5.AutoSize = True
        Me.TableLayoutPanel2.SetColumnSpan(Me.CheckBox5, 2)
        Me.CheckBox5.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DcGarconDataContextBindingSource, "RetouchesVesteFermerFentes", True))
        Me.CheckBox5.Location = New System.Drawing.Point(135, 134)
        Me.CheckBox5.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(106, 17)
        Me.CheckBox5.TabIndex = 13
        Me.CheckBox5.Text = "Fermer les fentes"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DcGarconDataContextBindingSource, "RetouchesVesteRelacherFentes", True))
        Me.CheckBox6.Location = New System.Drawing.Point(2, 134)
        Me.CheckBox6.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(117, 17)
        Me.CheckBox6.TabIndex = 12
        Me.CheckBox6.Text = "Relacher les fentes"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CheckBox4.AutoSize = True
        Me.TableLayoutPanel2.SetColumnSpan(Me.CheckBox4, 2)
        Me.CheckBox4.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DcGarconDataContextBindingSource, "RetouchesVesteSerrerRevers", True))
        Me.CheckBox4.Location = New System.Drawing.Point(2, 266)
        Me.CheckBox4.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(141, 17)
        Me.CheckBox4.TabIndex = 24
        Me.CheckBox4.Text = "Serrer le revers de veste"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'C1TextBox20
        '
        Me.C1TextBox20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.C1TextBox20.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DcGarconDataContextBindingSource, "RetouchesVesteHauteurMilieuDos", True))
        Me.C1TextBox20.DataType = GetType(System.Nullable(Of Decimal))
        Me.C1TextBox20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1TextBox20.ErrorInfo.ErrorMessage = "Entrez la valeur en cm"
        Me.C1TextBox20.ErrorInfo.ErrorMessageCaption = "Erreur de saisie"
        Me.C1TextBox20.Location = New System.Drawing.Point(235, 244)
        Me.C1TextBox20.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.C1TextBox20.MaxLength = 7
        Me.C1TextBox20.Name = "C1TextBox20"
        Me.C1TextBox20.PostValidation.Inherit = CType(1, C1.Win.C1Input.PostValidationInheritFlags)
        Me.C1TextBox20.Size = New System.Drawing.Size(57, 18)
        Me.C1TextBox20.TabIndex = 23
        Me.C1TextBox20.Tag = Nothing
        '
        'C1TextBox21
        '
        Me.C1TextBox21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.C1TextBox21.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DcGarconDataContextBindingSource, "RetouchesVesteRaccVeste", True))
        Me.C1TextBox21.DataType = GetType(System.Nullable(Of Decimal))
        Me.C1TextBox21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1TextBox21.ErrorInfo.ErrorMessage = "Entrez la valeur en cm"
        Me.C1TextBox21.ErrorInfo.ErrorMessageCaption = "Erreur de saisie"
        Me.C1TextBox21.Location = New System.Drawing.Point(235, 222)
        Me.C1TextBox21.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.C1TextBox21.MaxLength = 7
        Me.C1TextBox21.Name = "C1TextBox21"
        Me.C1TextBox21.PostValidation.Inherit = CType(1, C1.Win.C1Input.PostValidationInheritFlags)
        Me.C1TextBox21.Size = New System.Drawing.Size(57, 18)
        Me.C1TextBox21.TabIndex = 21
        Me.C1TextBox21.Tag = Nothing
        '
        'C1TextBox22
        '
        Me.C1TextBox22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.C1TextBox22.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DcGarconDataContextBindingSource, "RetouchesVesteEpauletteGauche", True))
        Me.C1TextBox22.DataType = GetType(System.Nullable(Of Decimal))
        Me.C1TextBox22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1TextBox22.ErrorInfo.ErrorMessage = "Entrez la valeur en cm"
        Me.C1TextBox22.ErrorInfo.ErrorMessageCaption = "Erreur de saisie"
        Me.C1TextBox22.Location = New System.Drawing.Point(235, 200)
        Me.C1TextBox22.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.C1TextBox22.MaxLength = 7
        Me.C1TextBox22.Name = "C1TextBox22"
        Me.C1TextBox22.PostValidation.Inherit = CType(1, C1.Win.C1Input.PostValidationInheritFlags)
        Me.C1TextBox22.Size = New System.Drawing.Size(57, 18)
        Me.C1TextBox22.TabIndex = 19
        Me.C1TextBox22.Tag = Nothing
        '
        'C1TextBox23
        '
        Me.C1TextBox23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.C1TextBox23.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DcGarconDataContextBindingSource, "RetouchesVesteEpauletteDroite", True))
        Me.C1TextBox23.DataType = GetType(System.Nullable(Of Decimal))
        Me.C1TextBox23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1TextBox23.ErrorInfo.ErrorMessage = "Entrez la valeur en cm"
        Me.C1TextBox23.ErrorInfo.ErrorMessageCaption = "Erreur de saisie"
        Me.C1TextBox23.Location = New System.Drawing.Point(235, 178)
        Me.C1TextBox23.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.C1TextBox23.MaxLength = 7
        Me.C1TextBox23.Name = "C1TextBox23"
        Me.C1TextBox23.PostValidation.Inherit = CType(1, C1.Win.C1Input.PostValidationInheritFlags)
        Me.C1TextBox23.Size = New System.Drawing.Size(57, 18)
        Me.C1TextBox23.TabIndex = 17
        Me.C1TextBox23.Tag = Nothing
        '
        'C1TextBox27
        '
        Me.C1TextBox27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.C1TextBox27.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DcGarconDataContextBindingSource, "RetouchesVesteCintrageMilieuDos", True))
        Me.C1TextBox27.DataType = GetType(System.Nullable(Of Decimal))
        Me.C1TextBox27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1TextBox27.ErrorInfo.ErrorMessage = "Entrez la valeur en cm"
        Me.C1TextBox27.ErrorInfo.ErrorMessageCaption = "Erreur de saisie"
        Me.C1TextBox27.Location = New System.Drawing.Point(235, 112)
        Me.C1TextBox27.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.C1TextBox27.MaxLength = 7
        Me.C1TextBox27.Name = "C1TextBox27"
        Me.C1TextBox27.PostValidation.Inherit = CType(1, C1.Win.C1Input.PostValidationInheritFlags)
        Me.C1TextBox27.Size = New System.Drawing.Size(57, 18)
        Me.C1TextBox27.TabIndex = 11
        Me.C1TextBox27.Tag = Nothing
        '
        'C1TextBox28
        '
        Me.C1TextBox28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.C1TextBox28.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DcGarconDataContextBindingSource, "RetouchesVesteCintrageCote", True))
        Me.C1TextBox28.DataType = GetType(System.Nullable(Of Decimal))
        Me.C1TextBox28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1TextBox28.ErrorInfo.ErrorMessage = "Entrez la valeur en cm"
        Me.C1TextBox28.ErrorInfo.ErrorMessageCaption = "Erreur de saisie"
        Me.C1TextBox28.Location = New System.Drawing.Point(235, 90)
        Me.C1TextBox28.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.C1TextBox28.MaxLength = 7
        Me.C1TextBox28.Name = "C1TextBox28"
        Me.C1TextBox28.PostValidation.Inherit = CType(1, C1.Win.C1Input.PostValidationInheritFlags)
        Me.C1TextBox28.Size = New System.Drawing.Size(57, 18)
        Me.C1TextBox28.TabIndex = 9
        Me.C1TextBox28.Tag = Nothing
        '
        'C1TextBox29
        '
        Me.C1TextBox29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.C1TextBox29.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DcGarconDataContextBindingSource, "RetouchesVesteRallongeManche", True))
        Me.C1TextBox29.DataType = GetType(System.Nullable(Of Decimal))
        Me.C1TextBox29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1TextBox29.ErrorInfo.ErrorMessage = "Entrez la valeur en cm"
        Me.C1TextBox29.ErrorInfo.ErrorMessageCaption = "Erreur de saisie"
        Me.C1TextBox29.Location = New System.Drawing.Point(235, 68)
        Me.C1TextBox29.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.C1TextBox29.MaxLength = 7
        Me.C1TextBox29.Name = "C1TextBox29"
        Me.C1TextBox29.PostValidation.Inherit = CType(1, C1.Win.C1Input.PostValidationInheritFlags)
        Me.C1TextBox29.Size = New System.Drawing.Size(57, 18)
        Me.C1TextBox29.TabIndex = 7
        Me.C1TextBox29.Tag = Nothing
        '
        'C1TextBox30
        '
        Me.C1TextBox30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.C1TextBox30.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DcGarconDataContextBindingSource, "RetouchesVesteLongueurManche", True))
        Me.C1TextBox30.DataType = GetType(System.Nullable(Of Decimal))
        Me.C1TextBox30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1TextBox30.ErrorInfo.ErrorMessage = "Entrez la valeur en cm"
        Me.C1TextBox30.ErrorInfo.ErrorMessageCaption = "Erreur de saisie"
        Me.C1TextBox30.Location = New System.Drawing.Point(235, 46)
        Me.C1TextBox30.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.C1TextBox30.MaxLength = 7
        Me.C1TextBox30.Name = "C1TextBox30"
        Me.C1TextBox30.PostValidation.Inherit = CType(1, C1.Win.C1Input.PostValidationInheritFlags)
        Me.C1TextBox30.Size = New System.Drawing.Size(57, 18)
        Me.C1TextBox30.TabIndex = 5
        Me.C1TextBox30.Tag = Nothing
        '
        'C1TextBox31
        '
        Me.C1TextBox31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.C1TextBox31.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DcGarconDataContextBindingSource, "RetouchesVesteRaccMancheSansBouton", True))
        Me.C1TextBox31.DataType = GetType(System.Nullable(Of Decimal))
        Me.C1TextBox31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1TextBox31.ErrorInfo.ErrorMessage = "Entrez la valeur en cm"
        Me.C1TextBox31.ErrorInfo.ErrorMessageCaption = "Erreur de saisie"
        Me.C1TextBox31.Location = New System.Drawing.Point(235, 24)
        Me.C1TextBox31.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.C1TextBox31.MaxLength = 7
        Me.C1TextBox31.Name = "C1TextBox31"
        Me.C1TextBox31.PostValidation.Inherit = CType(1, C1.Win.C1Input.PostValidationInheritFlags)
        Me.C1TextBox31.Size = New System.Drawing.Size(57, 18)
        Me.C1TextBox31.TabIndex = 3
        Me.C1TextBox31.Tag = Nothing
        '
        'C1TextBox32
        '
        Me.C1TextBox32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.C1TextBox32.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DcGarconDataContextBindingSource, "RetouchesVesteRaccMancheBouton", True))
        Me.C1TextBox32.DataType = GetType(System.Nullable(Of Decimal))
        Me.C1TextBox32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1TextBox32.ErrorInfo.ErrorMessage = "Entrez la valeur en cm"
        Me.C1TextBox32.ErrorInfo.ErrorMessageCaption = "Erreur de saisie"
        Me.C1TextBox32.Location = New System.Drawing.Point(235, 2)
        Me.C1TextBox32.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.C1TextBox32.MaxLength = 7
        Me.C1TextBox32.Name = "C1TextBox32"
        Me.C1TextBox32.PostValidation.Inherit = CType(1, C1.Win.C1Input.PostValidationInheritFlags)
        Me.C1TextBox32.Size = New System.Drawing.Size(57, 18)
        Me.C1TextBox32.TabIndex = 1
        Me.C1TextBox32.Tag = Nothing
        '
        'CheckBox8
        '
        Me.CheckBox8.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DcGarconDataContextBindingSource, "IsRetouchesPantalonBasSimple", True))
        Me.CheckBox8.Location = New System.Drawing.Point(2, 2)
        Me.CheckBox8.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(76, 17)
        Me.CheckBox8.TabIndex = 0
        Me.CheckBox8.Text = "Bas simple"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'CheckBox9
        '
        Me.CheckBox9.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DcGarconDataContextBindingSource, "IsRetouchesPantalonBasRevers", True))
        Me.CheckBox9.Location = New System.Drawing.Point(2, 24)
        Me.CheckBox9.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(76, 17)
        Me.CheckBox9.TabIndex = 2
        Me.CheckBox9.Text = "Bas revers"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'CheckBox10
        '
        Me.CheckBox10.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DcGarconDataContextBindingSource, "IsRetouchesPantalonEntrejambe", True))
        Me.CheckBox10.Location = New System.Drawing.Point(2, 46)
        Me.CheckBox10.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(79, 17)
        Me.CheckBox10.TabIndex = 4
        Me.CheckBox10.Text = "Entrejambe"
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'CheckBox11
        '
        Me.CheckBox11.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CheckBox11.AutoSize = True
        Me.CheckBox11.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DcGarconDataContextBindingSource, "IsRetouchesPantalonReprUniqTaille", True))
        Me.CheckBox11.Location = New System.Drawing.Point(2, 68)
        Me.CheckBox11.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(158, 17)
        Me.CheckBox11.TabIndex = 6
        Me.CheckBox11.Text = "Reprendre uniquement taille"
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'CheckBox12
        '
        Me.CheckBox12.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CheckBox12.AutoSize = True
        Me.CheckBox12.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DcGarconDataContextBindingSource, "IsRetouchesPantalonReprUniqBassin", True))
        Me.CheckBox12.Location = New System.Drawing.Point(2, 90)
        Me.CheckBox12.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(167, 17)
        Me.CheckBox12.TabIndex = 8
        Me.CheckBox12.Text = "Reprendre uniquement bassin"
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'CheckBox13
        '
        Me.CheckBox13.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CheckBox13.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DcGarconDataContextBindingSource, "IsRetouchesPantalonReprTailleEtBassin", True))
        Me.CheckBox13.Location = New System.Drawing.Point(2, 112)
        Me.CheckBox13.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(143, 18)
        Me.CheckBox13.TabIndex = 10
        Me.CheckBox13.Text = "Reprendre taille bassin"
        Me.CheckBox13.UseVisualStyleBackColor = True
        '
        'CheckBox15
        '
        Me.CheckBox15.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CheckBox15.AutoSize = True
        Me.CheckBox15.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DcGarconDataContextBindingSource, "IsRetouchesPantalonRelachTailleEtBassin", True))
        Me.CheckBox15.Location = New System.Drawing.Point(2, 134)
        Me.CheckBox15.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Size = New System.Drawing.Size(126, 17)
        Me.CheckBox15.TabIndex = 12
        Me.CheckBox15.Text = "Relâcher taille bassin"
        Me.CheckBox15.UseVisualStyleBackColor = True
        '
        'CheckBox16
        '
        Me.CheckBox16.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CheckBox16.AutoSize = True
        Me.CheckBox16.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DcGarconDataContextBindingSource, "IsRetouchesPantalonRelachUniqTaille", True))
        Me.CheckBox16.Location = New System.Drawing.Point(2, 156)
        Me.CheckBox16.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Size = New System.Drawing.Size(151, 17)
        Me.CheckBox16.TabIndex = 14
        Me.CheckBox16.Text = "Relâcher uniquement taille"
        Me.CheckBox16.UseVisualStyleBackColor = True
        '
        'CheckBox17
        '
        Me.CheckBox17.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CheckBox17.AutoSize = True
        Me.CheckBox17.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DcGarconDataContextBindingSource, "IsRetouchesPantalonRelachUniqBassin", True))
        Me.CheckBox17.Location = New System.Drawing.Point(2, 178)
        Me.CheckBox17.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Size = New System.Drawing.Size(160, 17)
        Me.CheckBox17.TabIndex = 16
        Me.CheckBox17.Text = "Relâcher uniquement bassin"
        Me.CheckBox17.UseVisualStyleBackColor = True
        '
        'CheckBox18
        '
        Me.CheckBox18.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CheckBox18.AutoSize = True
        Me.CheckBox18.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DcGarconDataContextBindingSource, "IsRetouchesPantalonCreuserFond", True))
        Me.CheckBox18.Location = New System.Drawing.Point(2, 200)
        Me.CheckBox18.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Size = New System.Drawing.Size(97, 17)
        Me.CheckBox18.TabIndex = 18
        Me.CheckBox18.Text = "Creuser le fond"
        Me.CheckBox18.UseVisualStyleBackColor = True
        '
        'CheckBox19
        '
        Me.CheckBox19.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CheckBox19.AutoSize = True
        Me.CheckBox19.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DcGarconDataContextBindingSource, "IsRetouchesPantalonRelachPointe", True))
        Me.CheckBox19.Location = New System.Drawing.Point(2, 222)
        Me.CheckBox19.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Size = New System.Drawing.Size(112, 17)
        Me.CheckBox19.TabIndex = 20
        Me.CheckBox19.Text = "Relâcher la pointe"
        Me.CheckBox19.UseVisualStyleBackColor = True
        '
        'CheckBox14
        '
        Me.CheckBox14.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CheckBox14.AutoSize = True
        Me.CheckBox14.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DcGarconDataContextBindingSource, "IsRetouchesPantalonRetressisBas", True))
        Me.CheckBox14.Location = New System.Drawing.Point(2, 266)
        Me.CheckBox14.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(134, 17)
        Me.CheckBox14.TabIndex = 24
        Me.CheckBox14.Text = "Rétrécissement du bas"
        Me.CheckBox14.UseVisualStyleBackColor = True
        '
        'CheckBox20
        '
        Me.CheckBox20.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CheckBox20.AutoSize = True
        Me.CheckBox20.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DcGarconDataContextBindingSource, "IsRetouchesPantalonReprCoteJambe", True))
        Me.CheckBox20.Location = New System.Drawing.Point(2, 244)
        Me.CheckBox20.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Size = New System.Drawing.Size(146, 17)
        Me.CheckBox20.TabIndex = 22
        Me.CheckBox20.Text = "Reprendre côté de jambe"
        Me.CheckBox20.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.TableLayoutPanel1)
        Me.GroupBox4.Location = New System.Drawing.Point(9, 268)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.GroupBox4.Size = New System.Drawing.Size(235, 375)
        Me.GroupBox4.TabIndex = 2
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Retouches effectuées pantalon"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 173.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 58.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.C1TextBox19, 1, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckBox2, 0, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckBox8, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.C1TextBox15, 1, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckBox1, 0, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.C1TextBox16, 1, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckBox14, 0, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.C1TextBox17, 1, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckBox20, 0, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.C1TextBox18, 1, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.C1TextBox12, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckBox9, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckBox19, 0, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckBox10, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckBox18, 0, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.C1TextBox10, 1, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckBox11, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.C1TextBox11, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckBox17, 0, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.C1TextBox9, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckBox16, 0, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.C1TextBox8, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckBox15, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.C1TextBox7, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckBox13, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckBox12, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.C1TextBox13, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.C1TextBox14, 1, 4)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(2, 15)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 18
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(231, 358)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TableLayoutPanel2)
        Me.GroupBox2.Location = New System.Drawing.Point(251, 311)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.GroupBox2.Size = New System.Drawing.Size(298, 330)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Retouches effectuées veste"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 3
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 133.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 55.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.C1TextBox24, 2, 13)
        Me.TableLayoutPanel2.Controls.Add(Me.CheckBox26, 0, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.CheckBox25, 0, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.C1TextBox20, 2, 11)
        Me.TableLayoutPanel2.Controls.Add(Me.CheckBox4, 0, 12)
        Me.TableLayoutPanel2.Controls.Add(Me.CheckBox3, 1, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.C1TextBox21, 2, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.CheckBox24, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.C1TextBox22, 2, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.CheckBox7, 0, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.C1TextBox23, 2, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.CheckBox23, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.CheckBox5, 1, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.CheckBox22, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.CheckBox6, 0, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.C1TextBox27, 2, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.CheckBox21, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.C1TextBox28, 2, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.CheckBox27, 0, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.CheckBox28, 0, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.CheckBox29, 0, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.C1TextBox29, 2, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.CheckBox30, 0, 11)
        Me.TableLayoutPanel2.Controls.Add(Me.C1TextBox30, 2, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.CheckBox32, 0, 13)
        Me.TableLayoutPanel2.Controls.Add(Me.C1TextBox31, 2, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.C1TextBox32, 2, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(2, 15)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 15
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 13.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(294, 313)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'CheckBox26
        '
        Me.CheckBox26.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CheckBox26.AutoSize = True
        Me.TableLayoutPanel2.SetColumnSpan(Me.CheckBox26, 2)
        Me.CheckBox26.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DcGarconDataContextBindingSource, "IsRetouchesVesteCintrageMilieuDos", True))
        Me.CheckBox26.Location = New System.Drawing.Point(2, 112)
        Me.CheckBox26.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.CheckBox26.Name = "CheckBox26"
        Me.CheckBox26.Size = New System.Drawing.Size(129, 17)
        Me.CheckBox26.TabIndex = 10
        Me.CheckBox26.Text = "Cintrage milieu de dos"
        Me.CheckBox26.UseVisualStyleBackColor = True
        '
        'CheckBox25
        '
        Me.CheckBox25.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CheckBox25.AutoSize = True
        Me.TableLayoutPanel2.SetColumnSpan(Me.CheckBox25, 2)
        Me.CheckBox25.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DcGarconDataContextBindingSource, "IsRetouchesVesteCintrageCote", True))
        Me.CheckBox25.Location = New System.Drawing.Point(2, 90)
        Me.CheckBox25.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.Size = New System.Drawing.Size(89, 17)
        Me.CheckBox25.TabIndex = 8
        Me.CheckBox25.Text = "Cintrage côté"
        Me.CheckBox25.UseVisualStyleBackColor = True
        '
        'CheckBox24
        '
        Me.CheckBox24.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CheckBox24.AutoSize = True
        Me.TableLayoutPanel2.SetColumnSpan(Me.CheckBox24, 2)
        Me.CheckBox24.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DcGarconDataContextBindingSource, "IsRetouchesVesteRallongeManche", True))
        Me.CheckBox24.Location = New System.Drawing.Point(2, 68)
        Me.CheckBox24.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.Size = New System.Drawing.Size(117, 17)
        Me.CheckBox24.TabIndex = 6
        Me.CheckBox24.Text = "Rallonger manches"
        Me.CheckBox24.UseVisualStyleBackColor = True
        '
        'CheckBox23
        '
        Me.CheckBox23.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CheckBox23.AutoSize = True
        Me.TableLayoutPanel2.SetColumnSpan(Me.CheckBox23, 2)
        Me.CheckBox23.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DcGarconDataContextBindingSource, "IsRetouchesVesteLongueurManche", True))
        Me.CheckBox23.Location = New System.Drawing.Point(2, 46)
        Me.CheckBox23.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.Size = New System.Drawing.Size(127, 17)
        Me.CheckBox23.TabIndex = 4
        Me.CheckBox23.Text = "Longueur de manche"
        Me.CheckBox23.UseVisualStyleBackColor = True
        '
        'CheckBox22
        '
        Me.CheckBox22.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CheckBox22.AutoSize = True
        Me.TableLayoutPanel2.SetColumnSpan(Me.CheckBox22, 2)
        Me.CheckBox22.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DcGarconDataContextBindingSource, "IsRetouchesVesteRaccMancheSansBouton", True))
        Me.CheckBox22.Location = New System.Drawing.Point(2, 24)
        Me.CheckBox22.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.Size = New System.Drawing.Size(213, 17)
        Me.CheckBox22.TabIndex = 2
        Me.CheckBox22.Text = "Raccourcir manches sans boutonnières"
        Me.CheckBox22.UseVisualStyleBackColor = True
        '
        'CheckBox21
        '
        Me.CheckBox21.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CheckBox21.AutoSize = True
        Me.TableLayoutPanel2.SetColumnSpan(Me.CheckBox21, 2)
        Me.CheckBox21.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DcGarconDataContextBindingSource, "IsRetouchesVesteRaccMancheBouton", True))
        Me.CheckBox21.Location = New System.Drawing.Point(2, 2)
        Me.CheckBox21.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.Size = New System.Drawing.Size(215, 17)
        Me.CheckBox21.TabIndex = 0
        Me.CheckBox21.Text = "Raccourcir manches avec boutonnières"
        Me.CheckBox21.UseVisualStyleBackColor = True
        '
        'CheckBox27
        '
        Me.CheckBox27.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CheckBox27.AutoSize = True
        Me.TableLayoutPanel2.SetColumnSpan(Me.CheckBox27, 2)
        Me.CheckBox27.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DcGarconDataContextBindingSource, "IsRetouchesVesteEpauletteDroite", True))
        Me.CheckBox27.Location = New System.Drawing.Point(2, 178)
        Me.CheckBox27.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.CheckBox27.Name = "CheckBox27"
        Me.CheckBox27.Size = New System.Drawing.Size(100, 17)
        Me.CheckBox27.TabIndex = 16
        Me.CheckBox27.Text = "Epaulette droite"
        Me.CheckBox27.UseVisualStyleBackColor = True
        '
        'CheckBox28
        '
        Me.CheckBox28.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CheckBox28.AutoSize = True
        Me.TableLayoutPanel2.SetColumnSpan(Me.CheckBox28, 2)
        Me.CheckBox28.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DcGarconDataContextBindingSource, "IsRetouchesVesteEpauletteGauche", True))
        Me.CheckBox28.Location = New System.Drawing.Point(2, 200)
        Me.CheckBox28.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.CheckBox28.Name = "CheckBox28"
        Me.CheckBox28.Size = New System.Drawing.Size(110, 17)
        Me.CheckBox28.TabIndex = 18
        Me.CheckBox28.Text = "Epaulette gauche"
        Me.CheckBox28.UseVisualStyleBackColor = True
        '
        'CheckBox29
        '
        Me.CheckBox29.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CheckBox29.AutoSize = True
        Me.TableLayoutPanel2.SetColumnSpan(Me.CheckBox29, 2)
        Me.CheckBox29.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DcGarconDataContextBindingSource, "IsRetouchesVesteRaccVeste", True))
        Me.CheckBox29.Location = New System.Drawing.Point(2, 222)
        Me.CheckBox29.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.CheckBox29.Name = "CheckBox29"
        Me.CheckBox29.Size = New System.Drawing.Size(118, 17)
        Me.CheckBox29.TabIndex = 20
        Me.CheckBox29.Text = "Raccourcir la veste"
        Me.CheckBox29.UseVisualStyleBackColor = True
        '
        'CheckBox30
        '
        Me.CheckBox30.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CheckBox30.AutoSize = True
        Me.TableLayoutPanel2.SetColumnSpan(Me.CheckBox30, 2)
        Me.CheckBox30.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DcGarconDataContextBindingSource, "IsRetouchesVesteHauteurMilieuDos", True))
        Me.CheckBox30.Location = New System.Drawing.Point(2, 244)
        Me.CheckBox30.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.CheckBox30.Name = "CheckBox30"
        Me.CheckBox30.Size = New System.Drawing.Size(128, 17)
        Me.CheckBox30.TabIndex = 22
        Me.CheckBox30.Text = "Hauteur milieu de dos"
        Me.CheckBox30.UseVisualStyleBackColor = True
        '
        'CheckBox32
        '
        Me.CheckBox32.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CheckBox32.AutoSize = True
        Me.TableLayoutPanel2.SetColumnSpan(Me.CheckBox32, 2)
        Me.CheckBox32.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DcGarconDataContextBindingSource, "IsRetouchesVesteCintrageGilet", True))
        Me.CheckBox32.Location = New System.Drawing.Point(2, 288)
        Me.CheckBox32.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.CheckBox32.Name = "CheckBox32"
        Me.CheckBox32.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox32.TabIndex = 25
        Me.CheckBox32.Text = "Cintrage gilet"
        Me.CheckBox32.UseVisualStyleBackColor = True
        '
        'CheckBox31
        '
        Me.CheckBox31.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CheckBox31.AutoSize = True
        Me.CheckBox31.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DcGarconDataContextBindingSource, "IsClientDepareille", True))
        Me.CheckBox31.Location = New System.Drawing.Point(9, 658)
        Me.CheckBox31.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.CheckBox31.Name = "CheckBox31"
        Me.CheckBox31.Size = New System.Drawing.Size(100, 17)
        Me.CheckBox31.TabIndex = 4
        Me.CheckBox31.Text = "Client dépareillé"
        Me.CheckBox31.UseVisualStyleBackColor = True
        '
        'CheckBox33
        '
        Me.CheckBox33.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CheckBox33.AutoSize = True
        Me.CheckBox33.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DcGarconDataContextBindingSource, "IsClubRuby", True))
        Me.CheckBox33.Location = New System.Drawing.Point(144, 658)
        Me.CheckBox33.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.CheckBox33.Name = "CheckBox33"
        Me.CheckBox33.Size = New System.Drawing.Size(75, 17)
        Me.CheckBox33.TabIndex = 5
        Me.CheckBox33.Text = "Club Ruby"
        Me.CheckBox33.UseVisualStyleBackColor = True
        '
        'CheckBox34
        '
        Me.CheckBox34.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CheckBox34.AutoSize = True
        Me.CheckBox34.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DcGarconDataContextBindingSource, "IsValideAnthony", True))
        Me.CheckBox34.Location = New System.Drawing.Point(285, 658)
        Me.CheckBox34.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.CheckBox34.Name = "CheckBox34"
        Me.CheckBox34.Size = New System.Drawing.Size(115, 17)
        Me.CheckBox34.TabIndex = 6
        Me.CheckBox34.Text = "Validé par Bertrand"
        Me.CheckBox34.UseVisualStyleBackColor = True
        '
        'frmFidelGarcon
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btCancel
        Me.ClientSize = New System.Drawing.Size(556, 711)
        Me.Controls.Add(Me.CheckBox34)
        Me.Controls.Add(Me.CheckBox33)
        Me.Controls.Add(Me.CheckBox31)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.gbMorpho)
        Me.Controls.Add(Me.btCancel)
        Me.Controls.Add(Me.btOK)
        Me.Name = "frmFidelGarcon"
        Me.Text = "Informations Fidélité Garçon"
        Me.gbMorpho.ResumeLayout(False)
        Me.gbMorpho.PerformLayout()
        CType(Me.DcGarconDataContextBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbPoids, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbTourPoitrine, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbTourTaille, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbTaille, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.C1TextBox25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1TextBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1TextBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1TextBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1TextBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1TextBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1TextBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1TextBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1TextBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1TextBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1TextBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1TextBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1TextBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1TextBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1TextBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1TextBox27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1TextBox28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1TextBox29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1TextBox30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1TextBox31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1TextBox32, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DcGarconDataContextBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents btOK As System.Windows.Forms.Button
    Friend WithEvents btCancel As System.Windows.Forms.Button
    Friend WithEvents gbMorpho As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents tbPoids As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents tbTourPoitrine As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tbTourTaille As C1.Win.C1Input.C1TextBox
    Friend WithEvents tbTaille As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cbEpaule As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cbCuisse As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cbBassin As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents cbCoupeVeste1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents cbCoupeVeste2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents cbTailleChemiseOpt As System.Windows.Forms.ComboBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents cbCoupePantalon As System.Windows.Forms.ComboBox
    Friend WithEvents C1TextBox1 As C1.Win.C1Input.C1TextBox
    Friend WithEvents C1TextBox2 As C1.Win.C1Input.C1TextBox
    Friend WithEvents C1TextBox3 As C1.Win.C1Input.C1TextBox
    Friend WithEvents C1TextBox4 As C1.Win.C1Input.C1TextBox
    Friend WithEvents C1TextBox6 As C1.Win.C1Input.C1TextBox
    Friend WithEvents C1TextBox5 As C1.Win.C1Input.C1TextBox
    Friend WithEvents C1TextBox7 As C1.Win.C1Input.C1TextBox
    Friend WithEvents C1TextBox8 As C1.Win.C1Input.C1TextBox
    Friend WithEvents C1TextBox9 As C1.Win.C1Input.C1TextBox
    Friend WithEvents C1TextBox12 As C1.Win.C1Input.C1TextBox
    Friend WithEvents C1TextBox19 As C1.Win.C1Input.C1TextBox
    Friend WithEvents C1TextBox15 As C1.Win.C1Input.C1TextBox
    Friend WithEvents C1TextBox16 As C1.Win.C1Input.C1TextBox
    Friend WithEvents C1TextBox17 As C1.Win.C1Input.C1TextBox
    Friend WithEvents C1TextBox18 As C1.Win.C1Input.C1TextBox
    Friend WithEvents C1TextBox13 As C1.Win.C1Input.C1TextBox
    Friend WithEvents C1TextBox14 As C1.Win.C1Input.C1TextBox
    Friend WithEvents C1TextBox11 As C1.Win.C1Input.C1TextBox
    Friend WithEvents C1TextBox10 As C1.Win.C1Input.C1TextBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents C1TextBox24 As C1.Win.C1Input.C1TextBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents C1TextBox20 As C1.Win.C1Input.C1TextBox
    Friend WithEvents C1TextBox21 As C1.Win.C1Input.C1TextBox
    Friend WithEvents C1TextBox22 As C1.Win.C1Input.C1TextBox
    Friend WithEvents C1TextBox23 As C1.Win.C1Input.C1TextBox
    Friend WithEvents C1TextBox27 As C1.Win.C1Input.C1TextBox
    Friend WithEvents C1TextBox28 As C1.Win.C1Input.C1TextBox
    Friend WithEvents C1TextBox29 As C1.Win.C1Input.C1TextBox
    Friend WithEvents C1TextBox30 As C1.Win.C1Input.C1TextBox
    Friend WithEvents C1TextBox31 As C1.Win.C1Input.C1TextBox
    Friend WithEvents C1TextBox32 As C1.Win.C1Input.C1TextBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox15 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox16 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox17 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox18 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox19 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox20 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox14 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents CheckBox26 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox25 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox24 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox23 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox22 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox21 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox27 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox28 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox29 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox30 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox32 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox31 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox33 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox34 As System.Windows.Forms.CheckBox
    Friend WithEvents C1TextBox25 As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents cbCoupePantalon2 As System.Windows.Forms.ComboBox

End Class
