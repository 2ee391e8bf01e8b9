Imports System
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel



''' <summary>
''' One row of dbo.GARCON_Fidel per loyalty card. No column gives a Name, so each property maps
''' to the column of the same name, and renaming a property changes the column it reads and
''' writes. Every setter follows the same order: compare, announce the coming change, write the
''' field, announce the change.
''' </summary>
<Table(Name:="dbo.GARCON_Fidel")> _
Public Class GARCON_Fidel
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	
	''' <summary>
	''' One shared instance with an empty name serves every setter, so no argument object is
	''' built per set. The change tracker only needs to know that some value of this row is
	''' about to change, not which one. PropertyChanging handlers therefore cannot tell which
	''' property is changing; the name arrives only with PropertyChanged.
	''' </summary>
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	''' <summary>
	''' When LINQ to SQL loads a row it fills these fields directly through the Storage names,
	''' so loading raises no events. Each field name must stay in step with the Storage string
	''' on its property.
	''' </summary>
	Private _idCarteFidel As Integer
	
	''' <summary>
	''' Holds taille between a load and a save. Like every Nullable(Of Short) field here, it stays
	''' Nothing on a new instance until the setter runs. A NULL in the column loads back as Nothing,
	''' not 0, so readers must handle both a number and Nothing.
	''' </summary>
	Private _taille As System.Nullable(Of Short)
	
	Private _poids As System.Nullable(Of Short)
	
	''' <summary>
	''' _tourPoitrine and _tourTaille are separate from each other and from the Taille sizes further
	''' down. Each setter in the class assigns only its own field, so changing one measurement never
	''' moves another.
	''' </summary>
	Private _tourPoitrine As System.Nullable(Of Short)
	
	Private _tourTaille As System.Nullable(Of Short)
	
	Private _Epaule As Integer
	
	Private _Bassin As Integer
	
	Private _Cuisse As Integer
	
	''' <summary>
	''' Cut and size come in pairs: CoupeVeste1 with TailleVeste1, CoupeVeste2 with TailleVeste2,
	''' CoupePantalon with TaillePantalon, and CoupePantalon2 with TaillePantalon2 near the end.
	''' Nothing in the class ties the two halves of a pair together. Each half is compared, notified
	''' and saved on its own.
	''' </summary>
	Private _CoupeVeste1 As Integer
	
	Private _TailleVeste1 As System.Nullable(Of Short)
	
	Private _CoupeVeste2 As Integer
	
	Private _TailleVeste2 As System.Nullable(Of Short)
	
	Private _CoupePantalon As Integer
	
	Private _TaillePantalon As System.Nullable(Of Short)
	
	''' <summary>
	''' _TailleGiletOpt, _TailleVesteSportOpt and _TaillePantalonSportOpt start as Nothing, while
	''' _TailleChemiseOpt starts as 0. So a new instance already differs between these two groups of
	''' Opt sizes before anything is assigned.
	''' </summary>
	Private _TailleGiletOpt As System.Nullable(Of Short)
	
	Private _TailleVesteSportOpt As System.Nullable(Of Short)
	
	Private _TaillePantalonSportOpt As System.Nullable(Of Short)
	
	Private _TailleChemiseOpt As Integer
	
	''' <summary>
	''' First of 13 trousers amounts, running from _RetouchesPantalonBasRevers to
	''' _RetouchesPantalonRetressisBas. Each of the 13 has an Is flag with the same suffix further
	''' down, declared in the same order.
	''' </summary>
	Private _RetouchesPantalonBasRevers As System.Nullable(Of Decimal)
	
	Private _RetouchesPantalonBasSimple As System.Nullable(Of Decimal)
	
	Private _RetouchesPantalonEntrejambe As System.Nullable(Of Decimal)
	
	''' <summary>
	''' _RetouchesPantalonReprUniqTaille, _RetouchesPantalonReprUniqBassin and
	''' _RetouchesPantalonReprTailleEtBassin are three separate columns. The class lets all three
	''' hold amounts at once. The three Relach fields below work the same way.
	''' </summary>
	Private _RetouchesPantalonReprUniqTaille As System.Nullable(Of Decimal)
	
	Private _RetouchesPantalonReprUniqBassin As System.Nullable(Of Decimal)
	
	Private _RetouchesPantalonReprTailleEtBassin As System.Nullable(Of Decimal)
	
	Private _RetouchesPantalonRelachUniqTaille As System.Nullable(Of Decimal)
	
	Private _RetouchesPantalonRelachUniqBassin As System.Nullable(Of Decimal)
	
	Private _RetouchesPantalonRelachTailleEtBassin As System.Nullable(Of Decimal)
	
	Private _RetouchesPantalonCreuserFond As System.Nullable(Of Decimal)
	
	Private _RetouchesPantalonRelachPointe As System.Nullable(Of Decimal)
	
	Private _RetouchesPantalonReprCoteJambe As System.Nullable(Of Decimal)
	
	Private _RetouchesPantalonRetressisBas As System.Nullable(Of Decimal)
	
	''' <summary>
	''' This and RetouchesPantalonEnleverSacPoches, like the Boolean Veste requests, are yes/no
	''' requests with no amount and no Is flag.
	''' </summary>
	Private _RetouchesPantalonRenfort As System.Nullable(Of Boolean)
	
	Private _RetouchesPantalonEnleverSacPoches As System.Nullable(Of Boolean)
	
	''' <summary>
	''' First of 11 Veste amounts, from _RetouchesVesteRaccMancheBouton to
	''' _RetouchesVesteCintrageGilet. Together with the 13 trousers amounts, they are the 24 values
	''' that each have an Is flag of the same suffix.
	''' </summary>
	Private _RetouchesVesteRaccMancheBouton As System.Nullable(Of Decimal)
	
	Private _RetouchesVesteRaccMancheSansBouton As System.Nullable(Of Decimal)
	
	Private _RetouchesVesteLongueurManche As System.Nullable(Of Decimal)
	
	Private _RetouchesVesteRallongeManche As System.Nullable(Of Decimal)
	
	Private _RetouchesVesteCintrageCote As System.Nullable(Of Decimal)
	
	Private _RetouchesVesteCintrageMilieuDos As System.Nullable(Of Decimal)
	
	''' <summary>
	''' _RetouchesVesteRelacherFentes and _RetouchesVesteFermerFentes are separate Bit columns, and
	''' nothing here stops both from being True at once. Each setter looks only at its own field, so
	''' any rule between them is up to the caller.
	''' </summary>
	Private _RetouchesVesteRelacherFentes As System.Nullable(Of Boolean)
	
	Private _RetouchesVesteFermerFentes As System.Nullable(Of Boolean)
	
	Private _RetouchesVestePliCol As System.Nullable(Of Boolean)
	
	Private _RetouchesVesteReprendreCol As System.Nullable(Of Boolean)
	
	''' <summary>
	''' Droite and Gauche are kept as two amounts with two columns. One can be Nothing while the
	''' other holds a value, and setting one never copies into the other.
	''' </summary>
	Private _RetouchesVesteEpauletteDroite As System.Nullable(Of Decimal)
	
	Private _RetouchesVesteEpauletteGauche As System.Nullable(Of Decimal)
	
	Private _RetouchesVesteRaccVeste As System.Nullable(Of Decimal)
	
	Private _RetouchesVesteHauteurMilieuDos As System.Nullable(Of Decimal)
	
	''' <summary>
	''' _RetouchesVesteSerrerRevers sits among the Decimal amounts but is a Boolean request. It is
	''' one of five, with RelacherFentes, FermerFentes, PliCol and ReprendreCol.
	''' </summary>
	Private _RetouchesVesteSerrerRevers As System.Nullable(Of Boolean)
	
	Private _RetouchesVesteCintrageGilet As System.Nullable(Of Decimal)
	
	''' <summary>
	''' Each of these flags shares its suffix with one of the Decimal amounts above. The Boolean
	''' requests above have no matching flag.
	''' </summary>
	Private _IsRetouchesPantalonBasRevers As System.Nullable(Of Boolean)
	
	Private _IsRetouchesPantalonBasSimple As System.Nullable(Of Boolean)
	
	Private _IsRetouchesPantalonEntrejambe As System.Nullable(Of Boolean)
	
	Private _IsRetouchesPantalonReprUniqTaille As System.Nullable(Of Boolean)
	
	Private _IsRetouchesPantalonReprUniqBassin As System.Nullable(Of Boolean)
	
	Private _IsRetouchesPantalonReprTailleEtBassin As System.Nullable(Of Boolean)
	
	Private _IsRetouchesPantalonRelachUniqTaille As System.Nullable(Of Boolean)
	
	Private _IsRetouchesPantalonRelachUniqBassin As System.Nullable(Of Boolean)
	
	Private _IsRetouchesPantalonRelachTailleEtBassin As System.Nullable(Of Boolean)
	
	Private _IsRetouchesPantalonCreuserFond As System.Nullable(Of Boolean)
	
	Private _IsRetouchesPantalonRelachPointe As System.Nullable(Of Boolean)
	
	Private _IsRetouchesPantalonReprCoteJambe As System.Nullable(Of Boolean)
	
	Private _IsRetouchesPantalonRetressisBas As System.Nullable(Of Boolean)
	
	''' <summary>
	''' The 11 Veste flags follow in the same order as the 11 Veste amounts, from RaccMancheBouton
	''' to CintrageGilet. Each flag is a separate nullable Bit column from its amount.
	''' </summary>
	Private _IsRetouchesVesteRaccMancheBouton As System.Nullable(Of Boolean)
	
	Private _IsRetouchesVesteRaccMancheSansBouton As System.Nullable(Of Boolean)
	
	Private _IsRetouchesVesteLongueurManche As System.Nullable(Of Boolean)
	
	Private _IsRetouchesVesteRallongeManche As System.Nullable(Of Boolean)
	
	Private _IsRetouchesVesteCintrageCote As System.Nullable(Of Boolean)
	
	Private _IsRetouchesVesteCintrageMilieuDos As System.Nullable(Of Boolean)
	
	Private _IsRetouchesVesteEpauletteDroite As System.Nullable(Of Boolean)
	
	Private _IsRetouchesVesteEpauletteGauche As System.Nullable(Of Boolean)
	
	Private _IsRetouchesVesteRaccVeste As System.Nullable(Of Boolean)
	
	Private _IsRetouchesVesteHauteurMilieuDos As System.Nullable(Of Boolean)
	
	Private _IsRetouchesVesteCintrageGilet As System.Nullable(Of Boolean)
	
	''' <summary>
	''' This flag and the two declared after it close the Is fields, but none of the three has a
	''' Retouches amount with the same suffix. Each is a nullable Bit column on its own.
	''' </summary>
	Private _IsClientDepareille As System.Nullable(Of Boolean)
	
	Private _IsClubRuby As System.Nullable(Of Boolean)
	
	Private _IsValideAnthony As System.Nullable(Of Boolean)
	
	''' <summary>
	''' _CoupePantalon2 and _TaillePantalon2 are declared after the flags, apart from
	''' _CoupePantalon. LINQ to SQL finds each field through the Storage name on its property, so
	''' declaration order has no effect on how columns map.
	''' </summary>
	Private _CoupePantalon2 As Integer
	
	Private _TaillePantalon2 As System.Nullable(Of Short)
	
	''' <summary>
	''' Fields keep their type defaults: the nullable ones start as Nothing and the Integer ones
	''' as 0. No column is preset.
	''' </summary>
	Public Sub New()
		' LINQ to SQL creates entities through this parameterless constructor when it materializes
		' query results, and only then fills the fields. Removing it, or replacing it with one
		' that needs arguments, would stop rows from loading.
		MyBase.New
	End Sub
	
	''' <summary>
	''' Key of the row. It is not generated by the database, so the caller must set it before
	''' inserting, and a new instance holds 0. LINQ to SQL does not allow the key of an entity
	''' it already tracks to change, so assign this only on new instances.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_idCarteFidel", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
	Public Property idCarteFidel() As Integer
		Get
			' Within one DataContext, rows are tracked by this key. Two queries that both return
			' the row with idCarteFidel 5 hand back the same object, so edits made through either
			' reference are a single set of changes.
			Return Me._idCarteFidel
		End Get
		Set
			' Plain = is enough here because Integer cannot be Nothing. Setting the value it
			' already holds raises no events, so a no-op set does not mark the row as
			' modified.
			If ((Me._idCarteFidel = value)  _
						= false) Then
				' The changing notification must come before the field is written. LINQ to SQL
				' keeps a copy of a tracked entity's current values as its originals on the
				' first PropertyChanging. If the field were written first, that copy would
				' already hold the new value, the change would not be detected and no UPDATE
				' would be sent.
				Me.SendPropertyChanging
				Me._idCarteFidel = value
				' Raised after the write, so handlers that read the property see the new
				' value. The name must match the property exactly, or listeners waiting for
				' that name will not refresh.
				Me.SendPropertyChanged("idCarteFidel")
			End If
		End Set
	End Property
	
	''' <summary>
	''' Short matches SmallInt, -32768 to 32767. Nothing is written as NULL.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_taille", DbType:="SmallInt")>  _
	Public Property taille() As System.Nullable(Of Short)
		Get
			' Nullable(Of Short) is a structure, so this returns a copy. Changing the copy in a
			' local never reaches the field; only the setter below changes the stored value and
			' raises the events.
			Return Me._taille
		End Get
		Set
			' Nullable.Equals is used instead of =, because VB's lifted = gives Nothing when
			' either side is Nothing, and If treats Nothing as False. With =, a change from
			' Nothing to 170, or from 170 back to Nothing, would skip the assignment silently.
			' Equals counts two Nothings as equal and Nothing against a value as different.
			If (Me._taille.Equals(value) = false) Then
				' A new instance that no DataContext has seen yet has no tracker subscribed.
				' Unless some other listener has subscribed, this call raises nothing and the
				' setter just writes the field.
				Me.SendPropertyChanging
				Me._taille = value
				' Example: with taille at 170, setting 172 makes Equals false. PropertyChanging
				' fires, the field becomes 172, and PropertyChanged fires with "taille". Setting
				' 172 again then does nothing at all.
				Me.SendPropertyChanged("taille")
			End If
		End Set
	End Property
	
	''' <summary>
	''' No column here sets UpdateCheck or IsVersion, so LINQ to SQL uses its default
	''' UpdateCheck.Always for every column. An UPDATE's WHERE clause then compares the original
	''' values of all mapped columns. If another writer changed any of them since this row was read,
	''' SubmitChanges raises ChangeConflictException.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_poids", DbType:="SmallInt")>  _
	Public Property poids() As System.Nullable(Of Short)
		Get
			Return Me._poids
		End Get
		Set
			' Only Short values reach this comparison. A caller that converts an Integer such as
			' 40000 gets an OverflowException during the conversion to Short, unless integer
			' overflow checks are turned off. So out-of-range values fail before any event is
			' raised.
			If (Me._poids.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._poids = value
				Me.SendPropertyChanged("poids")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_tourPoitrine", DbType:="SmallInt")>  _
	Public Property tourPoitrine() As System.Nullable(Of Short)
		Get
			Return Me._tourPoitrine
		End Get
		Set
			' A write of the value the field already holds is skipped, so the same value can be
			' assigned any number of times without raising events or adding the column to the next
			' save.
			If (Me._tourPoitrine.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._tourPoitrine = value
				Me.SendPropertyChanged("tourPoitrine")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_tourTaille", DbType:="SmallInt")>  _
	Public Property tourTaille() As System.Nullable(Of Short)
		Get
			Return Me._tourTaille
		End Get
		Set
			If (Me._tourTaille.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._tourTaille = value
				Me.SendPropertyChanged("tourTaille")
			End If
		End Set
	End Property
	
	''' <summary>
	''' Integer for an Int NOT NULL column, so it cannot hold an unknown value, and a new
	''' instance inserts 0 unless set. The same holds for Bassin, Cuisse, every Coupe property
	''' and TailleChemiseOpt.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Epaule", DbType:="Int NOT NULL")>  _
	Public Property Epaule() As Integer
		Get
			Return Me._Epaule
		End Get
		Set
			' Example: Epaule is 0 on a new instance. Setting 0 raises nothing and leaves the row
			' unmodified. Setting 42 raises PropertyChanging, writes 42, and then raises
			' PropertyChanged with "Epaule".
			If ((Me._Epaule = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._Epaule = value
				Me.SendPropertyChanged("Epaule")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Bassin", DbType:="Int NOT NULL")>  _
	Public Property Bassin() As Integer
		Get
			Return Me._Bassin
		End Get
		Set
			' A PropertyChanged handler that sets Bassin again from inside its own notification
			' re-enters this setter. If it assigns the value just written, the nested call returns
			' at once because the comparison finds no change.
			If ((Me._Bassin = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._Bassin = value
				Me.SendPropertyChanged("Bassin")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Cuisse", DbType:="Int NOT NULL")>  _
	Public Property Cuisse() As Integer
		Get
			Return Me._Cuisse
		End Get
		Set
			If ((Me._Cuisse = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._Cuisse = value
				Me.SendPropertyChanged("Cuisse")
			End If
		End Set
	End Property
	
	''' <summary>
	''' Each jacket preference is a cut plus a size, here and in CoupeVeste2/TailleVeste2. The
	''' cut is Int NOT NULL and the size is a nullable SmallInt, so a size can be missing while
	''' its cut cannot. A new instance has CoupeVeste2 = 0 and TailleVeste2 = Nothing.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CoupeVeste1", DbType:="Int NOT NULL")>  _
	Public Property CoupeVeste1() As Integer
		Get
			Return Me._CoupeVeste1
		End Get
		Set
			' Only the cut changes here; TailleVeste1 keeps its value. Clearing the pair therefore
			' takes two sets, and the cut can only go back to 0, never to Nothing.
			If ((Me._CoupeVeste1 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._CoupeVeste1 = value
				Me.SendPropertyChanged("CoupeVeste1")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TailleVeste1", DbType:="SmallInt")>  _
	Public Property TailleVeste1() As System.Nullable(Of Short)
		Get
			Return Me._TailleVeste1
		End Get
		Set
			If (Me._TailleVeste1.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._TailleVeste1 = value
				Me.SendPropertyChanged("TailleVeste1")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CoupeVeste2", DbType:="Int NOT NULL")>  _
	Public Property CoupeVeste2() As Integer
		Get
			Return Me._CoupeVeste2
		End Get
		Set
			If ((Me._CoupeVeste2 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._CoupeVeste2 = value
				Me.SendPropertyChanged("CoupeVeste2")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TailleVeste2", DbType:="SmallInt")>  _
	Public Property TailleVeste2() As System.Nullable(Of Short)
		Get
			Return Me._TailleVeste2
		End Get
		Set
			If (Me._TailleVeste2.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._TailleVeste2 = value
				Me.SendPropertyChanged("TailleVeste2")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CoupePantalon", DbType:="Int NOT NULL")>  _
	Public Property CoupePantalon() As Integer
		Get
			Return Me._CoupePantalon
		End Get
		Set
			' The first trousers pair and the CoupePantalon2/TaillePantalon2 pair use separate
			' columns and separate events. Changing one pair never changes the other or raises
			' events for it.
			If ((Me._CoupePantalon = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._CoupePantalon = value
				Me.SendPropertyChanged("CoupePantalon")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TaillePantalon", DbType:="SmallInt")>  _
	Public Property TaillePantalon() As System.Nullable(Of Short)
		Get
			Return Me._TaillePantalon
		End Get
		Set
			' TaillePantalon accepts Nothing even while CoupePantalon holds a nonzero cut. Such a
			' row saves with a NULL size next to that cut.
			If (Me._TaillePantalon.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._TaillePantalon = value
				Me.SendPropertyChanged("TaillePantalon")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TailleGiletOpt", DbType:="SmallInt")>  _
	Public Property TailleGiletOpt() As System.Nullable(Of Short)
		Get
			Return Me._TailleGiletOpt
		End Get
		Set
			' Code that treats all four Opt sizes alike has to test three of them for Nothing and
			' TailleChemiseOpt for 0. A single GetValueOrDefault pass fits only these three.
			If (Me._TailleGiletOpt.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._TailleGiletOpt = value
				Me.SendPropertyChanged("TailleGiletOpt")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TailleVesteSportOpt", DbType:="SmallInt")>  _
	Public Property TailleVesteSportOpt() As System.Nullable(Of Short)
		Get
			Return Me._TailleVesteSportOpt
		End Get
		Set
			If (Me._TailleVesteSportOpt.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._TailleVesteSportOpt = value
				Me.SendPropertyChanged("TailleVesteSportOpt")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TaillePantalonSportOpt", DbType:="SmallInt")>  _
	Public Property TaillePantalonSportOpt() As System.Nullable(Of Short)
		Get
			Return Me._TaillePantalonSportOpt
		End Get
		Set
			If (Me._TaillePantalonSportOpt.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._TaillePantalonSportOpt = value
				Me.SendPropertyChanged("TaillePantalonSportOpt")
			End If
		End Set
	End Property
	
	''' <summary>
	''' Unlike TailleGiletOpt, TailleVesteSportOpt and TaillePantalonSportOpt, which are
	''' nullable SmallInt, this one is Int NOT NULL and reads 0 rather than Nothing when unset.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TailleChemiseOpt", DbType:="Int NOT NULL")>  _
	Public Property TailleChemiseOpt() As Integer
		Get
			Return Me._TailleChemiseOpt
		End Get
		Set
			' Because the property is Integer, a caller cannot clear it. The nearest thing is
			' assigning 0, which is saved as 0 and not as NULL.
			If ((Me._TailleChemiseOpt = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._TailleChemiseOpt = value
				Me.SendPropertyChanged("TailleChemiseOpt")
			End If
		End Set
	End Property
	
	''' <summary>
	''' Decimal(6,2) allows at most four digits before the point and two after, so amounts run
	''' from -9999.99 to 9999.99. Nothing in the setter checks this range. A value such as 10000
	''' is accepted here and refused only when it is written to the database. Nothing is written
	''' as NULL.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RetouchesPantalonBasRevers", DbType:="Decimal(6,2)")>  _
	Public Property RetouchesPantalonBasRevers() As System.Nullable(Of Decimal)
		Get
			Return Me._RetouchesPantalonBasRevers
		End Get
		Set
			' Decimal equality ignores trailing zeros. With 1.5 stored, setting 1.50 counts as
			' no change and raises no events.
			If (Me._RetouchesPantalonBasRevers.Equals(value) = false) Then
				' Example: with 1.5 loaded, setting 2 and then 1.5 again raises the events twice.
				' The current value then matches the original copy the tracker kept, so this
				' column is left out of the UPDATE's SET list.
				Me.SendPropertyChanging
				Me._RetouchesPantalonBasRevers = value
				Me.SendPropertyChanged("RetouchesPantalonBasRevers")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RetouchesPantalonBasSimple", DbType:="Decimal(6,2)")>  _
	Public Property RetouchesPantalonBasSimple() As System.Nullable(Of Decimal)
		Get
			Return Me._RetouchesPantalonBasSimple
		End Get
		Set
			If (Me._RetouchesPantalonBasSimple.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._RetouchesPantalonBasSimple = value
				Me.SendPropertyChanged("RetouchesPantalonBasSimple")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RetouchesPantalonEntrejambe", DbType:="Decimal(6,2)")>  _
	Public Property RetouchesPantalonEntrejambe() As System.Nullable(Of Decimal)
		Get
			Return Me._RetouchesPantalonEntrejambe
		End Get
		Set
			If (Me._RetouchesPantalonEntrejambe.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._RetouchesPantalonEntrejambe = value
				Me.SendPropertyChanged("RetouchesPantalonEntrejambe")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RetouchesPantalonReprUniqTaille", DbType:="Decimal(6,2)")>  _
	Public Property RetouchesPantalonReprUniqTaille() As System.Nullable(Of Decimal)
		Get
			Return Me._RetouchesPantalonReprUniqTaille
		End Get
		Set
			If (Me._RetouchesPantalonReprUniqTaille.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._RetouchesPantalonReprUniqTaille = value
				Me.SendPropertyChanged("RetouchesPantalonReprUniqTaille")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RetouchesPantalonReprUniqBassin", DbType:="Decimal(6,2)")>  _
	Public Property RetouchesPantalonReprUniqBassin() As System.Nullable(Of Decimal)
		Get
			Return Me._RetouchesPantalonReprUniqBassin
		End Get
		Set
			If (Me._RetouchesPantalonReprUniqBassin.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._RetouchesPantalonReprUniqBassin = value
				Me.SendPropertyChanged("RetouchesPantalonReprUniqBassin")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RetouchesPantalonReprTailleEtBassin", DbType:="Decimal(6,2)")>  _
	Public Property RetouchesPantalonReprTailleEtBassin() As System.Nullable(Of Decimal)
		Get
			Return Me._RetouchesPantalonReprTailleEtBassin
		End Get
		Set
			If (Me._RetouchesPantalonReprTailleEtBassin.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._RetouchesPantalonReprTailleEtBassin = value
				Me.SendPropertyChanged("RetouchesPantalonReprTailleEtBassin")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RetouchesPantalonRelachUniqTaille", DbType:="Decimal(6,2)")>  _
	Public Property RetouchesPantalonRelachUniqTaille() As System.Nullable(Of Decimal)
		Get
			Return Me._RetouchesPantalonRelachUniqTaille
		End Get
		Set
			If (Me._RetouchesPantalonRelachUniqTaille.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._RetouchesPantalonRelachUniqTaille = value
				Me.SendPropertyChanged("RetouchesPantalonRelachUniqTaille")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RetouchesPantalonRelachUniqBassin", DbType:="Decimal(6,2)")>  _
	Public Property RetouchesPantalonRelachUniqBassin() As System.Nullable(Of Decimal)
		Get
			Return Me._RetouchesPantalonRelachUniqBassin
		End Get
		Set
			If (Me._RetouchesPantalonRelachUniqBassin.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._RetouchesPantalonRelachUniqBassin = value
				Me.SendPropertyChanged("RetouchesPantalonRelachUniqBassin")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RetouchesPantalonRelachTailleEtBassin", DbType:="Decimal(6,2)")>  _
	Public Property RetouchesPantalonRelachTailleEtBassin() As System.Nullable(Of Decimal)
		Get
			Return Me._RetouchesPantalonRelachTailleEtBassin
		End Get
		Set
			If (Me._RetouchesPantalonRelachTailleEtBassin.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._RetouchesPantalonRelachTailleEtBassin = value
				Me.SendPropertyChanged("RetouchesPantalonRelachTailleEtBassin")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RetouchesPantalonCreuserFond", DbType:="Decimal(6,2)")>  _
	Public Property RetouchesPantalonCreuserFond() As System.Nullable(Of Decimal)
		Get
			Return Me._RetouchesPantalonCreuserFond
		End Get
		Set
			If (Me._RetouchesPantalonCreuserFond.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._RetouchesPantalonCreuserFond = value
				Me.SendPropertyChanged("RetouchesPantalonCreuserFond")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RetouchesPantalonRelachPointe", DbType:="Decimal(6,2)")>  _
	Public Property RetouchesPantalonRelachPointe() As System.Nullable(Of Decimal)
		Get
			Return Me._RetouchesPantalonRelachPointe
		End Get
		Set
			If (Me._RetouchesPantalonRelachPointe.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._RetouchesPantalonRelachPointe = value
				Me.SendPropertyChanged("RetouchesPantalonRelachPointe")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RetouchesPantalonReprCoteJambe", DbType:="Decimal(6,2)")>  _
	Public Property RetouchesPantalonReprCoteJambe() As System.Nullable(Of Decimal)
		Get
			Return Me._RetouchesPantalonReprCoteJambe
		End Get
		Set
			If (Me._RetouchesPantalonReprCoteJambe.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._RetouchesPantalonReprCoteJambe = value
				Me.SendPropertyChanged("RetouchesPantalonReprCoteJambe")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RetouchesPantalonRetressisBas", DbType:="Decimal(6,2)")>  _
	Public Property RetouchesPantalonRetressisBas() As System.Nullable(Of Decimal)
		Get
			Return Me._RetouchesPantalonRetressisBas
		End Get
		Set
			If (Me._RetouchesPantalonRetressisBas.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._RetouchesPantalonRetressisBas = value
				Me.SendPropertyChanged("RetouchesPantalonRetressisBas")
			End If
		End Set
	End Property
	
	''' <summary>
	''' Bit mapped to Boolean? has three states: Nothing (NULL), False and True. Code that reads
	''' it must handle Nothing, for example with GetValueOrDefault.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RetouchesPantalonRenfort", DbType:="Bit")>  _
	Public Property RetouchesPantalonRenfort() As System.Nullable(Of Boolean)
		Get
			Return Me._RetouchesPantalonRenfort
		End Get
		Set
			' Equals tells Nothing apart from False. Clearing False to Nothing, or setting
			' False over Nothing, is a real change and raises both events.
			If (Me._RetouchesPantalonRenfort.Equals(value) = false) Then
				' As with the Decimal amounts, a save sends this column only when its current
				' value differs from the original copy. Nothing, False and True are three
				' different values in that test.
				Me.SendPropertyChanging
				Me._RetouchesPantalonRenfort = value
				Me.SendPropertyChanged("RetouchesPantalonRenfort")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RetouchesPantalonEnleverSacPoches", DbType:="Bit")>  _
	Public Property RetouchesPantalonEnleverSacPoches() As System.Nullable(Of Boolean)
		Get
			Return Me._RetouchesPantalonEnleverSacPoches
		End Get
		Set
			If (Me._RetouchesPantalonEnleverSacPoches.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._RetouchesPantalonEnleverSacPoches = value
				Me.SendPropertyChanged("RetouchesPantalonEnleverSacPoches")
			End If
		End Set
	End Property
	
	''' <summary>
	''' RaccMancheBouton and RaccMancheSansBouton are independent amounts. Nothing here clears one
	''' when the other is set, so both can be saved with values.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RetouchesVesteRaccMancheBouton", DbType:="Decimal(6,2)")>  _
	Public Property RetouchesVesteRaccMancheBouton() As System.Nullable(Of Decimal)
		Get
			Return Me._RetouchesVesteRaccMancheBouton
		End Get
		Set
			If (Me._RetouchesVesteRaccMancheBouton.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._RetouchesVesteRaccMancheBouton = value
				Me.SendPropertyChanged("RetouchesVesteRaccMancheBouton")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RetouchesVesteRaccMancheSansBouton", DbType:="Decimal(6,2)")>  _
	Public Property RetouchesVesteRaccMancheSansBouton() As System.Nullable(Of Decimal)
		Get
			Return Me._RetouchesVesteRaccMancheSansBouton
		End Get
		Set
			If (Me._RetouchesVesteRaccMancheSansBouton.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._RetouchesVesteRaccMancheSansBouton = value
				Me.SendPropertyChanged("RetouchesVesteRaccMancheSansBouton")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RetouchesVesteLongueurManche", DbType:="Decimal(6,2)")>  _
	Public Property RetouchesVesteLongueurManche() As System.Nullable(Of Decimal)
		Get
			Return Me._RetouchesVesteLongueurManche
		End Get
		Set
			If (Me._RetouchesVesteLongueurManche.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._RetouchesVesteLongueurManche = value
				Me.SendPropertyChanged("RetouchesVesteLongueurManche")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RetouchesVesteRallongeManche", DbType:="Decimal(6,2)")>  _
	Public Property RetouchesVesteRallongeManche() As System.Nullable(Of Decimal)
		Get
			Return Me._RetouchesVesteRallongeManche
		End Get
		Set
			If (Me._RetouchesVesteRallongeManche.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._RetouchesVesteRallongeManche = value
				Me.SendPropertyChanged("RetouchesVesteRallongeManche")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RetouchesVesteCintrageCote", DbType:="Decimal(6,2)")>  _
	Public Property RetouchesVesteCintrageCote() As System.Nullable(Of Decimal)
		Get
			Return Me._RetouchesVesteCintrageCote
		End Get
		Set
			If (Me._RetouchesVesteCintrageCote.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._RetouchesVesteCintrageCote = value
				Me.SendPropertyChanged("RetouchesVesteCintrageCote")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RetouchesVesteCintrageMilieuDos", DbType:="Decimal(6,2)")>  _
	Public Property RetouchesVesteCintrageMilieuDos() As System.Nullable(Of Decimal)
		Get
			Return Me._RetouchesVesteCintrageMilieuDos
		End Get
		Set
			If (Me._RetouchesVesteCintrageMilieuDos.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._RetouchesVesteCintrageMilieuDos = value
				Me.SendPropertyChanged("RetouchesVesteCintrageMilieuDos")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RetouchesVesteRelacherFentes", DbType:="Bit")>  _
	Public Property RetouchesVesteRelacherFentes() As System.Nullable(Of Boolean)
		Get
			Return Me._RetouchesVesteRelacherFentes
		End Get
		Set
			If (Me._RetouchesVesteRelacherFentes.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._RetouchesVesteRelacherFentes = value
				Me.SendPropertyChanged("RetouchesVesteRelacherFentes")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RetouchesVesteFermerFentes", DbType:="Bit")>  _
	Public Property RetouchesVesteFermerFentes() As System.Nullable(Of Boolean)
		Get
			Return Me._RetouchesVesteFermerFentes
		End Get
		Set
			If (Me._RetouchesVesteFermerFentes.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._RetouchesVesteFermerFentes = value
				Me.SendPropertyChanged("RetouchesVesteFermerFentes")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RetouchesVestePliCol", DbType:="Bit")>  _
	Public Property RetouchesVestePliCol() As System.Nullable(Of Boolean)
		Get
			Return Me._RetouchesVestePliCol
		End Get
		Set
			If (Me._RetouchesVestePliCol.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._RetouchesVestePliCol = value
				Me.SendPropertyChanged("RetouchesVestePliCol")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RetouchesVesteReprendreCol", DbType:="Bit")>  _
	Public Property RetouchesVesteReprendreCol() As System.Nullable(Of Boolean)
		Get
			Return Me._RetouchesVesteReprendreCol
		End Get
		Set
			If (Me._RetouchesVesteReprendreCol.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._RetouchesVesteReprendreCol = value
				Me.SendPropertyChanged("RetouchesVesteReprendreCol")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RetouchesVesteEpauletteDroite", DbType:="Decimal(6,2)")>  _
	Public Property RetouchesVesteEpauletteDroite() As System.Nullable(Of Decimal)
		Get
			Return Me._RetouchesVesteEpauletteDroite
		End Get
		Set
			If (Me._RetouchesVesteEpauletteDroite.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._RetouchesVesteEpauletteDroite = value
				Me.SendPropertyChanged("RetouchesVesteEpauletteDroite")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RetouchesVesteEpauletteGauche", DbType:="Decimal(6,2)")>  _
	Public Property RetouchesVesteEpauletteGauche() As System.Nullable(Of Decimal)
		Get
			Return Me._RetouchesVesteEpauletteGauche
		End Get
		Set
			If (Me._RetouchesVesteEpauletteGauche.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._RetouchesVesteEpauletteGauche = value
				Me.SendPropertyChanged("RetouchesVesteEpauletteGauche")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RetouchesVesteRaccVeste", DbType:="Decimal(6,2)")>  _
	Public Property RetouchesVesteRaccVeste() As System.Nullable(Of Decimal)
		Get
			Return Me._RetouchesVesteRaccVeste
		End Get
		Set
			If (Me._RetouchesVesteRaccVeste.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._RetouchesVesteRaccVeste = value
				Me.SendPropertyChanged("RetouchesVesteRaccVeste")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RetouchesVesteHauteurMilieuDos", DbType:="Decimal(6,2)")>  _
	Public Property RetouchesVesteHauteurMilieuDos() As System.Nullable(Of Decimal)
		Get
			Return Me._RetouchesVesteHauteurMilieuDos
		End Get
		Set
			If (Me._RetouchesVesteHauteurMilieuDos.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._RetouchesVesteHauteurMilieuDos = value
				Me.SendPropertyChanged("RetouchesVesteHauteurMilieuDos")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RetouchesVesteSerrerRevers", DbType:="Bit")>  _
	Public Property RetouchesVesteSerrerRevers() As System.Nullable(Of Boolean)
		Get
			Return Me._RetouchesVesteSerrerRevers
		End Get
		Set
			If (Me._RetouchesVesteSerrerRevers.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._RetouchesVesteSerrerRevers = value
				Me.SendPropertyChanged("RetouchesVesteSerrerRevers")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RetouchesVesteCintrageGilet", DbType:="Decimal(6,2)")>  _
	Public Property RetouchesVesteCintrageGilet() As System.Nullable(Of Decimal)
		Get
			Return Me._RetouchesVesteCintrageGilet
		End Get
		Set
			' This amount's flag is IsRetouchesVesteCintrageGilet. The setter does not read
			' TailleGiletOpt or any other field, so the amount is stored whatever the sizes hold.
			If (Me._RetouchesVesteCintrageGilet.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._RetouchesVesteCintrageGilet = value
				Me.SendPropertyChanged("RetouchesVesteCintrageGilet")
			End If
		End Set
	End Property
	
	''' <summary>
	''' The Is flags pair with the Retouches amounts of the same suffix, but the class keeps no
	''' rule between them. Setting a flag leaves its amount unchanged, and setting an amount
	''' leaves its flag unchanged.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IsRetouchesPantalonBasRevers", DbType:="Bit")>  _
	Public Property IsRetouchesPantalonBasRevers() As System.Nullable(Of Boolean)
		Get
			Return Me._IsRetouchesPantalonBasRevers
		End Get
		Set
			' Example: with RetouchesPantalonBasRevers at 2.5, setting this flag to False raises
			' events for IsRetouchesPantalonBasRevers only. A save then stores False next to the
			' unchanged 2.5.
			If (Me._IsRetouchesPantalonBasRevers.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._IsRetouchesPantalonBasRevers = value
				Me.SendPropertyChanged("IsRetouchesPantalonBasRevers")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IsRetouchesPantalonBasSimple", DbType:="Bit")>  _
	Public Property IsRetouchesPantalonBasSimple() As System.Nullable(Of Boolean)
		Get
			Return Me._IsRetouchesPantalonBasSimple
		End Get
		Set
			If (Me._IsRetouchesPantalonBasSimple.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._IsRetouchesPantalonBasSimple = value
				Me.SendPropertyChanged("IsRetouchesPantalonBasSimple")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IsRetouchesPantalonEntrejambe", DbType:="Bit")>  _
	Public Property IsRetouchesPantalonEntrejambe() As System.Nullable(Of Boolean)
		Get
			Return Me._IsRetouchesPantalonEntrejambe
		End Get
		Set
			If (Me._IsRetouchesPantalonEntrejambe.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._IsRetouchesPantalonEntrejambe = value
				Me.SendPropertyChanged("IsRetouchesPantalonEntrejambe")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IsRetouchesPantalonReprUniqTaille", DbType:="Bit")>  _
	Public Property IsRetouchesPantalonReprUniqTaille() As System.Nullable(Of Boolean)
		Get
			Return Me._IsRetouchesPantalonReprUniqTaille
		End Get
		Set
			If (Me._IsRetouchesPantalonReprUniqTaille.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._IsRetouchesPantalonReprUniqTaille = value
				Me.SendPropertyChanged("IsRetouchesPantalonReprUniqTaille")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IsRetouchesPantalonReprUniqBassin", DbType:="Bit")>  _
	Public Property IsRetouchesPantalonReprUniqBassin() As System.Nullable(Of Boolean)
		Get
			Return Me._IsRetouchesPantalonReprUniqBassin
		End Get
		Set
			If (Me._IsRetouchesPantalonReprUniqBassin.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._IsRetouchesPantalonReprUniqBassin = value
				Me.SendPropertyChanged("IsRetouchesPantalonReprUniqBassin")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IsRetouchesPantalonReprTailleEtBassin", DbType:="Bit")>  _
	Public Property IsRetouchesPantalonReprTailleEtBassin() As System.Nullable(Of Boolean)
		Get
			Return Me._IsRetouchesPantalonReprTailleEtBassin
		End Get
		Set
			If (Me._IsRetouchesPantalonReprTailleEtBassin.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._IsRetouchesPantalonReprTailleEtBassin = value
				Me.SendPropertyChanged("IsRetouchesPantalonReprTailleEtBassin")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IsRetouchesPantalonRelachUniqTaille", DbType:="Bit")>  _
	Public Property IsRetouchesPantalonRelachUniqTaille() As System.Nullable(Of Boolean)
		Get
			Return Me._IsRetouchesPantalonRelachUniqTaille
		End Get
		Set
			If (Me._IsRetouchesPantalonRelachUniqTaille.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._IsRetouchesPantalonRelachUniqTaille = value
				Me.SendPropertyChanged("IsRetouchesPantalonRelachUniqTaille")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IsRetouchesPantalonRelachUniqBassin", DbType:="Bit")>  _
	Public Property IsRetouchesPantalonRelachUniqBassin() As System.Nullable(Of Boolean)
		Get
			Return Me._IsRetouchesPantalonRelachUniqBassin
		End Get
		Set
			If (Me._IsRetouchesPantalonRelachUniqBassin.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._IsRetouchesPantalonRelachUniqBassin = value
				Me.SendPropertyChanged("IsRetouchesPantalonRelachUniqBassin")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IsRetouchesPantalonRelachTailleEtBassin", DbType:="Bit")>  _
	Public Property IsRetouchesPantalonRelachTailleEtBassin() As System.Nullable(Of Boolean)
		Get
			Return Me._IsRetouchesPantalonRelachTailleEtBassin
		End Get
		Set
			If (Me._IsRetouchesPantalonRelachTailleEtBassin.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._IsRetouchesPantalonRelachTailleEtBassin = value
				Me.SendPropertyChanged("IsRetouchesPantalonRelachTailleEtBassin")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IsRetouchesPantalonCreuserFond", DbType:="Bit")>  _
	Public Property IsRetouchesPantalonCreuserFond() As System.Nullable(Of Boolean)
		Get
			Return Me._IsRetouchesPantalonCreuserFond
		End Get
		Set
			If (Me._IsRetouchesPantalonCreuserFond.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._IsRetouchesPantalonCreuserFond = value
				Me.SendPropertyChanged("IsRetouchesPantalonCreuserFond")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IsRetouchesPantalonRelachPointe", DbType:="Bit")>  _
	Public Property IsRetouchesPantalonRelachPointe() As System.Nullable(Of Boolean)
		Get
			Return Me._IsRetouchesPantalonRelachPointe
		End Get
		Set
			If (Me._IsRetouchesPantalonRelachPointe.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._IsRetouchesPantalonRelachPointe = value
				Me.SendPropertyChanged("IsRetouchesPantalonRelachPointe")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IsRetouchesPantalonReprCoteJambe", DbType:="Bit")>  _
	Public Property IsRetouchesPantalonReprCoteJambe() As System.Nullable(Of Boolean)
		Get
			Return Me._IsRetouchesPantalonReprCoteJambe
		End Get
		Set
			If (Me._IsRetouchesPantalonReprCoteJambe.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._IsRetouchesPantalonReprCoteJambe = value
				Me.SendPropertyChanged("IsRetouchesPantalonReprCoteJambe")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IsRetouchesPantalonRetressisBas", DbType:="Bit")>  _
	Public Property IsRetouchesPantalonRetressisBas() As System.Nullable(Of Boolean)
		Get
			Return Me._IsRetouchesPantalonRetressisBas
		End Get
		Set
			If (Me._IsRetouchesPantalonRetressisBas.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._IsRetouchesPantalonRetressisBas = value
				Me.SendPropertyChanged("IsRetouchesPantalonRetressisBas")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IsRetouchesVesteRaccMancheBouton", DbType:="Bit")>  _
	Public Property IsRetouchesVesteRaccMancheBouton() As System.Nullable(Of Boolean)
		Get
			Return Me._IsRetouchesVesteRaccMancheBouton
		End Get
		Set
			' Resetting a loaded False flag to Nothing counts as a change. The row becomes
			' modified, and the next save writes NULL for this column rather than keeping False.
			If (Me._IsRetouchesVesteRaccMancheBouton.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._IsRetouchesVesteRaccMancheBouton = value
				Me.SendPropertyChanged("IsRetouchesVesteRaccMancheBouton")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IsRetouchesVesteRaccMancheSansBouton", DbType:="Bit")>  _
	Public Property IsRetouchesVesteRaccMancheSansBouton() As System.Nullable(Of Boolean)
		Get
			Return Me._IsRetouchesVesteRaccMancheSansBouton
		End Get
		Set
			If (Me._IsRetouchesVesteRaccMancheSansBouton.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._IsRetouchesVesteRaccMancheSansBouton = value
				Me.SendPropertyChanged("IsRetouchesVesteRaccMancheSansBouton")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IsRetouchesVesteLongueurManche", DbType:="Bit")>  _
	Public Property IsRetouchesVesteLongueurManche() As System.Nullable(Of Boolean)
		Get
			Return Me._IsRetouchesVesteLongueurManche
		End Get
		Set
			If (Me._IsRetouchesVesteLongueurManche.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._IsRetouchesVesteLongueurManche = value
				Me.SendPropertyChanged("IsRetouchesVesteLongueurManche")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IsRetouchesVesteRallongeManche", DbType:="Bit")>  _
	Public Property IsRetouchesVesteRallongeManche() As System.Nullable(Of Boolean)
		Get
			Return Me._IsRetouchesVesteRallongeManche
		End Get
		Set
			If (Me._IsRetouchesVesteRallongeManche.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._IsRetouchesVesteRallongeManche = value
				Me.SendPropertyChanged("IsRetouchesVesteRallongeManche")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IsRetouchesVesteCintrageCote", DbType:="Bit")>  _
	Public Property IsRetouchesVesteCintrageCote() As System.Nullable(Of Boolean)
		Get
			Return Me._IsRetouchesVesteCintrageCote
		End Get
		Set
			If (Me._IsRetouchesVesteCintrageCote.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._IsRetouchesVesteCintrageCote = value
				Me.SendPropertyChanged("IsRetouchesVesteCintrageCote")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IsRetouchesVesteCintrageMilieuDos", DbType:="Bit")>  _
	Public Property IsRetouchesVesteCintrageMilieuDos() As System.Nullable(Of Boolean)
		Get
			Return Me._IsRetouchesVesteCintrageMilieuDos
		End Get
		Set
			If (Me._IsRetouchesVesteCintrageMilieuDos.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._IsRetouchesVesteCintrageMilieuDos = value
				Me.SendPropertyChanged("IsRetouchesVesteCintrageMilieuDos")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IsRetouchesVesteEpauletteDroite", DbType:="Bit")>  _
	Public Property IsRetouchesVesteEpauletteDroite() As System.Nullable(Of Boolean)
		Get
			Return Me._IsRetouchesVesteEpauletteDroite
		End Get
		Set
			If (Me._IsRetouchesVesteEpauletteDroite.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._IsRetouchesVesteEpauletteDroite = value
				Me.SendPropertyChanged("IsRetouchesVesteEpauletteDroite")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IsRetouchesVesteEpauletteGauche", DbType:="Bit")>  _
	Public Property IsRetouchesVesteEpauletteGauche() As System.Nullable(Of Boolean)
		Get
			Return Me._IsRetouchesVesteEpauletteGauche
		End Get
		Set
			If (Me._IsRetouchesVesteEpauletteGauche.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._IsRetouchesVesteEpauletteGauche = value
				Me.SendPropertyChanged("IsRetouchesVesteEpauletteGauche")
			End If
		End Set
	End Property
	
	''' <summary>
	''' IsRetouchesVesteRaccVeste and RetouchesVesteRaccVeste can disagree in any way: True with
	''' Nothing, False with an amount, or Nothing with an amount. Each combination is saved exactly
	''' as it stands.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IsRetouchesVesteRaccVeste", DbType:="Bit")>  _
	Public Property IsRetouchesVesteRaccVeste() As System.Nullable(Of Boolean)
		Get
			Return Me._IsRetouchesVesteRaccVeste
		End Get
		Set
			If (Me._IsRetouchesVesteRaccVeste.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._IsRetouchesVesteRaccVeste = value
				Me.SendPropertyChanged("IsRetouchesVesteRaccVeste")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IsRetouchesVesteHauteurMilieuDos", DbType:="Bit")>  _
	Public Property IsRetouchesVesteHauteurMilieuDos() As System.Nullable(Of Boolean)
		Get
			Return Me._IsRetouchesVesteHauteurMilieuDos
		End Get
		Set
			If (Me._IsRetouchesVesteHauteurMilieuDos.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._IsRetouchesVesteHauteurMilieuDos = value
				Me.SendPropertyChanged("IsRetouchesVesteHauteurMilieuDos")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IsRetouchesVesteCintrageGilet", DbType:="Bit")>  _
	Public Property IsRetouchesVesteCintrageGilet() As System.Nullable(Of Boolean)
		Get
			Return Me._IsRetouchesVesteCintrageGilet
		End Get
		Set
			If (Me._IsRetouchesVesteCintrageGilet.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._IsRetouchesVesteCintrageGilet = value
				Me.SendPropertyChanged("IsRetouchesVesteCintrageGilet")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IsClientDepareille", DbType:="Bit")>  _
	Public Property IsClientDepareille() As System.Nullable(Of Boolean)
		Get
			Return Me._IsClientDepareille
		End Get
		Set
			If (Me._IsClientDepareille.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._IsClientDepareille = value
				Me.SendPropertyChanged("IsClientDepareille")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IsClubRuby", DbType:="Bit")>  _
	Public Property IsClubRuby() As System.Nullable(Of Boolean)
		Get
			Return Me._IsClubRuby
		End Get
		Set
			' Assigning Nothing over True raises both events, and the next save writes NULL, not
			' False. A caller that only wants to switch the flag off has to assign False itself.
			If (Me._IsClubRuby.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._IsClubRuby = value
				Me.SendPropertyChanged("IsClubRuby")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IsValideAnthony", DbType:="Bit")>  _
	Public Property IsValideAnthony() As System.Nullable(Of Boolean)
		Get
			Return Me._IsValideAnthony
		End Get
		Set
			If (Me._IsValideAnthony.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._IsValideAnthony = value
				Me.SendPropertyChanged("IsValideAnthony")
			End If
		End Set
	End Property
	
	''' <summary>
	''' Second trousers cut, with the same types as CoupePantalon: 0 when unset, while
	''' TaillePantalon2 stays Nothing.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CoupePantalon2", DbType:="Int NOT NULL")>  _
	Public Property CoupePantalon2() As Integer
		Get
			Return Me._CoupePantalon2
		End Get
		Set
			' A change to the second trousers pair raises events named CoupePantalon2 or
			' TaillePantalon2 only. Listeners waiting for CoupePantalon or TaillePantalon are not
			' refreshed by it.
			If ((Me._CoupePantalon2 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._CoupePantalon2 = value
				Me.SendPropertyChanged("CoupePantalon2")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TaillePantalon2", DbType:="SmallInt")>  _
	Public Property TaillePantalon2() As System.Nullable(Of Short)
		Get
			Return Me._TaillePantalon2
		End Get
		Set
			If (Me._TaillePantalon2.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._TaillePantalon2 = value
				Me.SendPropertyChanged("TaillePantalon2")
			End If
		End Set
	End Property
	
	''' <summary>
	''' Raised synchronously from inside the setter. A handler that throws here stops the setter
	''' before the field is written.
	''' </summary>
	Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
	
	''' <summary>
	''' Also raised synchronously from the setter, but after the write. A handler that throws
	''' here leaves the new value in place.
	''' </summary>
	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
	
	''' <summary>
	''' Overridable so a derived class can add work around the notification. An override that
	''' does not call the base stops the change tracker from ever learning that the row changed.
	''' </summary>
	Protected Overridable Sub SendPropertyChanging()
		' PropertyChangingEvent is the delegate field VB declares for the event. Nothing means
		' no listener has subscribed, so nothing is raised.
		If (Not (Me.PropertyChangingEvent) Is Nothing) Then
			' Every handler receives the same shared argument object. Its PropertyName is
			' read-only, so no handler can change what the next one sees. A handler subscribed
			' twice runs twice for each change.
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	''' <summary>
	''' Each setter passes its own name as a literal string. Nothing here checks that the name
	''' belongs to a real property, so a mistyped string is raised unchanged and the listeners for
	''' the real name stay unaware.
	''' </summary>
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
		' Handlers run one after another, in subscription order, on the thread that called the
		' setter. A handler that throws stops the handlers after it, and the exception reaches the
		' code that made the assignment.
		If (Not (Me.PropertyChangedEvent) Is Nothing) Then
			' A new argument object carries the property name each time, unlike the shared
			' empty one used for PropertyChanging.
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
	End Sub
End Class
