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

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each program In programy
            program.Dispose()
        Next
        Directory.Delete(Docasna, True)
        If Directory.Exists(DatovaSlozka) Then Directory.Delete(DatovaSlozka, True)
        If Directory.Exists(Zaloha) Then Directory.Move(Zaloha, DatovaSlozka)
    End Sub

End Class
