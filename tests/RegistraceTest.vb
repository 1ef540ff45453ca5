''' <summary>
''' Covers registration: a new install is unregistered, the window shows the board serial converted,
''' bad keys are refused, and a code from each batch list registers and survives a restart.
''' </summary>
Public Class RegistraceTest
    Inherits ProgramTest

    ''' <summary>
    ''' Registration needs both PovoleniProgramu = 1 and the label hidden.
    ''' </summary>
    Private Shared Function Zaregistrovano(ByVal program As SpustenyProgram) As Boolean
        Return program.Cti(Function() program.Hlavni.PovoleniProgramu = 1 AndAlso Not program.Hlavni.Lnezaregistrovano.Visible)
    End Function

    <Fact>
    Public Sub StartSPrazdnymKlicemJeNezaregistrovany()
        Dim program = Spust()

        Assert.Equal("NEZAREGISTROVANÁ VERZE", program.Cti(Function() If(program.Hlavni.Lnezaregistrovano.Visible, program.Hlavni.Lnezaregistrovano.Text, "")))
        Assert.False(Zaregistrovano(program))
    End Sub

    <Fact>
    Public Sub OknoUkazeSeriovCisloZDeskyAEscHoZavre()
        Dim program = Spust()
        OtevriRegistraci(program)

        Dim deska = program.Hlavni.SNdeskyText
        Dim prevedena = String.Concat(deska.Select(Function(znak) ModulePrevadece.prevadecMuj(znak)))
        Assert.Equal(36, deska.Length)
        ' Twelve groups of six need 72 converted characters from the board's 36, joined with
        ' dashes.
        Assert.Equal(String.Join("-", Enumerable.Range(0, 12).Select(Function(i) prevedena.Substring(6 * i, 6))), program.Cti(Function() Registrace().TSNprogramu.Text))

        program.StiskniEsc(Of FormRegistrace)(Function() Registrace().Tklic)
    End Sub

    <Fact>
    Public Sub SpatnyAPrazdnyKlicJsouOdmitnuty()
        Dim program = Spust()
        OtevriRegistraci(program)

        For Each zadany In {"LJ000000", ""}
            Assert.Equal({"Registrační klíč není platný"}, VlozKlic(program, zadany))
        Next

        ' Refused keys leave the key file empty and the key box editable.
        Assert.Equal(0L, New FileInfo(Klic).Length)
        Assert.False(Zaregistrovano(program))
        Assert.False(program.Cti(Function() Registrace().Tklic.ReadOnly))
    End Sub

    ''' <summary>
    ''' A code of each batch list, typed with spaces and a line break, is cleaned, accepted and saved,
    ''' and the next start reads it back.
    ''' </summary>
    <Theory>
    <InlineData("LJ")> <InlineData("LD")> <InlineData("LT")> <InlineData("LC")> <InlineData("LP")> <InlineData("LS")>
    <InlineData("LE")> <InlineData("LO")> <InlineData("LV")> <InlineData("LL")> <InlineData("LN")> <InlineData("LA")>
    Public Sub KodZHromadnehoSeznamuZaregistruje(ByVal seznam As String)
        Dim program = Spust()
        OtevriRegistraci(program)
        Dim kod = program.Cti(Function()
                                  ' Reflection picks PlnimSn and the field poleKodu by the list's
                                  ' name; entry 1000 is the code.
                                  GetType(kody).GetMethod("PlnimSn" & seznam).Invoke(Nothing, Nothing)
                                  Return DirectCast(GetType(Form1).GetField("poleKodu" & seznam).GetValue(program.Hlavni), String())(1000)
                              End Function)

        ' The spaces and the CRLF after four characters are stripped, and the key file gets the
        ' bare code.
        Assert.Equal({"Úspěsně zaregistrováno :-)"}, VlozKlic(program, " " & kod.Substring(0, 4) & vbCrLf & kod.Substring(4) & " "))

        Assert.Equal(kod, File.ReadAllText(Klic).TrimEnd())
        Assert.True(Zaregistrovano(program))
        Assert.True(program.Cti(Function() Registrace().Lzaregistrovano.Visible AndAlso Registrace().Tklic.ReadOnly))

        ' The new start must read the key back. ProgramTest's Dispose later disposes this program
        ' again, and that call returns at once since the thread has ended.
        program.Dispose()
        Assert.True(Zaregistrovano(Spust()))
    End Sub

End Class
