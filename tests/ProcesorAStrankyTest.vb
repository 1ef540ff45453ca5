''' <summary>
''' Checks the window that ButtonZobrazVyuzitiCPU opens, and the menu item that hands the program's
''' web address to a browser.
''' </summary>
Public Class ProcesorAStrankyTest
    Inherits ProgramTest

    <Fact>
    Public Sub OknoVyuzitiProcesoruUkazeZatezAZavrenimZastaviCasovac()
        Dim program = Spust()
        Dim konec As New ManualResetEventSlim()
        ' A busy background loop loads the CPU so the bar rises above zero. Finally stops it even
        ' if the wait times out.
        Dim zatez As New Thread(Sub()
                                    While Not konec.IsSet
                                    End While
                                End Sub) With {.IsBackground = True}
        zatez.Start()
        Dim okno As VyuzitiCPU = Nothing
        Try
            program.Udelej(Sub() program.Hlavni.ButtonZobrazVyuzitiCPU.PerformClick())
            okno = program.Cti(Function() Global.AutoVypPC_Admin.My.MyProject.Forms.VyuzitiCPU)
            SpustenyProgram.Pockej(Function() program.Cti(Function() okno.ProgressBarCPUT.Value > 0))
        Finally
            konec.Set()
        End Try

        ' The label must show the bar's value with a percent sign, and the timer must tick every
        ' 1000 ms.
        Assert.Equal(program.Cti(Function() {okno.ProgressBarCPUT.Value & "%", "1000"}), program.Cti(Function() {okno.LabelCPUT.Text, CStr(okno.TimerCPUT.Interval)}))

        program.Udelej(Sub() okno.Close())
        Assert.False(program.Cti(Function() okno.TimerCPUT.Enabled))
    End Sub

    <Fact>
    Public Sub StrankyOProgramuPredaAdresuProhlizeci()
        Dim zaznam = Path.Combine(Docasna, "adresa.txt")
        Dim prohlizec = Path.Combine(Docasna, "prohlizec.sh")
        File.WriteAllText(prohlizec, "echo ""$1"" > " & zaznam)
        Dim puvodni = Environment.GetEnvironmentVariable("BROWSER")
        Environment.SetEnvironmentVariable("BROWSER", "sh " & prohlizec)
        Try
            Dim program = Spust()
            program.Udelej(Sub() program.Hlavni.StránkyProgramuToolStripMenuItem.PerformClick())
            SpustenyProgram.Pockej(Function() File.Exists(zaznam) AndAlso File.ReadAllText(zaznam).EndsWith(vbLf))
        Finally
            Environment.SetEnvironmentVariable("BROWSER", puvodni)
        End Try

        Assert.Equal("http://www.autovyppc.example/autovyppc" & vbLf, File.ReadAllText(zaznam))
    End Sub

End Class
