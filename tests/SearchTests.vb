' The extended card search, opened from the "Recherche étendue" menu entry, on the test data.
Imports C1.Win.C1FlexGrid
Imports Xunit

Public Module SearchForm
    ''' <summary>Opens the search form from its menu entry; each handler acts on it (or on a dialog it opens) before it closes.</summary>
    Public Sub Open(ByVal act As Action(Of Form), ParamArray more() As Action(Of Form))
        ' Each test starts from the same reset data, so the card numbers and amounts asserted
        ' below stay fixed whatever an earlier test changed.
        Env.ResetDatabase()
        ' The first handler is the one for the search form itself; it is wrapped so the form is
        ' closed right after it acts, which lets the call that opens it return.
        Dim first As Action(Of Form) = Sub(f)
                                           act(f)
                                           f.Close()
                                       End Sub
        ' The first handler comes first in the list, followed by those in more; the tests below
        ' pass extra ones for the birthday dialog or a message box the form raises.
        Env.WithDialogs(AddressOf Env.Entry("frmDetail", "FidelRech").Run, {first}.Concat(more).ToArray())
    End Sub

    ''' <summary>Ticks a criterion and types its bounds.</summary>
    Public Sub SetFilter(ByVal f As Form, ByVal name As String, ByVal min As String, Optional ByVal max As String = "")
        Dim filter = Env.Find(Of Control)(f, name)
        Env.Find(Of CheckBox)(filter, "chkFilter").Checked = True
        Env.Find(Of TextBox)(filter, "txtMin").Text = min
        Env.Find(Of TextBox)(filter, "txtMax").Text = max
        ' Forces validation of every child control, so bad bounds are refused at once; the
        ' departement test relies on this to see "750" cleared and its error message shown.
        f.ValidateChildren(ValidationConstraints.None)
    End Sub

    Public Sub SetDates(ByVal parent As Control, ByVal start As Date, ByVal [end] As Date)
        Env.Find(Of DateTimePicker)(parent, "dtpStart").Value = start
        Env.Find(Of DateTimePicker)(parent, "dtpEnd").Value = [end]
    End Sub

    ''' <summary>Runs the search and gives the card numbers found, in order.</summary>
    Public Function Search(ByVal f As Form) As Integer()
        ' The button click runs the search before the grid is read.
        Env.Find(Of Button)(f, "btSearch").PerformClick()
        Dim g = Grid(f)
        ' Row 0 is the header row, so data rows start at 1, and column 0 holds the card number;
        ' the numbers are sorted ascending, so the grid's own row order does not matter, and a
        ' grid with only a header gives an empty array.
        Return Enumerable.Range(1, g.Rows.Count - 1).Select(Function(r) CInt(g(r, 0))).OrderBy(Function(n) n).ToArray()
    End Function

    Public Sub SetBirthdays(ByVal dates As Form, ByVal start As Date, ByVal [end] As Date)
        ' Throws if the dialog handed in is some other form.
        Dim d = DirectCast(dates, Syvoza.slCommun.frmEnterDates)
        d.StartDate = start
        d.EndDate = [end]
        ' Clicking the accept button confirms the range, as a user would.
        d.AcceptButton.PerformClick()
    End Sub

    Public Function Grid(ByVal f As Form) As C1FlexGrid
        Return Env.Find(Of C1FlexGrid)(f, "fgResult")
    End Function

    ''' <summary>The captions of the columns shown.</summary>
    Public Function Shown(ByVal f As Form) As String()
        Dim g = Grid(f)
        ' Only visible columns are kept, which is how the tests see a filter's column appear or
        ' hide.
        Return Enumerable.Range(0, g.Cols.Count).Where(Function(c) g.Cols(c).Visible).Select(Function(c) g.Cols(c).Caption).ToArray()
    End Function

    ''' <summary>The cell of a card's row under a column caption.</summary>
    Public Function Cell(ByVal f As Form, ByVal card As Integer, ByVal caption As String) As Object
        Dim g = Grid(f)
        ' Single throws when the card is absent from the grid or appears on two rows; the same
        ' holds for the caption below.
        Dim row = Enumerable.Range(1, g.Rows.Count - 1).Single(Function(r) CInt(g(r, 0)) = card)
        Return g(row, Enumerable.Range(0, g.Cols.Count).Single(Function(c) g.Cols(c).Caption = caption))
    End Function
End Module

Public Class SearchTests

    <Fact>
    Public Sub WithoutFilterEveryCardIsListed()
        ' With no filter all three cards are listed, and the creation and birthday columns stay
        ' hidden.
        SearchForm.Open(Sub(f)
                            Assert.Equal({1, 2, 3}, SearchForm.Search(f))
                            Assert.Equal("3 carte(s)", Env.Find(Of Label)(f, "lblNoResult").Text)
                            Assert.DoesNotContain("Création", SearchForm.Shown(f))
                            Assert.DoesNotContain("Anniversaire", SearchForm.Shown(f))
                            Assert.Equal("Paris", SearchForm.Cell(f, 1, "Magasin"))
                            Assert.Equal(300D, CDec(SearchForm.Cell(f, 1, "Montant")))
                        End Sub)
    End Sub

    <Fact>
    Public Sub ClientFiltersNarrowTheRowsAndShowTheirColumns()
        SearchForm.Open(Sub(f)
                            ' Ticking the creation filter for January 2026 keeps only card 1,
                            ' created on 10 January, and shows its column.
                            Dim crea = Env.Find(Of Control)(f, "ucFDateCrea")
                            Env.Find(Of CheckBox)(crea, "chkFilter").Checked = True
                            SearchForm.SetDates(crea, #1/1/2026#, #1/31/2026#)
                            Assert.Equal({1}, SearchForm.Search(f))
                            Assert.Contains("Création", SearchForm.Shown(f))
                            Assert.Equal(#1/10/2026#, SearchForm.Cell(f, 1, "Création"))
                            ' Unticking the filter hides the column again; cbEmail index 2 then
                            ' leaves card 2, and index 0 clears that criterion.
                            Env.Find(Of CheckBox)(crea, "chkFilter").Checked = False
                            Env.Find(Of ComboBox)(f, "cbEmail").SelectedIndex = 2
                            Assert.Equal({2}, SearchForm.Search(f))
                            Assert.DoesNotContain("Création", SearchForm.Shown(f))
                            Env.Find(Of ComboBox)(f, "cbEmail").SelectedIndex = 0
                            Env.Find(Of ComboBox)(f, "cbMobile").SelectedIndex = 1
                            Assert.Equal({1, 2}, SearchForm.Search(f))
                            ' cbIntitule value 2 matches no card; the label then reads "Aucun
                            ' résultat", and the cursor is back to the default after the search.
                            Env.Find(Of ComboBox)(f, "cbIntitule").SelectedValue = 2
                            Assert.Equal({}, SearchForm.Search(f))
                            Assert.Equal("Aucun résultat", Env.Find(Of Label)(f, "lblNoResult").Text)
                            Assert.Equal(Cursors.Default, f.Cursor)
                        End Sub)
    End Sub

    <Fact>
    Public Sub TheBirthdayRangeComesFromItsDialogAndShowsItsColumn()
        SearchForm.Open(Sub(f)
                            ' Ticking opens the date dialog, answered by the first extra handler
                            ' with 1 March to 30 June 2026; the caption shows only day and month.
                            Env.Find(Of CheckBox)(f, "chkAnniv").Checked = True
                            Assert.Equal("Anniversaire du 01/03 au 30/06", Env.Find(Of CheckBox)(f, "chkAnniv").Text)
                            ' Card 1, born 15 March 1980, falls in the range even though the year
                            ' differs.
                            Assert.Equal({1, 3}, SearchForm.Search(f))
                            Assert.Contains("Anniversaire", SearchForm.Shown(f))
                            Assert.Equal(#3/15/1980#, SearchForm.Cell(f, 1, "Anniversaire"))
                            Env.Find(Of CheckBox)(f, "chkAnniv").Checked = False
                            ' Ticking again opens the dialog once more, and the second handler
                            ' answers it with 1 November 2026 to 31 March 2027, a range across the
                            ' year end that gives cards 1 and 2.
                            Env.Find(Of CheckBox)(f, "chkAnniv").Checked = True
                            Assert.Equal({1, 2}, SearchForm.Search(f))
                        End Sub,
                        Sub(dates) SearchForm.SetBirthdays(dates, #3/1/2026#, #6/30/2026#),
                        Sub(dates) SearchForm.SetBirthdays(dates, #11/1/2026#, #3/31/2027#))
    End Sub

    <Fact>
    Public Sub TheDepartementMustHaveOneTwoOrFiveDigits()
        ' Set by the message box handler and checked only after Open returns.
        Dim refused As String = Nothing
        SearchForm.Open(Sub(f)
                            ' "750" has three digits, so it is refused and the box is emptied.
                            SearchForm.SetFilter(f, "ucFDepartement", "750")
                            Assert.Equal("", Env.Find(Of TextBox)(Env.Find(Of Control)(f, "ucFDepartement"), "txtMin").Text)
                            SearchForm.SetFilter(f, "ucFDepartement", "75")
                            Assert.Equal({1, 2}, SearchForm.Search(f))
                            ' The five-digit value narrows the result from cards 1 and 2 to card 2
                            ' alone.
                            SearchForm.SetFilter(f, "ucFDepartement", "75001")
                            Assert.Equal({2}, SearchForm.Search(f))
                        End Sub,
                        Sub(m)
                            ' Closing the message lets the form carry on.
                            refused = Env.MessageOf(m)
                            m.Close()
                        End Sub)
        Assert.Equal("Erreur de saisie. Le département doit contenir 1, 2 ou 5 chiffres.", refused)
    End Sub

    <Fact>
    Public Sub PurchaseFiltersUseTheTotalsOrTheStoredPeriod()
        SearchForm.Open(Sub(f)
                            Dim periode = Env.Find(Of CheckBox)(f, "chkFilterPeriode")
                            ' The period checkbox is disabled until the amount filter is set and
                            ' the search has run.
                            Assert.False(periode.Enabled)
                            SearchForm.SetFilter(f, "ucFCA", "150")
                            Assert.Equal({1, 2}, SearchForm.Search(f))
                            Assert.Equal(500D, CDec(SearchForm.Cell(f, 2, "Montant")))
                            Assert.True(periode.Enabled)
                            periode.Checked = True
                            SearchForm.SetDates(Env.Find(Of Control)(f, "ucDateAchats"), #3/1/2026#, #3/31/2026#)
                            ' With the March period, the amount and visit count shown are those of
                            ' the period: card 1 has 200 from one visit.
                            Assert.Equal({1}, SearchForm.Search(f))
                            Assert.Equal(200D, CDec(SearchForm.Cell(f, 1, "Montant")))
                            Assert.Equal(1, CInt(SearchForm.Cell(f, 1, "Passages")))
                            Env.Find(Of CheckBox)(Env.Find(Of Control)(f, "ucFCA"), "chkFilter").Checked = False
                            ' Unticking the amount filter also unticks the period.
                            Assert.False(periode.Checked)
                            ' Only a minimum is given, because max defaults to empty; card 1 has
                            ' at least 2 visits.
                            SearchForm.SetFilter(f, "ucFPassages", "2")
                            Assert.Equal({1}, SearchForm.Search(f))
                        End Sub)
    End Sub

    <Fact>
    Public Sub GarconFiltersUseSizeIntervalsAndCuts()
        SearchForm.Open(Sub(f)
                            ' Card 1 is the only one with a size between 175 and 190.
                            SearchForm.SetFilter(f, "ucFTaille", "175", "190")
                            Assert.Equal({1}, SearchForm.Search(f))
                            Env.Find(Of CheckBox)(Env.Find(Of Control)(f, "ucFTaille"), "chkFilter").Checked = False
                            ' With the size filter off, cut value 1 keeps card 2.
                            Env.Find(Of ComboBox)(f, "cbCoupeVeste1").SelectedValue = 1
                            Assert.Equal({2}, SearchForm.Search(f))
                        End Sub)
    End Sub
End Class
