' Test helpers: the test database (garcon_test through the SQL Server stand-in), the module loaded as the
' start program loads it, and a way to act on modal dialogs while they show.
Imports System.Data.SqlClient
Imports System.Globalization
Imports System.IO
Imports System.Threading
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Module Env
    Public ReadOnly Entries As List(Of Host.MenuEntry)

    Sub New()
        Environment.SetEnvironmentVariable("EXTGARCON_SQL", "Data Source=127.0.0.1,14330;Initial Catalog=garcon_test;User ID=garcon;Password=garcon")
        Environment.SetEnvironmentVariable("EXTGARCON_OPTIONS", Path.Combine(Path.GetTempPath(), "extgarcon-test-options.txt"))
        Environment.SetEnvironmentVariable("EXTGARCON_PRINT", Path.Combine(Path.GetTempPath(), "extgarcon-test-print.txt"))
        File.Delete(Environment.GetEnvironmentVariable("EXTGARCON_OPTIONS"))
        CultureInfo.DefaultThreadCurrentCulture = New CultureInfo("fr-FR")
        Entries = Host.ModuleLoader.LoadModule(GetType(extGarcon.frmCaisse2).Assembly.Location)
    End Sub

    Public Function Entry(ByVal screen As String, ByVal method As String) As Host.MenuEntry
        Return Entries.Single(Function(e) e.Owner.Name = screen AndAlso e.Dest.MethodName = method)
    End Function

    ''' <summary>Brings the module's objects up through the "Mise à jour" menu entry and puts the test data in.</summary>
    Public Sub ResetDatabase()
        Thread.CurrentThread.CurrentCulture = New CultureInfo("fr-FR")
        WithDialogs(AddressOf Entry("frmCaisse2", "UpdateExtModule").Run, Sub(f) f.Close())
        Exec("DELETE FROM Achat; DELETE FROM FidelPrint; DELETE FROM PeriodeAchats; DELETE FROM GARCON_Fidel; DELETE FROM CarteFidel; DELETE FROM Magasin;
INSERT INTO Magasin (id, nom) VALUES (1, 'Paris'), (2, 'Lyon');
INSERT INTO CarteFidel (id, idMag, intitule, nom, prenom, cp, ville, email, mobile, observations, dateCreation, jourNaiss, moisNaiss, anneeNaiss) VALUES
 (1, 1, 1, 'Martin', 'Paul', '75009', 'Paris', 'paul@example.fr', '0611', 'ourlet', '2026-01-10', 15, 3, 1980),
 (2, 1, 1, 'Bernard', 'Luc', '75001', 'Paris', '', '0622', '', '2025-06-20', 2, 11, NULL),
 (3, 2, 2, 'Petit', 'Anne', '69002', 'Lyon', 'anne@example.fr', NULL, '', '2026-02-01', 28, 6, 1992);
INSERT INTO Achat (idCarteFidel, dateAchat, nbrArticles, montant) VALUES
 (1, '2026-01-12', 1, 100), (1, '2026-03-02', 2, 200), (2, '2025-12-20', 3, 500), (3, '2026-02-03', 1, 50);
INSERT INTO GARCON_Fidel (idCarteFidel, taille, Epaule, Bassin, Cuisse, CoupeVeste1, CoupeVeste2, CoupePantalon, CoupePantalon2, TailleChemiseOpt)
 VALUES (1, 182, 0, 0, 0, 2, 0, 0, 0, 0), (2, 170, 0, 0, 0, 1, 0, 0, 0, 0)")
    End Sub

    Public Function Exec(ByVal sql As String) As Integer
        Using cn As New SqlConnection(Syvoza.slConnect.defs.gDBConfigMgr.cxString), cmd As New SqlCommand(sql, cn)
            cn.Open()
            Return cmd.ExecuteNonQuery()
        End Using
    End Function

    Public Function Scalar(ByVal sql As String) As Object
        Using cn As New SqlConnection(Syvoza.slConnect.defs.gDBConfigMgr.cxString), cmd As New SqlCommand(sql, cn)
            cn.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ''' <summary>
    ''' Runs action, which opens modal dialogs; each handler in turn acts on the next dialog that shows, even
    ''' one opened by an earlier handler. Every handler must have had its dialog.
    ''' </summary>
    Public Sub WithDialogs(ByVal action As Action, ParamArray handlers() As Action(Of Form))
        Dim known As New HashSet(Of Form)(Application.OpenForms.Cast(Of Form))
        Dim pending As New Queue(Of Action(Of Form))(handlers)
        Dim failure As Exception = Nothing
        Using t As New Windows.Forms.Timer With {.Interval = 50}
            AddHandler t.Tick, Sub()
                                   Dim top = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(f) f.Visible AndAlso Not known.Contains(f))
                                   If top Is Nothing OrElse pending.Count = 0 Then Return
                                   known.Add(top)
                                   Dim handler = pending.Dequeue()
                                   ' Run outside the tick, so that a dialog the handler opens gets its own tick.
                                   top.BeginInvoke(Sub()
                                                       Try
                                                           handler(top)
                                                       Catch ex As Exception
                                                           failure = If(failure, ex)
                                                           top.Close()
                                                       End Try
                                                   End Sub)
                               End Sub
            t.Start()
            action()
        End Using
        If failure IsNot Nothing Then Throw New Exception("A dialog's handler failed", failure)
        Assert.Empty(pending)
    End Sub

    Public Function Find(Of T As Control)(ByVal parent As Control, ByVal name As String) As T
        Return DirectCast(parent.Controls.Find(name, True).Single(), T)
    End Function

    Public Function AllControls(ByVal parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control).SelectMany(Function(c) {c}.Concat(AllControls(c)))
    End Function

    ''' <summary>The text a message dialog shows.</summary>
    Public Function MessageOf(ByVal dialog As Form) As String
        Return String.Join(" ", dialog.Controls.OfType(Of Label).Select(Function(l) l.Text))
    End Function

    ''' <summary>Raises a control's protected event method, as the user's key or mouse would.</summary>
    Public Sub Raise(ByVal target As Control, ByVal method As String, ByVal e As EventArgs)
        GetType(Control).GetMethod(method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, {e})
    End Sub
End Module
