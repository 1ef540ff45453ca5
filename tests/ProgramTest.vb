''' <summary>
''' Each test starts from a new install: the data folder as found is moved aside, and put back when the
''' test ends. Files that a test makes go to a folder of its own.
''' </summary>
Public MustInherit Class ProgramTest
    Implements IDisposable

    Protected Shared ReadOnly DatovaSlozka As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "AutoVypinacPC")
    Protected Shared ReadOnly Klic As String = Path.Combine(DatovaSlozka, "apavp.kau")
    Private Shared ReadOnly Zaloha As String = DatovaSlozka & ".pred-testem"
    Protected ReadOnly Docasna As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private ReadOnly programy As New List(Of SpustenyProgram)

    Protected Sub New()
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        If Directory.Exists(DatovaSlozka) Then Directory.Move(DatovaSlozka, Zaloha)
        Directory.CreateDirectory(Docasna)
    End Sub

    Protected Function Spust() As SpustenyProgram
        Dim program As New SpustenyProgram()
        programy.Add(program)
        Return program
    End Function

    ''' <summary>The shipped template with the given lines replaced, saved in the test's folder.</summary>
    Protected Function SouborNastaveni(ByVal zmeny As Dictionary(Of Integer, String)) As String
        Dim radky = File.ReadAllLines("setAVP-PC.nvi")
        For Each zmena In zmeny
            radky(zmena.Key - 1) = zmena.Value
        Next
        Dim cesta = Path.Combine(Docasna, "nastaveni.nvi")
        File.WriteAllLines(cesta, radky)
        Return cesta
    End Function

    Protected Shared Sub OtevriNastaveni(ByVal program As SpustenyProgram, ByVal cesta As String)
        program.Odpovez(Sub() program.Hlavni.ButtonSlozka.PerformClick(), SpustenyProgram.Souborem(program.Hlavni.OpenFileDialog1, cesta))
    End Sub

    ''' <summary>The program thread's registration window (call on that thread).</summary>
    Protected Shared Function Registrace() As FormRegistrace
        Return Global.AutoVypPC_Admin.My.MyProject.Forms.FormRegistrace
    End Function

    Protected Shared Sub OtevriRegistraci(ByVal program As SpustenyProgram)
        program.Udelej(Sub() program.Hlavni.RegistraceToolStripMenuItem.PerformClick())
    End Sub

    Protected Shared Function VlozKlic(ByVal program As SpustenyProgram, ByVal zadany As String) As String()
        program.Udelej(Sub() Registrace().Tklic.Text = zadany)
        Return program.Odpovez(Sub() Registrace().BtnVlozitKlic.PerformClick(), SpustenyProgram.Zpravou())
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each program In programy
            program.Dispose()
        Next
        Directory.Delete(Docasna, True)
        If Directory.Exists(DatovaSlozka) Then Directory.Delete(DatovaSlozka, True)
        If Directory.Exists(Zaloha) Then Directory.Move(Zaloha, DatovaSlozka)
    End Sub

End Class
