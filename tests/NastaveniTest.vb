''' <summary>
''' Drives the settings part of the main window through a started program. Each test writes a
''' settings file from the shipped template with chosen lines replaced, then opens it through the
''' program's own file dialog. It then compares the controls or the saved file with the expected
''' values. Odpovez answers each question, folder dialog or message that a click or a close raises,
''' in the order the program opens them.
''' </summary>
Public Class NastaveniTest
    Inherits ProgramTest

    ''' <summary>The controls' values in the layout of the settings file's lines 7 to 18.</summary>
    Private Shared Function Zobrazene(ByVal program As SpustenyProgram) As String
        Return program.Cti(Function()
                               Dim h = program.Hlavni
                               Dim dny = {h.CheckBoxPo, h.CheckBoxUt, h.CheckBoxSt, h.CheckBoxCt, h.CheckBoxPa, h.CheckBoxSo, h.CheckBoxNe}
                               ' Hour and minute of each day sit in pairs, so day i takes entries
                               ' 2i and 2i+1: Friday, i = 4, joins ComboBoxPaHod and
                               ' ComboBoxPaMin.
                               Dim casy = {h.ComboBoxPoHod, h.ComboBoxPoMin, h.ComboBoxUtHod, h.ComboBoxUtMin, h.ComboBoxStHod, h.ComboBoxStMin, h.ComboBoxCtHod, h.ComboBoxCtMin, h.ComboBoxPaHod, h.ComboBoxPaMin, h.ComboBoxSoHod, h.ComboBoxSoMin, h.ComboBoxNeHod, h.ComboBoxNeMin}
                               Return String.Join("|", h.ComboBoxHodina.Text, h.ComboBoxMinuta.Text, h.CheckBoxVyuzitiCPU.Checked, h.ComboBoxVytizenostProcenta.Text, h.ComboBoxVytizenostSekundy.Text, h.ComboBoxVarovaniPredemMinuty.Text,
                                                  String.Concat(dny.Select(Function(d) If(d.Checked, "1", "0"))),
                                                  String.Join(";", Enumerable.Range(0, 7).Select(Function(i) casy(2 * i).Text & ":" & casy(2 * i + 1).Text)),
                                                  h.RadioButtonRozlisovatJednDnyAnoNe.Checked, h.RadioButtonCasPevny.Checked)
                           End Function)
    End Function

    <Fact>
    Public Sub StartOtevreOknoAZalozDatovouSlozkuSKlicem()
        Dim program = Spust()

        Assert.True(program.Cti(Function() program.Hlavni.Visible))
        Assert.True(File.Exists(Klic))
        Assert.Equal(0L, New FileInfo(Klic).Length)
    End Sub

    <Fact>
    Public Sub OtevreniAObnoveniUkazeHodnotySouboru()
        Dim cesta = SouborNastaveni(New Dictionary(Of Integer, String) From {{7, "06"}, {8, "30"}, {11, "neakt"}, {12, "40"}, {13, "25"}, {14, "15"}, {16, "1010100"},
                                                                          {17, "06:30;07:35;08:40;09:45;10:50;11:55;12:00"}, {18, "anodel"}})
        Dim program = Spust()

        OtevriNastaveni(program, cesta)

        Assert.Equal(cesta, program.Cti(Function() program.Hlavni.TextBoxSlozkaCesta.Text))
        Assert.Equal("06|30|False|40|25|15|1010100|06:30;07:35;08:40;09:45;10:50;11:55;12:00|True|False", Zobrazene(program))

        File.WriteAllLines(cesta, File.ReadAllLines(cesta).Select(Function(r, i) If(i = 6, "21", If(i = 10, "anoakt", If(i = 17, "nedel", r)))))
        program.Udelej(Sub() program.Hlavni.ButtonNacistNastaveni.PerformClick())

        Assert.Equal("21|30|True|40|25|15|1010100|06:30;07:35;08:40;09:45;10:50;11:55;12:00|False|True", Zobrazene(program))
    End Sub

    <Fact>
    Public Sub UlozeniZapiseZmenyDoDvacetiRadku()
        Dim cesta = SouborNastaveni(New Dictionary(Of Integer, String) From {{1, "prvni"}, {3, "Euro"}, {20, "posledni"}})
        Dim program = Spust()
        OtevriNastaveni(program, cesta)

        program.Udelej(Sub()
                           Dim h = program.Hlavni
                           h.ComboBoxHodina.SelectedItem = "18"
                           h.ComboBoxMinuta.SelectedItem = "45"
                           h.CheckBoxVyuzitiCPU.Checked = False
                           h.ComboBoxVytizenostProcenta.SelectedItem = "30"
                           h.ComboBoxVytizenostSekundy.SelectedItem = "90"
                           h.ComboBoxVarovaniPredemMinuty.SelectedItem = "45"
                           h.CheckBoxSo.Checked = False
                           h.ComboBoxPaHod.SelectedItem = "13"
                           h.RadioButtonRozlisovatJednDnyAnoNe.Checked = True
                           h.ButtonUlozit.PerformClick()
                       End Sub)

        ' Saving writes exactly twenty lines and keeps the lines no control owns (1, 3 and 20
        ' here). The unchecked Saturday is the sixth flag of 1111101, and only Friday's time
        ' differs from the template's 22:00.
        Assert.Equal({"prvni", "", "Euro", "", "", "", "18", "45", "", "", "neakt", "30", "90", "45", "", "1111101",
                      "22:00;22:00;22:00;22:00;13:00;22:00;22:00", "anodel", "", "posledni"}, File.ReadAllLines(cesta))
        Assert.False(program.Cti(Function() program.Hlavni.LabelUlozitOtaznik.Visible))
    End Sub

    <Fact>
    Public Sub VsemDnumStejnyCasAOtazkaPriZavreni()
        Dim cesta = SouborNastaveni(New Dictionary(Of Integer, String) From {{16, "0000000"}})
        Dim program = Spust()

        ' With no settings file open, the all-days button alone raises the question on close. Yes
        ' then brings a second message, and the window stays open with the label shown.
        program.Udelej(Sub() program.Hlavni.ButtonVsechnyDnyStejne.PerformClick())
        Dim otazka = program.Odpovez(Sub() program.Hlavni.Close(), SpustenyProgram.Zpravou(DialogResult.Yes), SpustenyProgram.Zpravou())

        Assert.Equal("Chcete uložit změny?", otazka(0))
        Assert.NotEmpty(otazka(1))
        Assert.True(program.Cti(Function() program.Hlavni.Visible AndAlso program.Hlavni.LabelUlozitOtaznik.Visible))

        OtevriNastaveni(program, cesta)
        program.Udelej(Sub()
                           program.Hlavni.ComboBoxHodina.SelectedItem = "19"
                           program.Hlavni.ComboBoxMinuta.SelectedItem = "15"
                           program.Hlavni.ButtonVsechnyDnyStejne.PerformClick()
                       End Sub)

        Assert.Equal("19|15|True|10|60|5|1111111|19:15;19:15;19:15;19:15;19:15;19:15;19:15|True|False", Zobrazene(program))
        Assert.True(program.Cti(Function() program.Hlavni.LabelUlozitOtaznik.Visible))

        ' This time there is one message only: Yes saves into the open file and the close goes
        ' through.
        otazka = program.Odpovez(Sub() program.Hlavni.Close(), SpustenyProgram.Zpravou(DialogResult.Yes))

        Assert.Equal({"Chcete uložit změny?"}, otazka)
        Assert.Equal("19:15;19:15;19:15;19:15;19:15;19:15;19:15", File.ReadAllLines(cesta)(16))
        Assert.True(program.Hlavni.IsDisposed)

        Dim ulozeny = File.ReadAllText(cesta)
        program = Spust()
        OtevriNastaveni(program, cesta)
        program.Udelej(Sub()
                           program.Hlavni.CheckBoxNe.Checked = False
                           ' Checked is set first, and OnMouseClick then raises MouseClick as a
                           ' user's click would; the assertion below expects the label after it.
                           GetType(Control).GetMethod("OnMouseClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(program.Hlavni.CheckBoxNe, {New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)})
                       End Sub)
        Assert.True(program.Cti(Function() program.Hlavni.LabelUlozitOtaznik.Visible))

        otazka = program.Odpovez(Sub() program.Hlavni.Close(), SpustenyProgram.Zpravou(DialogResult.No))

        Assert.Equal({"Chcete uložit změny?"}, otazka)
        Assert.True(program.Hlavni.IsDisposed)
        ' No closes without saving, so the file keeps its text from before this start.
        Assert.Equal(ulozeny, File.ReadAllText(cesta))
    End Sub

    <Fact>
    Public Sub VytvoreniSouboruNastaveniZeVzoru()
        Dim program = Spust()
        program.Hlavni.FolderBrowserDialog1.SelectedPath = Docasna

        Dim zpravy = program.Odpovez(Sub() program.Hlavni.ButtonZkopirovatVzor.PerformClick(),
                                     SpustenyProgram.Tlacitkem(program.Hlavni.FolderBrowserDialog1, "okButton"), SpustenyProgram.Zpravou())

        ' The folder dialog's answer reads no text, hence Nothing in first place.
        Assert.Equal({Nothing, "soubor s nastavením vytvořen"}, zpravy)
        Assert.Equal(File.ReadAllBytes("setAVP-PC.nvi"), File.ReadAllBytes(Path.Combine(Docasna, "AVPsitovenastaveni.nvi")))

        File.WriteAllText(Path.Combine(Docasna, "AVPsitovenastaveni.nvi"), "upraveny")
        ' Copying again into the same folder leaves the existing file as it is and gives a
        ' different message.
        zpravy = program.Odpovez(Sub() program.Hlavni.ButtonZkopirovatVzor.PerformClick(),
                                 SpustenyProgram.Tlacitkem(program.Hlavni.FolderBrowserDialog1, "okButton"), SpustenyProgram.Zpravou())

        Assert.NotEqual("soubor s nastavením vytvořen", zpravy(1))
        Assert.Equal("upraveny", File.ReadAllText(Path.Combine(Docasna, "AVPsitovenastaveni.nvi")))
    End Sub

End Class
