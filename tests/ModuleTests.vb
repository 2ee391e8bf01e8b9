' Registration and the module update, through the start program's loading code; the SQL Server stand-in's error path.
Imports System.Data.SqlClient
Imports Xunit

Public Class ModuleTests

    <Fact>
    Public Sub LoadingTheModuleSetsTheCallbackAndAddsTheMenuEntries()
        ' Assert.Equal on two sequences compares them in order, so the entries must come in
        ' exactly this order.
        Assert.Equal({"frmCaisse2.UpdateExtModule", "frmDetail.FidelRech", "frmDetail.UpdateExtModule"},
                     Env.Entries.Select(Function(e) e.Owner.Name & "." & e.Dest.MethodName))
        Assert.Equal("ShowFidelGarcon", Syvoza.slFidele.defs.FidelDetailCallback.Method.Name)
        Assert.Equal("Recherche étendue", Syvoza.slBase.clsLanguage.GetText(Env.Entry("frmDetail", "FidelRech").Dest.Command))
        ' Each entry's method name must resolve to a method of its owner type.
        Assert.All(Env.Entries, Sub(e) Assert.NotNull(e.Owner.GetMethod(e.Dest.MethodName)))
    End Sub

    <Fact>
    Public Sub UpdateKeepsTheTableRowsAndRemakesTheViews()
        Env.ResetDatabase()
        Dim message As String = Nothing
        Env.WithDialogs(AddressOf Env.Entry("frmDetail", "UpdateExtModule").Run, Sub(f)
                                                                                      message = Env.MessageOf(f)
                                                                                      f.Close()
                                                                                  End Sub)
        Assert.Equal("Le module extGarcon est à jour.", message)
        ' ResetDatabase seeded two profile rows, so this count shows that the update keeps the
        ' table's rows.
        Assert.Equal(2, CInt(Env.Scalar("SELECT COUNT(*) FROM GARCON_Fidel")))
        ' Card 1 has moisNaiss 3 and jourNaiss 15, so the view's 315 is month times 100 plus day;
        ' montantTot 300 is its purchases of 100 and 200.
        Assert.Equal(315, CInt(Env.Scalar("SELECT moisNaiss FROM GarconFidelRech WHERE id = 1")))
        Assert.Equal(300D, CDec(Env.Scalar("SELECT montantTot FROM GarconFidelRech WHERE id = 1")))
        Env.Exec("INSERT INTO PeriodeAchats (debut, finExclue) VALUES ('2026-03-01', '2026-04-01')")
        ' The period runs from 1 March up to 1 April excluded, so of card 1's purchases only the
        ' 200 of 2 March counts.
        Assert.Equal(200D, CDec(Env.Scalar("SELECT montantPer FROM GarconFidelRechPeriode WHERE id = 1")))
    End Sub

    <Fact>
    Public Sub AFailedStatementIsASqlExceptionAndTheConnectionGoesOn()
        Using cn As New SqlConnection(Syvoza.slConnect.defs.gDBConfigMgr.cxString)
            cn.Open()
            Dim ex = Assert.Throws(Of SqlException)(Sub() Call New SqlCommand("SELECT * FROM NoSuchTable", cn).ExecuteScalar())
            ' Assert.Contains is case-sensitive, so the message must carry the table name in lower
            ' case.
            Assert.Contains("nosuchtable", ex.Message)
            Assert.Equal(2, CInt(New SqlCommand("SELECT 1 + 1", cn).ExecuteScalar()))
        End Using
    End Sub
End Class
