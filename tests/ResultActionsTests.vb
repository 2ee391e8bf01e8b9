' What the search form does with its result: print the list, queue the cards for printing,
' show the observations column, open a card.
Imports System.IO
Imports Xunit

''' <summary>
''' Runs the search form's actions on the seeded cards and checks their effects outside the form:
''' the file the printer stub writes, the rows queued in FidelPrint, the options file that keeps
''' shown columns, and the grid after a card dialog. Dialogs the actions open are answered by
''' WithDialogs handlers in the order they appear.
''' </summary>
Public Class ResultActionsTests

    Private Shared Function PrintQueue() As Integer
        ' opt 1 is the integer of EtiqPrintOpt.FidelGarcon, which the AddFidelPrint stub stores as
        ' a number.
        Return CInt(Env.Scalar("SELECT COUNT(*) FROM FidelPrint WHERE opt = 1"))
    End Function

    <Fact>
    Public Sub PrintingWritesTheCriteriaAndTheVisibleRows()
        SearchForm.Open(Sub(f)
                            SearchForm.SetFilter(f, "ucFCA", "150")
                            Env.Find(Of CheckBox)(f, "chkFilterPeriode").Checked = True
                            SearchForm.SetDates(Env.Find(Of Control)(f, "ucDateAchats"), #3/1/2026#, #3/31/2026#)
                            Env.Find(Of ComboBox)(f, "cbEmail").SelectedIndex = 1
                            SearchForm.Search(f)
                            Env.Find(Of Button)(f, "btPrint").PerformClick()
                        End Sub,
                        Sub(preview) preview.Close())
        ' The printer stub writes the title, a blank line, one or more lines per header row, a
        ' blank line, the column captions and then the grid rows.
        Dim lines = File.ReadAllLines(Syvoza.slCommun.CGridPrinter.OutputFile)
        Assert.Equal("Tous les magasins", lines(2))
        ' The dates come out as dd/MM/yyyy, as the date range's StartDateStr and EndDateStr give
        ' them.
        Assert.Equal("C.A. à partir de 150 entre le 01/03/2026 et le 31/03/2026", lines(4))
        Assert.Equal("Ayant un email", lines(5))
        ' The caption row lists only visible columns, so the Création column must be hidden on the
        ' search grid.
        Assert.Contains(lines, Function(l) l.StartsWith("N°" & vbTab & "Magasin") AndAlso Not l.Contains("Création"))
        ' The amount 200 is printed as "200,00" under the French culture that Env sets.
        Assert.Contains(lines, Function(l) l.StartsWith("1" & vbTab & "Paris") AndAlso l.Contains(vbTab & "200,00"))
        ' Nine lines leave room for a single card under the captions: of the seeded cards only
        ' card 1 has an email and a March spend of at least 150.
        Assert.Equal(9, lines.Length)
    End Sub

    <Fact>
    Public Sub TheListedCardsAreQueuedForPrintingAndCounted()
        Dim message As String = Nothing
        SearchForm.Open(Sub(f)
                            Assert.Equal(0, CInt(Env.Find(Of C1.Win.C1Input.C1Label)(f, "lblPrintCount").Value))
                            SearchForm.Search(f)
                            Env.Find(Of Button)(f, "btPrintEtiq").PerformClick()
                            ' An unfiltered search lists the three seeded cards, and the counter
                            ' then shows 3.
                            Assert.Equal(3, CInt(Env.Find(Of C1.Win.C1Input.C1Label)(f, "lblPrintCount").Value))
                            Env.Find(Of ComboBox)(f, "cbMobile").SelectedIndex = 1
                            Env.Raise(f, "OnKeyDown", New KeyEventArgs(Keys.F7))
                        End Sub,
                        Sub(m)
                            message = Env.MessageOf(m)
                            m.Close()
                        End Sub)
        Assert.Equal("3 carte(s) de fidélité ont été ajoutées à la liste d'impression.", message)
        Assert.Equal(3, PrintQueue())
        Env.WithDialogs(AddressOf Env.Entry("frmDetail", "FidelRech").Run,
                        Sub(f)
                            Assert.Equal(3, CInt(Env.Find(Of C1.Win.C1Input.C1Label)(f, "lblPrintCount").Value))
                            SearchForm.Search(f)
                            Env.Raise(f, "OnKeyDown", New KeyEventArgs(Keys.F7))
                            f.Close()
                        End Sub,
                        Sub(m) m.Close())
        ' The second opening starts with the 3 cards already queued and adds the same three again,
        ' giving 6.
        Assert.Equal(6, PrintQueue())
    End Sub

    <Fact>
    Public Sub TheObservationsColumnShownByF6IsKeptForTheNextOpening()
        ' Without the options file, the observations column starts hidden; F6 writes its choice
        ' there for the next opening.
        File.Delete(Environment.GetEnvironmentVariable("EXTGARCON_OPTIONS"))
        SearchForm.Open(Sub(f)
                            Assert.DoesNotContain("Observations", SearchForm.Shown(f))
                            Env.Raise(f, "OnKeyDown", New KeyEventArgs(Keys.F6))
                            SearchForm.Search(f)
                            ' Card 1's seeded observations are "ourlet".
                            Assert.Equal("ourlet", SearchForm.Cell(f, 1, "Observations"))
                        End Sub)
        Env.WithDialogs(AddressOf Env.Entry("frmDetail", "FidelRech").Run,
                        Sub(f)
                            Assert.Contains("Observations", SearchForm.Shown(f))
                            f.Close()
                        End Sub)
    End Sub

    <Fact>
    Public Sub ADoubleClickedRowOpensItsCardAndOKSearchesAgain()
        Dim card As String = Nothing
        SearchForm.Open(Sub(f)
                            SearchForm.Search(f)
                            Dim grid = SearchForm.Grid(f)
                            ' The row is found by the card number in column 0 rather than by
                            ' position, and starts at 1 to skip the fixed caption row.
                            grid.Row = Enumerable.Range(1, grid.Rows.Count - 1).Single(Function(r) CInt(grid(r, 0)) = 2)
                            Env.Raise(grid, "OnDoubleClick", EventArgs.Empty)
                            ' Four rows instead of three show that OK on the card dialog searched
                            ' again and picked up card 4, inserted while the dialog was open.
                            Assert.Equal(4, grid.Rows.Count - grid.Rows.Fixed)
                        End Sub,
                        Sub(info)
                            card = Env.Find(Of TextBox)(info, "txtCard").Text
                            Env.Exec("INSERT INTO CarteFidel (id, idMag, nom, dateCreation) VALUES (4, 2, 'Nouveau', '2026-04-01')")
                            info.AcceptButton.PerformClick()
                        End Sub)
        ' The dialog listed card 2's columns, so the double click opened the chosen row's card.
        Assert.Contains("nom : Bernard", card)
    End Sub
End Class
