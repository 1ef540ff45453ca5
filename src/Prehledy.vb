' Loads timed records from the casy table of a Jet database file that the user picks, lists them
' in a grid for a day, a month or a year, and sums ticks, consumption and price into two summary
' labels. ButtonZobrazData_Click is the hub: the radio buttons, the file button and a one-shot
' timer after Load all reach it through PerformClick. It first counts this year's marked rows into
' CelkemDniVdb, then fills the grid. Next it calls NactiDataProLabely, which sums the marked rows
' and calls PrevodTickNaCas2 for hours and minutes. Finally vyprseloAnoNe may hide the controls.
' CestaDB stays empty until a file is picked, so no query runs before that.
Imports System.Data.OleDb


Public Class prehledy

    ''' <summary>
    ''' Holds the casy table bound to DataGridView1; it is cleared before each fill so rows are
    ''' replaced rather than appended.
    ''' </summary>
    Public DataSetMuj As New DataSet()
    ''' <summary>
    ''' Filled by NactiDataProLabely and DataSetMujload by CelkemDnivDBPocitam; the totals
    ''' themselves are read through a separate reader over the same command.
    ''' </summary>
    Public DataSetMujProLabely As New DataSet()
    Public DataSetMujload As New DataSet()


    'vyrobime promenne
    Public DatumKompletniZkalendare As String = "" 'tento den 22.5 (den od 0 do 24 hod.)
    Public DatumMesicRokZkalendare As String = ""  'tento rok-mesic 5.2014 (mesicni prehled v danem roce)
    ''' <summary>
    ''' Set per mode in ButtonZobrazData_Click; in year mode NactiDataProLabely cuts it down to its
    ''' first four characters.
    ''' </summary>
    Public vstupniDatumDoDotazu As String = ""
    Public DnyZCelkuDatabaze As Single = 0        ' - celkem odpracovano dni ve slozene databazi
    Public TickyZCelkuDatabaze As Single = 0      ' suma vsech tack v danem prostredi SQL vyberu
    ''' <summary>
    ''' Stays 0 until the post-load timer ticks, so RadioButtonDny's handler ignores the Checked
    ''' change made during Load.
    ''' </summary>
    Public NacetlJsemLoad As Single = 0           ' nacetli jsme tabulku na loadu cili prvnimu vstupu do programu
    Public hodinyZticku2 As Double = 0
    ''' <summary>
    ''' Kept as a string so PrevodTickNaCas2 can prefix a leading zero.
    ''' </summary>
    Public minutyZticku2 As String = 0
    ''' <summary>
    ''' Count of this year's marked rows; vyprseloAnoNe compares it with 8.
    ''' </summary>
    Public CelkemDniVdb As Single = 0
    Public CestaDB As String = ""
    Public sqlspojeni As New OleDbConnection("provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & CestaDB)


    ''' <summary>
    ''' Only rebuilds the date strings and shows the refresh hint; the grid reloads when the button
    ''' is clicked or the mode changes.
    ''' </summary>
    Private Sub DateTimeDatumZkalendare_ValueChanged(sender As Object, e As EventArgs) Handles DateTimeDatumZkalendare.ValueChanged
        Try
            VezmiSiDatumZkalendareDoPromenne()
            LabelObnoveniTabulky.Visible = True
        Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Information)
        End Try
    End Sub

    Private Sub prehledy_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        'zavreni okna po stisku Esc
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub



    Private Sub prehledy_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LabelObnoveniTabulky.Visible = False
        ' Builds the date strings from the picker so they exist before the first query.
        VezmiSiDatumZkalendareDoPromenne()
        vstupniDatumDoDotazu = DatumKompletniZkalendare
        ' If this changes the value, RadioButtonDny's handler runs, but NacetlJsemLoad is still 0,
        ' so the first load waits for the timer.
        RadioButtonDny.Checked = True
        TimerNacteniTabulkyPoLoadu.Enabled = True

    End Sub


    Private Sub ButtonZobrazData_Click(sender As Object, e As EventArgs) Handles ButtonZobrazData.Click
        Dim vstupniDatumDoDotazuKonec As String = ""
        Try
            ' A path of three characters or fewer counts as no database chosen, so an empty
            ' CestaDB does nothing.
            If Len(CestaDB) > 3 Then
                ' Counted before the grid so vyprseloAnoNe at the end sees the current count.
                CelkemDnivDBPocitam()

                Dim spojeniDB As New OleDbConnection("provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & CestaDB)
                Dim sqlRetez As String
                Dim DatovyAdapter As OleDbDataAdapter
                Dim sqlPrikaz As OleDbCommand

                LabelObnoveniTabulky.Visible = False

                If RadioButtonDny.Checked = True Then
                    vstupniDatumDoDotazu = DatumKompletniZkalendare  ' VSTUPNI DOTAZ
                End If
                If RadioButtonMesice.Checked = True Then    '5.5.2014
                    vstupniDatumDoDotazu = DatumMesicRokZkalendare  ' VSTUPNI DOTAZ
                End If
                If RadioButtonRok.Checked = True Then    '5.5.2014  --- rok je vlastne to same co mesic, jen rozsireny, upravime vstupni datum
                    ' The month string is "MM.YYYY", so characters 4 to 7 are the year: "05.2014"
                    ' gives "2014", then the " 23:59:59c" suffix is added.
                    vstupniDatumDoDotazu = Mid(DatumMesicRokZkalendare, 4, 4) & " 23:59:59c"
                End If

                ' In an OLE DB LIKE pattern "_" matches one character, so the casStop condition
                ' needs at least one more character after the date text.
                vstupniDatumDoDotazuKonec = vstupniDatumDoDotazu & "_"

                DataSetMuj.Clear()

                sqlRetez = "SELECT ID, datum, casStart, casStop, casRozdil, tick, provozHod, uzivatel, spotreba, castka FROM casy WHERE datum like @vstupniDatumDoDotazu or casStop like @vstupniDatumDoDotazuKonec ORDER BY ID DESC"
                sqlPrikaz = New OleDbCommand(sqlRetez, spojeniDB)
                ' OLE DB binds parameters by position, not by name, so these two values fill the
                ' two placeholders in order. For day "05.05.2014" they are "%05.05.2014%" and
                ' "%05.05.2014_%".
                sqlPrikaz.Parameters.AddWithValue(vstupniDatumDoDotazu, "%" & vstupniDatumDoDotazu & "%")
                sqlPrikaz.Parameters.AddWithValue(vstupniDatumDoDotazuKonec, "%" & vstupniDatumDoDotazuKonec & "%")


                If spojeniDB.State = ConnectionState.Closed Then
                    spojeniDB.Open()
                End If

                DatovyAdapter = New OleDbDataAdapter(sqlPrikaz)
                DatovyAdapter.Fill(DataSetMuj, "casy")
                DataGridView1.DataSource = DataSetMuj.Tables("casy")

                spojeniDB.Close()

                ' Labels are computed after the grid, and the lock check runs last so it uses the
                ' count from CelkemDnivDBPocitam.
                NactiDataProLabely()
                vyprseloAnoNe()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' Builds "DD.MM.YYYY" and "MM.YYYY" with zero padding; 5 May 2014 gives "05.05.2014" and
    ''' "05.2014".
    ''' </summary>
    Public Sub VezmiSiDatumZkalendareDoPromenne()
        Dim vstupniDenKalendare As String = ""
        Dim vstupniMesicKalendare As String = ""
        Dim vstupniRokKalendare As String = ""
        vstupniDenKalendare = CStr(DateTimeDatumZkalendare.Value.Day)
        vstupniMesicKalendare = CStr(DateTimeDatumZkalendare.Value.Month)
        vstupniRokKalendare = CStr(DateTimeDatumZkalendare.Value.Year)
        ' The digit string is compared numerically with 10, so "5" gets padded to "05" but "12" is
        ' left alone.
        If vstupniDenKalendare < 10 Then
            vstupniDenKalendare = "0" + vstupniDenKalendare
        End If
        If vstupniMesicKalendare < 10 Then
            vstupniMesicKalendare = "0" + vstupniMesicKalendare
        End If
        DatumKompletniZkalendare = vstupniDenKalendare + "." + vstupniMesicKalendare + "." + vstupniRokKalendare
        DatumMesicRokZkalendare = vstupniMesicKalendare + "." + vstupniRokKalendare
    End Sub

    Public Sub NactiDataProLabely()
        If Len(CestaDB) > 3 Then
            Dim cenaCelkemKcZaInterval As Double
            Dim spotrebaCelkemKWZaInterval As Double
            Dim spotrebaCelkemWZaInterval As Double
            Dim posilanaMena As String
            Dim spojeniDB As New OleDbConnection("provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & CestaDB)
            Dim sqlPrikaz As OleDbCommand
            Dim sqlRetez As String
            Dim DatovyAdapter As OleDbDataAdapter
            Dim dotaz2 As OleDbDataReader

            DataSetMujProLabely.Clear()

            spotrebaCelkemKWZaInterval = 0
            cenaCelkemKcZaInterval = 0

            ' In year mode the field holds "2014 23:59:59c"; keeping the first four characters
            ' leaves "2014", and the suffix is added back in the pattern below. This also
            ' overwrites the shared field.
            If RadioButtonRok.Checked = True Then
                vstupniDatumDoDotazu = Mid(vstupniDatumDoDotazu, 1, 4)
            End If


            sqlRetez = "SELECT tick, spotreba, castka FROM casy WHERE datum like @vstupniDatumDoDotazu"
            sqlPrikaz = New OleDbCommand(sqlRetez, spojeniDB)
            ' Only rows whose datum contains the date followed by " 23:59:59c" are summed:
            ' "%05.05.2014 23:59:59c%" for a day, "%05.2014 23:59:59c%" for a month, "%2014
            ' 23:59:59c%" for a year. Each such row counts as one day below.
            sqlPrikaz.Parameters.AddWithValue(vstupniDatumDoDotazu, "%" & vstupniDatumDoDotazu & " 23:59:59c%")

            If spojeniDB.State = ConnectionState.Closed Then
                spojeniDB.Open()
            End If

            DatovyAdapter = New OleDbDataAdapter(sqlPrikaz)
            DatovyAdapter.Fill(DataSetMujProLabely, "casy")

            ' Fill leaves the already open connection open, so the same command can be run again
            ' as a reader for the sums.
            dotaz2 = sqlPrikaz.ExecuteReader

            DnyZCelkuDatabaze = 0
            TickyZCelkuDatabaze = 0

            Try
                While dotaz2.Read
                    DnyZCelkuDatabaze = DnyZCelkuDatabaze + 1
                    ' A NULL in tick, spotreba or castka makes the addition throw; the connection
                    ' is closed, and the error ends up in the message box of ButtonZobrazData_Click.
                    TickyZCelkuDatabaze += dotaz2("tick")
                    spotrebaCelkemKWZaInterval += dotaz2("spotreba")
                    cenaCelkemKcZaInterval += dotaz2("castka")
                End While
            Finally
                spojeniDB.Close()
            End Try

            ' Turns the summed ticks into hodinyZticku2 and minutyZticku2 for the labels below.
            PrevodTickNaCas2()

            spotrebaCelkemWZaInterval = 0
            ' kW times 1000, so 1.5 becomes 1500.
            spotrebaCelkemWZaInterval = spotrebaCelkemKWZaInterval * 1000

            posilanaMena = ""
            ' Any setting other than "Kc" or "Euro" leaves the currency text empty.
            Select Case Form1.PoleNastaveni(3)
                Case "Kc"
                    posilanaMena = "Kč"
                Case "Euro"
                    posilanaMena = "€"
            End Select

            If RadioButtonDny.Checked = True Then
                LabelCelkemZa.Text = "Celkem za den: " & spotrebaCelkemKWZaInterval & "kW  (" & spotrebaCelkemWZaInterval & "W)      " & cenaCelkemKcZaInterval & " " & posilanaMena
                LabelDobaProvozu.Text = "Celková doba provozu: " & hodinyZticku2 & "hod. " & minutyZticku2 & "min.  (od půlnoci do půlnoci)"
            End If

            Dim posilanaDenoChDny As String = ""
            ' Czech plural: 1 gives "den", 2 to 4 give "dny", and anything else, including 0,
            ' gives "dní".
            Select Case DnyZCelkuDatabaze
                Case 1
                    posilanaDenoChDny = "den"
                Case 2
                    posilanaDenoChDny = "dny"
                Case 3
                    posilanaDenoChDny = "dny"
                Case 4
                    posilanaDenoChDny = "dny"
                Case Else
                    posilanaDenoChDny = "dní"
            End Select

            'ROCNI DOPOC A VYPIS
            Dim roceniCelkemKWZaInterval As Double = 0      ' roce kilowathodiny * 12, zatim jen rocni
            ' For example, 30 kW in a month projects to 360 kW a year; the price is scaled the
            ' same way.
            roceniCelkemKWZaInterval = 12 * spotrebaCelkemKWZaInterval
            Dim roceniCelkemCastkaZaInterval As Double = 0
            roceniCelkemCastkaZaInterval = 12 * cenaCelkemKcZaInterval

            If RadioButtonMesice.Checked = True Then
                LabelCelkemZa.Text = "Celkem za " & DnyZCelkuDatabaze & " " & posilanaDenoChDny & ": " & spotrebaCelkemKWZaInterval & "kW  (" & spotrebaCelkemWZaInterval & "W)      " & cenaCelkemKcZaInterval & " " & posilanaMena & "                   Teoreticky za rok (12 x " & DnyZCelkuDatabaze & " " & posilanaDenoChDny & " v měsíci):   " & roceniCelkemKWZaInterval & " kW     " & roceniCelkemCastkaZaInterval & " " & posilanaMena
                LabelDobaProvozu.Text = "Celková doba provozu: " & hodinyZticku2 & "hod. " & minutyZticku2 & "min.  (od půlnoci do půlnoci)"
            End If

            If RadioButtonRok.Checked = True Then
                LabelCelkemZa.Text = "Celkem za " & DnyZCelkuDatabaze & " " & posilanaDenoChDny & ": " & spotrebaCelkemKWZaInterval & "kW  (" & spotrebaCelkemWZaInterval & "W)      " & cenaCelkemKcZaInterval & " " & posilanaMena & "                   "
                LabelDobaProvozu.Text = "Celková doba provozu: " & hodinyZticku2 & "hod. " & minutyZticku2 & "min.  (od půlnoci do půlnoci)"
            End If

        End If

    End Sub

    ''' <summary>
    ''' Splits the tick total by 60 through its text form, looking for a comma as the decimal
    ''' separator. For 135 ticks, "2,25" gives 2 hours, 120 minutes, remainder 15. For 65 ticks,
    ''' remainder 5 becomes "05". For 120 ticks there is no comma, so the hours are "2" and the
    ''' minutes are "00".
    ''' </summary>
    Public Sub PrevodTickNaCas2()
        Dim minutyPoPrevoduVer2 As String = ""
        Dim minutyCelkemPoPrevodu As Single
        Dim hodinyPoPrevoduVer2 As Single
        Dim PozicePrevodu As Single
        Dim PoziceNaktereChciMazat As Single
        ' The Single becomes text through the current culture, which decides whether a comma
        ' appears in the division result.
        Dim TickyZCeluPro2 As String = TickyZCelkuDatabaze

        PozicePrevodu = 0
        PoziceNaktereChciMazat = 0
        hodinyPoPrevoduVer2 = 0
        minutyCelkemPoPrevodu = 0

        minutyPoPrevoduVer2 = TickyZCeluPro2 / 60
        PozicePrevodu = 0
        For i = 1 To Len(minutyPoPrevoduVer2)
            If Mid(minutyPoPrevoduVer2, i, 1) = "," Then
                PozicePrevodu = 1
                PoziceNaktereChciMazat = i
            End If
        Next
        If PozicePrevodu = 1 Then
            hodinyPoPrevoduVer2 = Mid(minutyPoPrevoduVer2, 1, PoziceNaktereChciMazat - 1)  'udelalo tu halu, ze ho zaokrouhluje nahoru!
            minutyCelkemPoPrevodu = hodinyPoPrevoduVer2 * 60
            ' The remainder is ticks minus whole hours times 60, stored as text.
            minutyZticku2 = TickyZCeluPro2 - minutyCelkemPoPrevodu
            ' The text is compared numerically, so single-digit minutes get a leading zero.
            If minutyZticku2 < 10 Then
                minutyZticku2 = "0" + minutyZticku2
            End If
            hodinyZticku2 = hodinyPoPrevoduVer2
        Else
            hodinyZticku2 = minutyPoPrevoduVer2
            minutyZticku2 = "00"
        End If
    End Sub

    Private Sub RadioButtonDny_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonDny.CheckedChanged
        ' Ignored until the post-load timer has set NacetlJsemLoad, so the Checked assignment in
        ' Load does not query early.
        If NacetlJsemLoad = 1 Then
            ButtonZobrazData.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' CheckedChanged fires for both the button losing and the button gaining the check. Switching
    ''' modes therefore triggers a reload from each of them, and the later one runs with the final
    ''' mode.
    ''' </summary>
    Private Sub RadioButtonMesice_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonMesice.CheckedChanged
        ButtonZobrazData.PerformClick()
    End Sub

    Private Sub RadioButtonRok_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonRok.CheckedChanged
        ButtonZobrazData.PerformClick()
    End Sub

    Private Sub prehledy_Resize(sender As Object, e As EventArgs) Handles Me.Resize
    End Sub

    ''' <summary>
    ''' Arms the timer so the layout runs on its next tick rather than on every size step.
    ''' </summary>
    Private Sub prehledy_SizeChanged(sender As Object, e As EventArgs) Handles Me.SizeChanged
        ' pokud timer spozdi vykonani
        TimerVelikostOkna.Enabled = True
    End Sub

    Private Sub TimerVelikostOkna_Tick(sender As Object, e As EventArgs) Handles TimerVelikostOkna.Tick
        ' This is a fresh local at 0 on every tick, so the body always runs; disabling the timer
        ' at the end is what limits it to once per arming.
        Dim StavTimeru As Single = 0
        ' kontrola, jestli uz prebehl timer
        If StavTimeru = 0 Then
            ' Proměnná ŠÍŘKA:
            Dim ZmenSirku As Double = 0
            ' Leaves a 20 px right margin. With the form 800 wide and the grid at left 12 with
            ' width 700, the change is 68, giving a width of 768.
            ZmenSirku = Me.Width - DataGridView1.Width - DataGridView1.Left - 20
            DataGridView1.Width += ZmenSirku

            ' Proměnná VÝŠKA:
            Dim ZmenVysku As Double = 0
            ' Reserves 45 + 12 + 35 = 92 px under the grid for the summary labels.
            ZmenVysku = Me.Height - DataGridView1.Top - DataGridView1.Height - 45 - 12 - 35
            DataGridView1.Height += ZmenVysku
            LabelCelkemZa.Top = DataGridView1.Top + DataGridView1.Height + 10
            LabelDobaProvozu.Top = DataGridView1.Top + DataGridView1.Height + 5 + LabelCelkemZa.Height + 10
            ' Sits on the same row as LabelDobaProvozu.
            LabelOdPulnoci.Top = DataGridView1.Top + DataGridView1.Height + 5 + LabelCelkemZa.Height + 10
            StavTimeru = 1
            TimerVelikostOkna.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Does a one-shot first load after the form is up. The flag is set before the click so that
    ''' RadioButtonDny reacts from then on.
    ''' </summary>
    Private Sub TimerNacteniTabulkyPoLoadu_Tick(sender As Object, e As EventArgs) Handles TimerNacteniTabulkyPoLoadu.Tick
        If NacetlJsemLoad = 0 Then
            NacetlJsemLoad = 1
            TimerNacteniTabulkyPoLoadu.Enabled = False
            ButtonZobrazData.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Unless Form1.PovoleniProgramu is 1, reaching 8 counted rows hides the query controls and
    ''' shows the expiry label; this class never makes them visible again.
    ''' </summary>
    Public Sub vyprseloAnoNe()
        If Form1.PovoleniProgramu = 1 Then
        Else
            If CelkemDniVdb >= 8 Then
                ButtonZobrazData.Visible = False
                RadioButtonDny.Visible = False
                RadioButtonMesice.Visible = False
                RadioButtonRok.Visible = False
                LabelProslaZkusebniLhuta.Visible = True
            End If
        End If
    End Sub

    Private Sub ButtonSlozka_Click(sender As Object, e As EventArgs) Handles ButtonSlozka.Click
        If OpenFileDialog1.ShowDialog = DialogResult.OK Then

            ' Reloads right away with the chosen file.
            CestaDB = OpenFileDialog1.FileName
            TextBoxSlozkaCesta.Text = CestaDB
            Dim spojeniDB As New OleDbConnection("provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & CestaDB)

            ButtonZobrazData.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Counts this year's marked rows into CelkemDniVdb. Any error is swallowed, so the count keeps
    ''' whatever value it last reached.
    ''' </summary>
    Public Sub CelkemDnivDBPocitam()
        Try
            Dim spojeniDB As New OleDbConnection("provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & CestaDB)

            Dim sqlPrikaz As OleDbCommand
            Dim sqlRetez As String
            Dim DatovyAdapter As OleDbDataAdapter
            Dim dotaz2 As OleDbDataReader
            Dim RokPoslednihoZaznamu As String

            DataSetMujload.Clear()
            ' The year comes from the system clock, not from the date picker.
            RokPoslednihoZaznamu = System.DateTime.Now.Year.ToString
            sqlRetez = "SELECT tick FROM casy WHERE datum like @vstupniDatumDoDotazu"
            sqlPrikaz = New OleDbCommand(sqlRetez, spojeniDB)
            ' Binding is positional, so the year string used as the name does not matter; the
            ' pattern is "%<year> 23:59:59c%".
            sqlPrikaz.Parameters.AddWithValue(RokPoslednihoZaznamu, "%" & RokPoslednihoZaznamu & " 23:59:59c%")

            If spojeniDB.State = ConnectionState.Closed Then
                spojeniDB.Open()
            End If

            DatovyAdapter = New OleDbDataAdapter(sqlPrikaz)
            DatovyAdapter.Fill(DataSetMujload, "casy")

            dotaz2 = sqlPrikaz.ExecuteReader

            CelkemDniVdb = 0

            While dotaz2.Read
                CelkemDniVdb = CelkemDniVdb + 1
            End While
            spojeniDB.Close()
        Catch ex As Exception

        End Try
    End Sub

End Class
