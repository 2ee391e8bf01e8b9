' The extended profile of a card, opened by the client card's button through the callback InitModule set.
Imports C1.Win.C1Input
Imports extGarcon
Imports Xunit

''' <summary>
''' Opens the extended profile from a shown client card whose button runs the callback, and drives
''' the modal profile through WithDialogs handlers. Each test starts from the seeded data, where
''' cards 1 and 2 have a stored profile and card 3 has none. What OK, Cancel and a refused entry
''' leave in the database is then read back through the LINQ to SQL data context.
''' </summary>
Public Class ProfileTests

    Private Shared Sub OpenProfile(ByVal idClient As Integer, ParamArray handlers() As Action(Of Form))
        Env.ResetDatabase()
        Using client As New Syvoza.slFidele.frmClient(idClient)
            client.Show()
            ' The client card is shown modeless, so the button's click opens the profile as the
            ' first dialog the handlers receive.
            Env.WithDialogs(AddressOf client.btFidelDetail.PerformClick, handlers)
        End Using
    End Sub

    Private Shared Sub Close(ByVal profile As Form, ByVal button As String)
        ' With ValidationConstraints.None every child is validated, even one that never had focus,
        ' so each typed text is taken before the button acts.
        profile.ValidateChildren(ValidationConstraints.None)
        Env.Find(Of Button)(profile, button).PerformClick()
    End Sub

    Private Shared Function Stored(ByVal idClient As Integer) As GARCON_Fidel
        Using db As New dcGarconDataContext(Syvoza.slConnect.defs.gDBConfigMgr.cxString)
            ' SingleOrDefault gives Nothing when the card has no profile row, which
            ' CancelStoresNothing relies on.
            Return db.GARCON_Fidels.SingleOrDefault(Function(g) g.idCarteFidel = idClient)
        End Using
    End Function

    <Fact>
    Public Sub ANewProfileOpensBlankAndOKStoresIt()
        OpenProfile(3, Sub(f)
                           ' A card without a stored profile shows every combo box as
                           ' "<Indéfini>".
                           Assert.All(Env.AllControls(f).OfType(Of ComboBox), Sub(cb) Assert.Equal("<Indéfini>", cb.Text))
                           Assert.Equal("", Env.Find(Of C1TextBox)(f, "tbTaille").Text)
                           Env.Find(Of C1TextBox)(f, "tbTaille").Text = "178"
                           ' The French culture set by Env makes "2,5" read as 2.5, which is
                           ' checked below as RetouchesPantalonBasSimple.
                           Env.Find(Of C1TextBox)(f, "C1TextBox12").Text = "2,5"
                           Env.Find(Of ComboBox)(f, "cbCoupeVeste1").SelectedValue = 3
                           Env.Find(Of CheckBox)(f, "CheckBox34").Checked = True
                           Close(f, "btOK")
                       End Sub)
        Dim g = Stored(3)
        Assert.Equal(CShort(178), g.taille.Value)
        Assert.Equal(2.5D, g.RetouchesPantalonBasSimple.Value)
        Assert.Equal(3, g.CoupeVeste1)
        Assert.True(g.IsValideAnthony)
        ' A field that was never touched stays null in the stored row.
        Assert.Null(g.poids)
    End Sub

    <Fact>
    Public Sub AStoredProfileShowsItsValuesAndOKUpdatesThem()
        OpenProfile(1, Sub(f)
                           Assert.Equal("182", Env.Find(Of C1TextBox)(f, "tbTaille").Text)
                           ' The stored CoupeVeste1 of 2 shows as "Napoli".
                           Assert.Equal("Napoli", Env.Find(Of ComboBox)(f, "cbCoupeVeste1").Text)
                           Env.Find(Of C1TextBox)(f, "tbTaille").Text = "180"
                           Env.Find(Of C1TextBox)(f, "tbPoids").Text = ""
                           Env.Find(Of ComboBox)(f, "cbEpaule").SelectedValue = 2
                           Close(f, "btOK")
                       End Sub)
        Dim g = Stored(1)
        Assert.Equal(CShort(180), g.taille.Value)
        Assert.Equal(2, g.Epaule)
        ' CoupeVeste1 was not touched, so it keeps its stored value of 2.
        Assert.Equal(2, g.CoupeVeste1)
    End Sub

    <Fact>
    Public Sub CancelStoresNothing()
        OpenProfile(3, Sub(f)
                           Env.Find(Of C1TextBox)(f, "tbTaille").Text = "178"
                           Close(f, "btCancel")
                       End Sub)
        Assert.Null(Stored(3))
    End Sub

    <Fact>
    Public Sub ANonNumericEntryIsRefusedWithTheFieldsMessage()
        Dim message As String = Nothing, caption As String = Nothing
        OpenProfile(3, Sub(f)
                           Env.Find(Of C1TextBox)(f, "tbTaille").Text = "178"
                           ' Validating here takes the size before the weight entry is refused,
                           ' which is why the size of 178 is still stored below.
                           f.ValidateChildren(ValidationConstraints.None)
                           Env.Find(Of C1TextBox)(f, "tbPoids").Text = "abc"
                           Close(f, "btOK")
                       End Sub,
                    Sub(m)
                        message = Env.MessageOf(m)
                        caption = m.Text
                        m.Close()
                    End Sub)
        Assert.Equal("Entrez le poids en Kg", message)
        Assert.Equal("Erreur de saisie", caption)
        Dim g = Stored(3)
        ' The refused text leaves poids null, while the row itself was written with the valid
        ' size.
        Assert.Null(g.poids)
        Assert.Equal(CShort(178), g.taille.Value)
    End Sub
End Class
