Public Class PrehledyTest
    Inherits ProgramTest

    ''' <summary>
    ''' The client's records of May 2014: two runs on the 5th and the closing rows (datum ending in
    ''' " 23:59:59c") of three May days, one June day, one July day and one day of 2013. Amounts such as
    ''' 1,1 or 0,45 have no exact binary form, so a total read in single precision shows its rounding.
    ''' </summary>
    Private Shared ReadOnly Zaznamy2014 As Object()() = {
        New Object() {1, "05.05.2014 08:00:00", "05.05.2014 10:00:00", 120, 0.9, 4.5},
        New Object() {2, "05.05.2014 12:00:00", "05.05.2014 12:15:00", 15, 0.2, 1},
        New Object() {3, "05.05.2014 23:59:59c", Nothing, 135, 1.1, 5.5},
        New Object() {4, "06.05.2014 23:59:59c", Nothing, 65, 2, 10},
        New Object() {5, "07.05.2014 23:59:59c", Nothing, 105, 0.45, 2.25},
        New Object() {6, "05.06.2014 23:59:59c", Nothing, 60, 0.5, 2.5},
        New Object() {7, "05.07.2014 23:59:59c", Nothing, 30, 0.5, 2.5},
        New Object() {8, "05.05.2013 23:59:59c", Nothing, 45, 9, 45}}

    ''' <summary>Makes a database file (SQLite, the table casy as README.md lays it out) with the given rows in the test's folder.</summary>
    Private Function Databaze(ByVal nazev As String, ByVal zaznamy As IEnumerable(Of Object())) As String
        Dim cesta = Path.Combine(Docasna, nazev)
        Using spojeni As New SqliteConnection("Data Source=" & cesta)
            spojeni.Open()
            Using prikaz As New SqliteCommand("CREATE TABLE casy (ID INTEGER PRIMARY KEY, datum TEXT, casStart TEXT, casStop TEXT, casRozdil DOUBLE, tick INTEGER, provozHod DOUBLE, uzivatel TEXT, spotreba DOUBLE, castka DOUBLE)", spojeni)
                prikaz.ExecuteNonQuery()
            End Using
            For Each zaznam In zaznamy
                ' Each row's six values bind in order to the ? marks: ID, datum, casStop, tick,
                ' spotreba, castka. Columns left out of the INSERT stay NULL.
                Using prikaz As New SqliteCommand("INSERT INTO casy (ID, datum, casStop, tick, spotreba, castka) VALUES (?, ?, ?, ?, ?, ?)", spojeni)
                    For Each hodnota In zaznam
                        prikaz.Parameters.Add(New SqliteParameter() With {.Value = hodnota})
                    Next
                    prikaz.ExecuteNonQuery()
                End Using
            Next
        End Using
        Return cesta
    End Function

    ''' <summary>The closing rows of the first n days of this year.</summary>
    Private Shared Function DnyLetos(ByVal n As Integer) As IEnumerable(Of Object())
        ' IDs run from 101 to 100 + n. Each row closes one day from 1 January to n January of the
        ' current year, with tick 60, spotreba 1 and castka 5.
        Return Enumerable.Range(1, n).Select(Function(den) New Object() {100 + den, New Date(Date.Now.Year, 1, den).ToString("dd.MM.yyyy") & " 23:59:59c", Nothing, 60, 1, 5})
    End Function

    ''' <summary>The program thread's overviews window (call on that thread).</summary>
    Private Shared Function Prehled() As prehledy
        Return Global.AutoVypPC_Admin.My.MyProject.Forms.prehledy
    End Function

    ''' <summary>Menu Nabídka > Otevřít přehledy; waits for the window's first load after 300 ms.</summary>
    Private Shared Sub OtevriPrehledy(ByVal program As SpustenyProgram)
        program.Udelej(Sub() program.Hlavni.OtevřítPřehledyToolStripMenuItem.PerformClick())
        SpustenyProgram.Pockej(Function() program.Cti(Function() Prehled().NacetlJsemLoad = 1))
    End Sub

    Private Shared Sub VyberDatabazi(ByVal program As SpustenyProgram, ByVal cesta As String)
        ' The dialog is fetched first, so Souborem can set its starting folder before the click
        ' opens it.
        Dim dialog = program.Cti(Function() Prehled().OpenFileDialog1)
        program.Odpovez(Sub() Prehled().ButtonSlozka.PerformClick(), SpustenyProgram.Souborem(dialog, cesta))
    End Sub

    ''' <summary>The IDs of the shown rows, and the two labels under them.</summary>
    Private Shared Function Zobrazeno(ByVal program As SpustenyProgram) As String()
        Return program.Cti(Function()
                               ' IDs come in the DataTable's order, which the expected strings
                               ' show as descending.
                               Dim tabulka = DirectCast(Prehled().DataGridView1.DataSource, DataTable)
                               Return {String.Join(",", tabulka.Rows.Cast(Of DataRow)().Select(Function(r) r("ID"))), Prehled().LabelCelkemZa.Text, Prehled().LabelDobaProvozu.Text}
                           End Function)
    End Function

    ''' <summary>Starts with a settings file of the given currency (line 3), opens the overviews and chooses the 2014 records.</summary>
    Private Function Prehledy2014(ByVal mena As String) As SpustenyProgram
        Dim cestaDB = Databaze("PC.mdb", Zaznamy2014)
        Dim program = Spust()
        OtevriNastaveni(program, SouborNastaveni(New Dictionary(Of Integer, String) From {{3, mena}}))
        OtevriPrehledy(program)
        VyberDatabazi(program, cestaDB)
        Return program
    End Function

    Private Shared Function Zamceno(ByVal program As SpustenyProgram) As Boolean()
        ' A locked window gives {False, False, False, False, True}: the show button and three
        ' radio buttons hidden, LabelProslaZkusebniLhuta shown.
        Return program.Cti(Function() New Boolean() {Prehled().ButtonZobrazData.Visible, Prehled().RadioButtonDny.Visible, Prehled().RadioButtonMesice.Visible, Prehled().RadioButtonRok.Visible, Prehled().LabelProslaZkusebniLhuta.Visible})
    End Function

    <Fact>
    Public Sub DenniPrehled()
        Dim program = Prehledy2014("Kc")

        program.Udelej(Sub()
                           Prehled().DateTimeDatumZkalendare.Value = New Date(2014, 5, 5)
                           Prehled().ButtonZobrazData.PerformClick()
                       End Sub)

        ' The totals come from closing row 3 alone: 1,1 kW, 5,5 Kč, and tick 135 shown as 2hod.
        ' 15min. Runs 1 and 2 are listed but not added.
        Assert.Equal({"3,2,1", "Celkem za den: 1,1kW  (1100W)      5,5 Kč", "Celková doba provozu: 2hod. 15min.  (od půlnoci do půlnoci)"}, Zobrazeno(program))
    End Sub

    <Fact>
    Public Sub MesicniARocniPrehledSCeskymMnoznymCislem()
        Dim program = Prehledy2014("Euro")
        program.Udelej(Sub()
                           Prehled().DateTimeDatumZkalendare.Value = New Date(2014, 5, 20)
                           Prehled().RadioButtonMesice.PerformClick()
                       End Sub)

        ' May has three closing days: 1,1 + 2 + 0,45 = 3,55 kW, 17,75 €, and 135 + 65 + 105 = 305
        ' = 5hod. 05min. The yearly figures are 12 × 3,55 = 42,6 kW and 12 × 17,75 = 213 €.
        Assert.Equal({"5,4,3,2,1", "Celkem za 3 dny: 3,55kW  (3550W)      17,75 €                   Teoreticky za rok (12 x 3 dny v měsíci):   42,6 kW     213 €",
                      "Celková doba provozu: 5hod. 05min.  (od půlnoci do půlnoci)"}, Zobrazeno(program))

        program.Udelej(Sub() Prehled().DateTimeDatumZkalendare.Value = New Date(2014, 6, 1))
        program.Udelej(Sub() Prehled().ButtonZobrazData.PerformClick())
        ' June has one closing day: 12 × 0,5 = 6 kW, 12 × 2,5 = 30 €, and tick 60 gives 1hod.
        ' 00min.
        Assert.Equal({"6", "Celkem za 1 den: 0,5kW  (500W)      2,5 €                   Teoreticky za rok (12 x 1 den v měsíci):   6 kW     30 €",
                      "Celková doba provozu: 1hod. 00min.  (od půlnoci do půlnoci)"}, Zobrazeno(program))

        program.Udelej(Sub() Prehled().RadioButtonRok.PerformClick())
        ' The year view lists only closing rows 3 to 7 and leaves out the 2013 row. It sums to
        ' 4,55 kW, 22,75 € and 395 = 6hod. 35min., with no yearly estimate after the amount.
        Assert.Equal({"7,6,5,4,3", "Celkem za 5 dní: 4,55kW  (4550W)      22,75 €                   ", "Celková doba provozu: 6hod. 35min.  (od půlnoci do půlnoci)"}, Zobrazeno(program))
    End Sub

    <Fact>
    Public Sub BezSouboruSeNicNehledaAEscOknoZavre()
        Dim program = Spust()
        OtevriPrehledy(program)

        ' With no database chosen, the grid has no source and nothing is locked.
        Assert.Null(program.Cti(Function() Prehled().DataGridView1.DataSource))
        Assert.Equal({True, True, True, True, False}, Zamceno(program))

        program.StiskniEsc(Of prehledy)(Function() Prehled().DataGridView1)
    End Sub

    <Fact>
    Public Sub ZkusebniDobaZamkneNezaregistrovanyPrehledOdOsmiDnuLetos()
        Dim program = Spust()
        OtevriPrehledy(program)
        VyberDatabazi(program, Databaze("sedm.mdb", DnyLetos(7)))
        ' For an unregistered program, seven closing days this year leave the window usable and
        ' eight lock it.
        Assert.Equal({True, True, True, True, False}, Zamceno(program))

        Dim osmy = Databaze("osm.mdb", DnyLetos(8))
        VyberDatabazi(program, osmy)
        Assert.Equal({False, False, False, False, True}, Zamceno(program))

        program.Udelej(Sub() Prehled().Close())
        OtevriRegistraci(program)
        ' PlnimSnLJ runs first, then entry 1 of poleKoduLJ serves as the key. Registering unlocks
        ' the same eight-day file.
        Dim kod = program.Cti(Function()
                                  kody.PlnimSnLJ()
                                  Return program.Hlavni.poleKoduLJ(1)
                              End Function)
        VlozKlic(program, kod)
        OtevriPrehledy(program)
        VyberDatabazi(program, osmy)
        Assert.Equal({True, True, True, True, False}, Zamceno(program))
    End Sub

End Class
