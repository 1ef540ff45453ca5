Imports System.IO
Imports System.Security.AccessControl


''' <summary>
''' Main settings window. It reads a 20-line settings file into PoleNastaveni, shows those values in
''' combo boxes, checkboxes and radio buttons, and writes them back when saved. LabelUlozitOtaznik
''' being visible is the unsaved-changes flag: control clicks set it, and a successful load or save
''' clears it. On load it also prepares the shared data folder and its key file, then runs the
''' serial-number check that sets PovoleniProgramu.
''' </summary>
Public Class Form1


    ''' <summary>
    ''' Declared with upper bound 20, so it holds indices 0..20. Only 1..20 are read and written, so
    ''' index 0 stays unused. Slot k holds line k of the settings file.
    ''' </summary>
    Public PoleNastaveni(20) As String
    ''' <summary>
    ''' Path of the settings file being edited. It is set only by ButtonSlozka_Click. While it is
    ''' empty, loading and saving fail inside their Try blocks and show the error message.
    ''' </summary>
    Public cestaSetPCnvi As String = ""
    ''' <summary>
    ''' Each array has indices 0..1000, but porovnaniHromadnychSNload compares only 1..1000. The
    ''' two-letter prefix of the key picks which array is searched.
    ''' </summary>
    Public poleKoduLJ(1000), poleKoduLD(1000), poleKoduLT(1000), poleKoduLC(1000), poleKoduLP(1000), poleKoduLS(1000), poleKoduLE(1000) As String
    Public poleKoduLO(1000), poleKoduLV(1000), poleKoduLL(1000), poleKoduLN(1000), poleKoduLA(1000) As String
    ''' <summary>
    ''' Fixed location of the key file under the machine-wide application data folder. adresyAcesty
    ''' creates this file, and NacteniKliceZeSouboru reads it.
    ''' </summary>
    Public cestaApavpKau As String = Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) + "\AutoVypinacPC\" + "apavp.kau"
    Public SNdeskyText As String = Nothing
    Public SNprogramuText As String = Nothing
    Public KlicZeSouboru As String = Nothing
    ''' <summary>
    ''' Registration flag. 1 means a key matched, and 0 is the default. It is only ever set to 0 or
    ''' 1, so the Single type never holds a fraction.
    ''' </summary>
    Public PovoleniProgramu As Single = 0

    'vlastnosti
    Private FolderPath As String = System.Environment.GetFolderPath(System.Environment.SpecialFolder.CommonApplicationData) + "\AutoVypinacPC"
    ''' <summary>
    ''' Account name passed to the access rule in prava.
    ''' </summary>
    Private UserAccount As String = "Everyone"
    ''' <summary>
    ''' Built when the form is constructed, from the same folder path that adresyAcesty creates
    ''' later in Form1_Load. prava therefore runs after the folder exists.
    ''' </summary>
    Private FolderInfo As New DirectoryInfo(FolderPath)
    Private FolderAcl As New DirectorySecurity


    'kontrola před opuštěním programu
    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing


        ' A visible label means unsaved edits. Cancel is set first, so the window stays open
        ' unless a branch below allows it to close.
        If LabelUlozitOtaznik.Visible = True Then
            e.Cancel = True
            ' A Yes/No box offers no cancel button. Closing the box with its close control returns
            ' neither answer, so the window simply stays open.
            Select Case MsgBox("Chcete uložit změny?", MsgBoxStyle.YesNo, "Uložit?")
                Case MsgBoxResult.Yes
                    ' Runs the same path as the Save button, which is ulozitNastaveni. That
                    ' routine hides the label only after the file is written, so the next line
                    ' reads whether the save worked.
                    ButtonUlozit.PerformClick()
                    ' The window closes once the changes are saved; a failed save keeps it open.
                    e.Cancel = LabelUlozitOtaznik.Visible
                    Exit Sub

                Case MsgBoxResult.No
                    ' The label is hidden first, so the nested Close below raises FormClosing
                    ' again, passes the check, and lets the window close without asking a second
                    ' time.
                    LabelUlozitOtaznik.Visible = False
                    Me.Close()
            End Select
        End If



    End Sub




    ''' <summary>
    ''' Order matters here. The folder must exist, and the key file must be copied into it, before
    ''' prava sets folder rights and SNgenerovani reads the key.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        adresyAcesty()
        prava()

        ' SNgenerovani leaves PovoleniProgramu at 1 only when the key matched. If it did not
        ' match, the unregistered label stays shown.
        SNgenerovani()
        If PovoleniProgramu = 1 Then
            Lnezaregistrovano.Visible = False
        End If
    End Sub


    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    ''''''''''''''''' založení potřebných adresářů a práv ''
    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Sub adresyAcesty()

        ' Creates the data folder when it is missing. It then copies apavp.kau from the relative
        ' path, resolved against the current working directory, but only if no copy exists yet, so
        ' an existing key is never overwritten. Any IO error, such as a missing source file, is
        ' shown in a message box and startup continues.
        Try
            If System.IO.Directory.Exists(Environment.GetFolderPath(System.Environment.SpecialFolder.CommonApplicationData) + "\AutoVypinacPC") Then
                '' složka existuje

            Else
                ''složka neexistuje
                System.IO.Directory.CreateDirectory(Environment.GetFolderPath(System.Environment.SpecialFolder.CommonApplicationData) + "\AutoVypinacPC")
            End If

            ' kopirování klíče
            If System.IO.File.Exists(Environment.GetFolderPath(System.Environment.SpecialFolder.CommonApplicationData) + "\AutoVypinacPC\apavp.kau") Then
                'soubor existuje

            Else
                'soubor neexistuje - tak ho tedy zkopírujeme 

                System.IO.File.Copy("apavp.kau", Environment.GetFolderPath(System.Environment.SpecialFolder.CommonApplicationData) + "\AutoVypinacPC\apavp.kau")
            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' Grants the account in UserAccount Modify rights on the data folder. Container and object
    ''' inheritance pass the rule to subfolders and files.
    ''' </summary>
    Sub prava()


        Try
            ' The rule is added to the DirectorySecurity held in the field.
            FolderAcl.AddAccessRule(New FileSystemAccessRule(UserAccount, FileSystemRights.Modify, InheritanceFlags.ContainerInherit Or InheritanceFlags.ObjectInherit, PropagationFlags.None, AccessControlType.Allow))
            ' Applies that security object to the folder. Errors are swallowed, so startup goes on
            ' even when the process lacks the right to change the folder's rights.
            FolderInfo.SetAccessControl(FolderAcl)
        Catch ex As Exception


        End Try

    End Sub


    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    '''''''''''''''' načtení origianlního nastavení '''''''''
    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Sub NactiNastaveni()
        ' Reads exactly 20 lines from the settings file.
        Dim NactenyRadekSoubor As String = Nothing
        Dim indexRadek As Integer
        Try
            ' File number 2 is also used by ulozitNastaveni. The two never run at the same time,
            ' because both close the file before returning.
            FileOpen(2, cestaSetPCnvi, OpenMode.Input)

            ' LineInput throws at end of file. A file with fewer than 20 lines therefore ends in
            ' the Catch block. Slots already read keep their new values, and the remaining slots
            ' keep whatever they held before.
            For indexRadek = 1 To 20
                PoleNastaveni(indexRadek) = LineInput(2)
            Next

            ' Closes every file opened through FileOpen, not only number 2.
            FileClose()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
            ' Closes the file after a failed read, so a later FileOpen with number 2 does not fail
            ' because the number is still in use.
            FileClose()
        End Try
    End Sub


    Private Sub NabídkaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NabídkaToolStripMenuItem.Click

    End Sub


    'sériové číslo
    Sub SNgenerovani()
        ' The order of calls is required. SNdesky fills SNdeskyText, SNdeskyNaSNprogramu turns it
        ' into SNprogramuText, NacteniKliceZeSouboru fills KlicZeSouboru, and PorovnaniKlice
        ' compares the last two.
        SNdesky()
        SNdeskyNaSNprogramu()
        NacteniKliceZeSouboru()
        PorovnaniKlice()

    End Sub


    'načtenní sériové desky - SNdesky = SN
    Sub SNdesky()
        ' Builds a string of at most 36 padded characters from the motherboard data reported by
        ' WMI and stores it in SNdeskyText. Any failure, such as WMI being unavailable, leaves
        ' SNdeskyText as Nothing.
        Try

            Dim i, SNpc, SNdelka, SNdeleni As Double
            Dim SNcasti As Object = Nothing
            Dim SNdesky As String = Nothing
            Dim objWMIService, objItem As Object
            Dim strDoplneni As String = Nothing

            ' Late-bound COM access to WMI. The Win32_BaseBoard instances are enumerated below.
            objWMIService = GetObject("WinMgmts:")
            SNcasti = objWMIService.instancesOf("Win32_BaseBoard")
            ' For each board, the serial number, product, version and manufacturer are appended in
            ' that fixed order, with no separators between them.
            For Each objItem In SNcasti
                SNdesky = SNdesky + objItem.SerialNumber
                SNdesky = SNdesky + objItem.Product
                SNdesky = SNdesky + objItem.Version
                SNdesky = SNdesky + objItem.Manufacturer
                ' With more than one board, a comma follows each board, the last one included.
                ' With a single board, no comma is added.
                If SNcasti.count > 1 Then
                    SNdesky = SNdesky + ","
                End If

            Next

            ' Len of Nothing is 0. If WMI returned no boards, SNdelka is 36 and the full
            ' 36-character padding is used.
            SNpc = Len(SNdesky)
            SNdelka = 36 - SNpc 'max 36 znaků +zaokrochleni SN

            ' Each case assigns a text whose length equals the shortfall. For example, a
            ' 29-character board string gives SNdelka 7 and the 7-character text, for 36
            ' characters in total. A string of 36 or more characters makes SNdelka 0 or negative,
            ' no case matches, strDoplneni stays Nothing, and nothing is appended.
            Select Case SNdelka

                Case 1
                    strDoplneni = "c"
                Case 2
                    strDoplneni = "ch"
                Case 3
                    strDoplneni = "chy"
                Case 4
                    strDoplneni = "chyb"
                Case 5
                    strDoplneni = "chybi"
                Case 6
                    strDoplneni = "chybi "
                Case 7
                    strDoplneni = "chybi 7"
                Case 8
                    strDoplneni = "chybi 8 "
                Case 9
                    strDoplneni = "chybi 9 z"
                Case 10
                    strDoplneni = "chybi 10 z"
                Case 11
                    strDoplneni = "chybi 11 zn"
                Case 12
                    strDoplneni = "chybi 12 zna"
                Case 13
                    strDoplneni = "chybi 13 znak"
                Case 14
                    strDoplneni = "chybi 14 znaku"
                Case 15
                    strDoplneni = "chybi 15 znaku!"
                Case 16
                    strDoplneni = "chybi 16 znaku! "
                Case 17
                    strDoplneni = "chybi 17 znaku! v"
                Case 18
                    strDoplneni = "chybi 18 znaku! v "
                Case 19
                    strDoplneni = "chybi 19 znaku! v t"
                Case 20
                    strDoplneni = "chybi 20 znaku! v to"
                Case 21
                    strDoplneni = "chybi 21 znaku! v tom"
                Case 22
                    strDoplneni = "chybi 22 znaku! v tomt"
                Case 23
                    strDoplneni = "chybi 23 znaku! v tomto"
                Case 24
                    strDoplneni = "chybi 24 znaku! v tomto "
                Case 25
                    strDoplneni = "chybi 25 znaku! v tomto k"
                Case 26
                    strDoplneni = "chybi 26 znaku! v tomto kl"
                Case 27
                    strDoplneni = "chybi 27 znaku! v tomto kli"
                Case 28
                    strDoplneni = "chybi 28 znaku! v tomto klic"
                Case 29
                    strDoplneni = "chybi 29 znaku! v tomto klici"
                Case 30
                    strDoplneni = "chybi 30 znaku! v tomto klici "
                Case 31
                    strDoplneni = "chybi 31 znaku! v tomto klici ?"
                Case 32
                    strDoplneni = "chybi 32 znaku! v tomto klici ? "
                Case 33
                    strDoplneni = "chybi 33 znaku! v tomto klici ? A"
                Case 34
                    strDoplneni = "chybi 34 znaku! v tomto klici ? An"
                Case 35
                    strDoplneni = "chybi 35 znaku! v tomto klici ? Ano"
                Case 36
                    strDoplneni = "chybi 36 znaku! v tomto klici ? Ano,"


            End Select
            SNdesky = SNdesky & strDoplneni
            ' The result has exactly 36 characters when the board string was shorter than that.
            ' Otherwise it is the unpadded full string, which the next step cuts to 36 characters.
            SNdeskyText = SNdesky
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Derives the program serial from SNdeskyText and stores it in SNprogramuText, in the same 12
    ''' dash-separated groups of 6 that PorovnaniKlice builds from the key file.
    ''' </summary>
    Sub SNdeskyNaSNprogramu()
        Try

            Dim SNudesce As String = Nothing
            Dim SNupraceReverzKod As String = Nothing
            Dim SNprobraceReverzDekod As String = Nothing
            Dim Prevod As String = Nothing
            Dim SNdelka, SNprepocetSNdelky As Double
            Dim i As Integer
            Dim GeneratorSN1, GeneratorSN2, GeneratorSN3, GeneratorSN4 As String
            Dim GeneratorSN5, GeneratorSN6, GeneratorSN7, GeneratorSN8 As String
            Dim GeneratorSN9, GeneratorSN10, GeneratorSN11, GeneratorSN12 As String

            ' Only the first 36 characters take part. A longer board string is cut here, and a
            ' shorter one was already padded to 36 by SNdesky.
            SNudesce = Mid(SNdeskyText, 1, 36)

            SNdelka = Len(SNudesce)

            SNupraceReverzKod = SNudesce

            SNprepocetSNdelky = 36 - SNdelka

            ' Each of the 36 characters is passed through prevadecMuj in order, and the results
            ' are concatenated. Positions past the end of a short string pass an empty string.
            For i = 1 To 36
                SNprobraceReverzDekod = SNprobraceReverzDekod & (prevadecMuj(Mid(SNupraceReverzKod, i, 1)))
            Next

            ' Twelve slices of 6 starting at 1, 7, ..., 67 cover characters 1..72 of the converted
            ' text. Mid returns an empty string past the end, so a shorter result yields empty
            ' groups.
            GeneratorSN1 = Mid(SNprobraceReverzDekod, 1, 6)
            GeneratorSN2 = Mid(SNprobraceReverzDekod, 7, 6)
            GeneratorSN3 = Mid(SNprobraceReverzDekod, 13, 6)
            GeneratorSN4 = Mid(SNprobraceReverzDekod, 19, 6)
            GeneratorSN5 = Mid(SNprobraceReverzDekod, 25, 6)
            GeneratorSN6 = Mid(SNprobraceReverzDekod, 31, 6)
            GeneratorSN7 = Mid(SNprobraceReverzDekod, 37, 6)
            GeneratorSN8 = Mid(SNprobraceReverzDekod, 43, 6)
            GeneratorSN9 = Mid(SNprobraceReverzDekod, 49, 6)
            GeneratorSN10 = Mid(SNprobraceReverzDekod, 55, 6)
            GeneratorSN11 = Mid(SNprobraceReverzDekod, 61, 6)
            GeneratorSN12 = Mid(SNprobraceReverzDekod, 67, 6)

            ' Joined as 12 groups with 11 dashes, for example "aaaaaa-bbbbbb-...". PorovnaniKlice
            ' builds klic33 in the same shape so the two can be compared with plain string
            ' equality.
            SNudesce = GeneratorSN1 & "-" & GeneratorSN2 & "-" & GeneratorSN3 & "-" & GeneratorSN4 & "-" & GeneratorSN5 & "-" & GeneratorSN6 & "-" _
    & GeneratorSN7 & "-" & GeneratorSN8 & "-" & GeneratorSN9 & "-" & GeneratorSN10 & "-" & GeneratorSN11 & "-" & GeneratorSN12
            SNprogramuText = SNudesce


        Catch ex As Exception

        End Try

    End Sub

    '--------------------  porovnání kliče

    Sub NacteniKliceZeSouboru()
        ' Appends every line of the key file to KlicZeSouboru, each followed by a newline. The
        ' field is not reset first, so a second call adds to the earlier text.
        Dim DataSoubor As String = Nothing

        Try


            ' File number 1 is separate from the settings file's number 2. A missing or unreadable
            ' key file is ignored silently, and KlicZeSouboru stays as it was.
            FileOpen(1, cestaApavpKau, OpenMode.Input)


            Do Until EOF(1)
                DataSoubor = LineInput(1)
                ' The newline after each line counts toward character positions. This matters when
                ' PorovnaniKlice slices the text at fixed offsets.
                KlicZeSouboru = KlicZeSouboru & DataSoubor & vbNewLine
            Loop
            FileClose(1)


        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Rebuilds a serial from KlicZeSouboru and compares it with SNprogramuText. On a mismatch it
    ''' falls back to the list of codes checked by porovnaniHromadnychSNload.
    ''' </summary>
    Sub PorovnaniKlice()
        Try

            Dim Klic, PrvniCast, DruhaCast, TretiCast, CtvrtaCast, PataCast As String
            Dim SestaCast, SedmaCast, OsmaCast, DevataCast, PrevedenyKlic, KonecnyKlicProPorovnani As String
            Dim i As Integer

            Klic = Nothing
            Klic = KlicZeSouboru
            ' Nine 8-character blocks start at 1, 10, 19, ..., 73, a stride of 9, so one separator
            ' character between blocks is skipped. A key of 80 or more characters fills every
            ' block, and a shorter key leaves the later blocks short or empty.
            DevataCast = Mid(Klic, 1, 8)
            OsmaCast = Mid(Klic, 10, 8)
            PrvniCast = Mid(Klic, 19, 8)
            SedmaCast = Mid(Klic, 28, 8)
            DruhaCast = Mid(Klic, 37, 8)
            SestaCast = Mid(Klic, 46, 8)
            PataCast = Mid(Klic, 55, 8)
            TretiCast = Mid(Klic, 64, 8)
            CtvrtaCast = Mid(Klic, 73, 8)

            PrevedenyKlic = Nothing
            ' The blocks are reordered before conversion. The block at 19 comes first, then the
            ' blocks at 37, 64, 73, 1, 55, 46, 28 and 10, for 72 characters when every block is
            ' full.
            KonecnyKlicProPorovnani = PrvniCast & DruhaCast & TretiCast & CtvrtaCast & DevataCast & PataCast & SestaCast & SedmaCast & OsmaCast


            ' Steps through the 72 characters in pairs, 36 pairs in all. The loop goes up to 95,
            ' so the last 12 iterations pass empty strings to prevadecMujKlicSeriove.
            For i = 1 To 95 Step 2
                PrevedenyKlic = PrevedenyKlic & prevadecMujKlicSeriove(Mid(KonecnyKlicProPorovnani, i, 2))
            Next

            Dim klic33 As String = Nothing

            ' Same 12-groups-of-6 layout as SNprogramuText, so a matching key gives an identical
            ' string.
            klic33 = Mid(PrevedenyKlic, 1, 6) & "-" & Mid(PrevedenyKlic, 7, 6) & "-" & Mid(PrevedenyKlic, 13, 6) & "-" & Mid(PrevedenyKlic, 19, 6) & "-" _
    & Mid(PrevedenyKlic, 25, 6) & "-" & Mid(PrevedenyKlic, 31, 6) & "-" & Mid(PrevedenyKlic, 37, 6) & "-" & Mid(PrevedenyKlic, 43, 6) & "-" _
    & Mid(PrevedenyKlic, 49, 6) & "-" & Mid(PrevedenyKlic, 55, 6) & "-" & Mid(PrevedenyKlic, 61, 6) & "-" & Mid(PrevedenyKlic, 67, 6)

            ' A match sets the flag and makes the registration form show its registered state with
            ' the key box locked.
            If klic33 = SNprogramuText Then
                PovoleniProgramu = 1
                FormRegistrace.Tklic.ReadOnly = True
                FormRegistrace.Lzaregistrovano.Visible = True
            Else
                ' If the bulk list did not already set the flag to 1, the flag is forced to 0 and
                ' the registered label is hidden.
                porovnaniHromadnychSNload()
                If PovoleniProgramu = 1 Then
                Else
                    PovoleniProgramu = 0
                    FormRegistrace.Lzaregistrovano.Visible = False
                End If
            End If


        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Checks the first 8 characters of the trimmed key against the array named by its first two
    ''' characters. Any hit registers the program through zaregistrovanoZloadu.
    ''' </summary>
    Sub porovnaniHromadnychSNload()

        Try

            Dim KonecneSNklice, PoradiKodu As String
            Dim i As Integer
            KonecneSNklice = ""
            KonecneSNklice = Trim(KlicZeSouboru)


            ' Trim removes surrounding whitespace, including the newline added while reading, so a
            ' one-line key such as "LJxxxxxx" gives an 8-character code.
            KonecneSNklice = Mid(KonecneSNklice, 1, 8)

            ' A prefix outside the twelve listed ones matches no case, so the flag is left
            ' unchanged.
            Select Case Mid(KonecneSNklice, 1, 2)

                Case "LJ"
                    kody.PlnimSnLJ()
                    ' The matching kody routine is called first, then every slot from 1 to 1000 is
                    ' compared. The loop does not stop at a hit, and a repeated hit only sets the
                    ' same values again.
                    For i = 1 To 1000
                        If poleKoduLJ(i) = KonecneSNklice Then
                            zaregistrovanoZloadu()
                        End If
                    Next
                Case "LD"
                    kody.PlnimSnLD()
                    For i = 1 To 1000
                        If poleKoduLD(i) = KonecneSNklice Then
                            zaregistrovanoZloadu()
                        End If
                    Next
                Case "LT"

                    kody.PlnimSnLT()
                    For i = 1 To 1000
                        If poleKoduLT(i) = KonecneSNklice Then
                            zaregistrovanoZloadu()
                        End If
                    Next
                Case "LC"

                    kody.PlnimSnLC()
                    For i = 1 To 1000
                        If poleKoduLC(i) = KonecneSNklice Then
                            zaregistrovanoZloadu()
                        End If
                    Next
                Case "LP"

                    kody.PlnimSnLP()
                    For i = 1 To 1000
                        If poleKoduLP(i) = KonecneSNklice Then
                            zaregistrovanoZloadu()
                        End If
                    Next
                Case "LS"

                    kody.PlnimSnLS()
                    For i = 1 To 1000
                        If poleKoduLS(i) = KonecneSNklice Then
                            zaregistrovanoZloadu()
                        End If
                    Next
                Case "LE"

                    kody.PlnimSnLE()
                    For i = 1 To 1000
                        If poleKoduLE(i) = KonecneSNklice Then
                            zaregistrovanoZloadu()
                        End If
                    Next
                Case "LO"

                    kody.PlnimSnLO()
                    For i = 1 To 1000
                        If poleKoduLO(i) = KonecneSNklice Then
                            zaregistrovanoZloadu()
                        End If
                    Next
                Case "LV"

                    kody.PlnimSnLV()
                    For i = 1 To 1000
                        If poleKoduLV(i) = KonecneSNklice Then
                            zaregistrovanoZloadu()
                        End If
                    Next
                Case "LL"

                    kody.PlnimSnLL()
                    For i = 1 To 1000
                        If poleKoduLL(i) = KonecneSNklice Then
                            zaregistrovanoZloadu()
                        End If
                    Next
                Case "LN"

                    kody.PlnimSnLN()
                    For i = 1 To 1000
                        If poleKoduLN(i) = KonecneSNklice Then
                            zaregistrovanoZloadu()
                        End If
                    Next
                Case "LA"

                    kody.PlnimSnLA()
                    For i = 1 To 1000
                        If poleKoduLA(i) = KonecneSNklice Then
                            zaregistrovanoZloadu()
                        End If
                    Next
            End Select

        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Same effect as a direct match in PorovnaniKlice: the flag is set to 1, the key box is
    ''' locked, and the registered label is shown.
    ''' </summary>
    Sub zaregistrovanoZloadu()
        PovoleniProgramu = 1
        FormRegistrace.Tklic.ReadOnly = True
        FormRegistrace.Lzaregistrovano.Visible = True
    End Sub


    'výběr a otevření souboru nastaveni AVP-PC
    Private Sub ButtonSlozka_Click(sender As Object, e As EventArgs) Handles ButtonSlozka.Click
        ' The chosen file becomes the edited settings file. Its values are loaded and shown at
        ' once, and any earlier unsaved edits are dropped without asking.
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            cestaSetPCnvi = OpenFileDialog1.FileName
            TextBoxSlozkaCesta.Text = cestaSetPCnvi

            ' The flag is cleared before loading, because loading fills the controls in code,
            ' which does not count as a user edit.
            LabelUlozitOtaznik.Visible = False
            NactiNastaveni()
            ZadejPredvolbyZnastaveni()
        End If
    End Sub

    ''' <summary>
    ''' Copies the global hour and minute into all seven per-day boxes and ticks every day. It also
    ''' selects per-day mode and marks the form as unsaved.
    ''' </summary>
    Private Sub ButtonVsechnyDnyStejne_Click(sender As Object, e As EventArgs) Handles ButtonVsechnyDnyStejne.Click
        CheckBoxPo.Checked = True
        CheckBoxUt.Checked = True
        CheckBoxSt.Checked = True
        CheckBoxCt.Checked = True
        CheckBoxPa.Checked = True
        CheckBoxSo.Checked = True
        CheckBoxNe.Checked = True


        ComboBoxPoHod.Text = ComboBoxHodina.Text
        ComboBoxPoMin.Text = ComboBoxMinuta.Text
        ComboBoxUtHod.Text = ComboBoxHodina.Text
        ComboBoxUtMin.Text = ComboBoxMinuta.Text
        ComboBoxStHod.Text = ComboBoxHodina.Text
        ComboBoxStMin.Text = ComboBoxMinuta.Text
        ComboBoxCtHod.Text = ComboBoxHodina.Text
        ComboBoxCtMin.Text = ComboBoxMinuta.Text
        ComboBoxPaHod.Text = ComboBoxHodina.Text
        ComboBoxPaMin.Text = ComboBoxMinuta.Text
        ComboBoxSoHod.Text = ComboBoxHodina.Text
        ComboBoxSoMin.Text = ComboBoxMinuta.Text
        ComboBoxNeHod.Text = ComboBoxHodina.Text
        ComboBoxNeMin.Text = ComboBoxMinuta.Text
        LabelUlozitOtaznik.Visible = True
        RadioButtonRozlisovatJednDnyAnoNe.Checked = True

    End Sub


    ''' <summary>
    ''' Keeps the button caption showing the current global time, for example "(07:30)". The minute
    ''' handler below does the same.
    ''' </summary>
    Private Sub ComboBoxHodina_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxHodina.SelectedIndexChanged
        ButtonVsechnyDnyStejne.Text = "Nastavit všem dnům stejný čas (" & ComboBoxHodina.Text & ":" & ComboBoxMinuta.Text & ")"
    End Sub
    Private Sub ComboBoxMinuta_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxMinuta.SelectedIndexChanged
        ButtonVsechnyDnyStejne.Text = "Nastavit všem dnům stejný čas (" & ComboBoxHodina.Text & ":" & ComboBoxMinuta.Text & ")"
    End Sub

    ''' <summary>
    ''' Updates the hint text with the chosen number of seconds.
    ''' </summary>
    Private Sub ComboBoxVytizenostSekundy_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxVytizenostSekundy.SelectedIndexChanged
        LabelSekundyPoPracDobe.Text = "(" & ComboBoxVytizenostSekundy.Text & "s po pracovní době)"
    End Sub



    ''' <summary>
    ''' Goes through FormClosing, so unsaved edits still trigger the save prompt.
    ''' </summary>
    Private Sub ButtonZavrit_Click(sender As Object, e As EventArgs) Handles ButtonZavrit.Click
        Me.Close()
    End Sub


    ''' <summary>
    ''' Each MouseClick handler in this group only raises the unsaved-changes flag. Changes made
    ''' from code do not raise it.
    ''' </summary>
    Private Sub RadioButtonCasPevny_MouseClick(sender As Object, e As MouseEventArgs) Handles RadioButtonCasPevny.MouseClick
        LabelUlozitOtaznik.Visible = True
    End Sub

    Private Sub RadioButtonRozlisovatJednDnyAnoNe_MouseClick(sender As Object, e As MouseEventArgs) Handles RadioButtonRozlisovatJednDnyAnoNe.MouseClick
        LabelUlozitOtaznik.Visible = True
    End Sub
    ''' <summary>
    ''' Picking a global time also switches to fixed-time mode.
    ''' </summary>
    Private Sub ComboBoxHodina_MouseClick(sender As Object, e As MouseEventArgs) Handles ComboBoxHodina.MouseClick
        LabelUlozitOtaznik.Visible = True
        RadioButtonCasPevny.Checked = True
    End Sub

    Private Sub ComboBoxMinuta_MouseClick(sender As Object, e As MouseEventArgs) Handles ComboBoxMinuta.MouseClick
        LabelUlozitOtaznik.Visible = True
        RadioButtonCasPevny.Checked = True
    End Sub

    ''' <summary>
    ''' Same flag-only handler for the CPU, warning, per-day checkbox and per-day time controls
    ''' below.
    ''' </summary>
    Private Sub CheckBoxVyuzitiCPU_MouseClick(sender As Object, e As MouseEventArgs) Handles CheckBoxVyuzitiCPU.MouseClick
        LabelUlozitOtaznik.Visible = True
    End Sub

    Private Sub ComboBoxVytizenostProcenta_MouseClick(sender As Object, e As MouseEventArgs) Handles ComboBoxVytizenostProcenta.MouseClick
        LabelUlozitOtaznik.Visible = True
    End Sub

    Private Sub ComboBoxVytizenostSekundy_MouseClick(sender As Object, e As MouseEventArgs) Handles ComboBoxVytizenostSekundy.MouseClick
        LabelUlozitOtaznik.Visible = True
    End Sub

    Private Sub ComboBoxVarovaniPredemMinuty_MouseClick(sender As Object, e As MouseEventArgs) Handles ComboBoxVarovaniPredemMinuty.MouseClick
        LabelUlozitOtaznik.Visible = True
    End Sub

    Private Sub CheckBoxRozlisovatJednDnyAnoNe_MouseClick(sender As Object, e As MouseEventArgs)
        LabelUlozitOtaznik.Visible = True
    End Sub

    Private Sub CheckBoxPo_MouseClick(sender As Object, e As MouseEventArgs) Handles CheckBoxPo.MouseClick
        LabelUlozitOtaznik.Visible = True
    End Sub

    Private Sub CheckBoxUt_MouseClick(sender As Object, e As MouseEventArgs) Handles CheckBoxUt.MouseClick
        LabelUlozitOtaznik.Visible = True
    End Sub

    Private Sub CheckBoxSt_MouseClick(sender As Object, e As MouseEventArgs) Handles CheckBoxSt.MouseClick
        LabelUlozitOtaznik.Visible = True
    End Sub

    Private Sub CheckBoxCt_MouseClick(sender As Object, e As MouseEventArgs) Handles CheckBoxCt.MouseClick
        LabelUlozitOtaznik.Visible = True
    End Sub

    Private Sub CheckBoxPa_MouseClick(sender As Object, e As MouseEventArgs) Handles CheckBoxPa.MouseClick
        LabelUlozitOtaznik.Visible = True
    End Sub

    Private Sub CheckBoxSo_MouseClick(sender As Object, e As MouseEventArgs) Handles CheckBoxSo.MouseClick
        LabelUlozitOtaznik.Visible = True
    End Sub


    Private Sub CheckBoxNe_MouseClick(sender As Object, e As MouseEventArgs) Handles CheckBoxNe.MouseClick
        LabelUlozitOtaznik.Visible = True
    End Sub

    Private Sub ComboBoxPoHod_MouseClick(sender As Object, e As MouseEventArgs) Handles ComboBoxPoHod.MouseClick
        LabelUlozitOtaznik.Visible = True
    End Sub

    Private Sub ComboBoxPoMin_MouseClick(sender As Object, e As MouseEventArgs) Handles ComboBoxPoMin.MouseClick
        LabelUlozitOtaznik.Visible = True
    End Sub

    Private Sub ComboBoxUtHod_MouseClick(sender As Object, e As MouseEventArgs) Handles ComboBoxUtHod.MouseClick
        LabelUlozitOtaznik.Visible = True
    End Sub

    Private Sub ComboBoxUtMin_MouseClick(sender As Object, e As MouseEventArgs) Handles ComboBoxUtMin.MouseClick
        LabelUlozitOtaznik.Visible = True
    End Sub

    Private Sub ComboBoxStHod_MouseClick(sender As Object, e As MouseEventArgs) Handles ComboBoxStHod.MouseClick
        LabelUlozitOtaznik.Visible = True
    End Sub

    Private Sub ComboBoxStMin_MouseClick(sender As Object, e As MouseEventArgs) Handles ComboBoxStMin.MouseClick
        LabelUlozitOtaznik.Visible = True
    End Sub

    Private Sub ComboBoxCtHod_MouseClick(sender As Object, e As MouseEventArgs) Handles ComboBoxCtHod.MouseClick
        LabelUlozitOtaznik.Visible = True
    End Sub


    Private Sub ComboBoxCtMin_MouseClick(sender As Object, e As MouseEventArgs) Handles ComboBoxCtMin.MouseClick
        LabelUlozitOtaznik.Visible = True
    End Sub

    Private Sub ComboBoxPaHod_MouseClick(sender As Object, e As MouseEventArgs) Handles ComboBoxPaHod.MouseClick
        LabelUlozitOtaznik.Visible = True
    End Sub


    Private Sub ComboBoxPaMin_MouseClick(sender As Object, e As MouseEventArgs) Handles ComboBoxPaMin.MouseClick
        LabelUlozitOtaznik.Visible = True
    End Sub

    Private Sub ComboBoxSoHod_MouseClick(sender As Object, e As MouseEventArgs) Handles ComboBoxSoHod.MouseClick
        LabelUlozitOtaznik.Visible = True
    End Sub

    Private Sub ComboBoxSoMin_MouseClick(sender As Object, e As MouseEventArgs) Handles ComboBoxSoMin.MouseClick
        LabelUlozitOtaznik.Visible = True
    End Sub

    Private Sub ComboBoxNeHod_MouseClick(sender As Object, e As MouseEventArgs) Handles ComboBoxNeHod.MouseClick
        LabelUlozitOtaznik.Visible = True
    End Sub

    Private Sub ComboBoxNeMin_MouseClick(sender As Object, e As MouseEventArgs) Handles ComboBoxNeMin.MouseClick
        LabelUlozitOtaznik.Visible = True
    End Sub

    Private Sub CheckBoxKopirovatDBanoNe_MouseClick(sender As Object, e As MouseEventArgs) Handles CheckBoxKopirovatDBanoNe.MouseClick
        LabelUlozitOtaznik.Visible = True
    End Sub

    ''' <summary>
    ''' Typing into the box raises TextUpdate, which puts back the value from the last load or save.
    ''' The box can therefore change only through a list pick or through code. The handlers below do
    ''' the same for the other boxes.
    ''' </summary>
    Private Sub ComboBoxHodina_TextUpdate(sender As Object, e As EventArgs) Handles ComboBoxHodina.TextUpdate
        ComboBoxHodina.Text = PoleNastaveni(7)
    End Sub

    Private Sub ComboBoxMinuta_TextUpdate(sender As Object, e As EventArgs) Handles ComboBoxMinuta.TextUpdate
        ComboBoxMinuta.Text = PoleNastaveni(8)
    End Sub

    Private Sub ComboBoxVytizenostProcenta_TextUpdate(sender As Object, e As EventArgs) Handles ComboBoxVytizenostProcenta.TextUpdate
        ComboBoxVytizenostProcenta.Text = PoleNastaveni(12)
    End Sub

    Private Sub ComboBoxVytizenostSekundy_TextUpdate(sender As Object, e As EventArgs) Handles ComboBoxVytizenostSekundy.TextUpdate
        ComboBoxVytizenostSekundy.Text = PoleNastaveni(13)
    End Sub

    Private Sub ComboBoxVarovaniPredemMinuty_TextUpdate(sender As Object, e As EventArgs) Handles ComboBoxVarovaniPredemMinuty.TextUpdate
        ComboBoxVarovaniPredemMinuty.Text = PoleNastaveni(14)
    End Sub
    ''' <summary>
    ''' The per-day handlers use the offsets of the PoleNastaveni(17) layout explained at
    ''' ZadejPredvolbyZnastaveni.
    ''' </summary>
    Private Sub ComboBoxPoHod_TextUpdate(sender As Object, e As EventArgs) Handles ComboBoxPoHod.TextUpdate
        ComboBoxPoHod.Text = Mid(PoleNastaveni(17), 1, 2)
    End Sub

    Private Sub ComboBoxPoMin_TextUpdate(sender As Object, e As EventArgs) Handles ComboBoxPoMin.TextUpdate
        ComboBoxPoMin.Text = Mid(PoleNastaveni(17), 4, 2)
    End Sub

    Private Sub ComboBoxUtHod_TextUpdate(sender As Object, e As EventArgs) Handles ComboBoxUtHod.TextUpdate
        ComboBoxUtHod.Text = Mid(PoleNastaveni(17), 7, 2)
    End Sub

    Private Sub ComboBoxUtMin_TextUpdate(sender As Object, e As EventArgs) Handles ComboBoxUtMin.TextUpdate
        ComboBoxUtMin.Text = Mid(PoleNastaveni(17), 10, 2)
    End Sub

    Private Sub ComboBoxStHod_TextUpdate(sender As Object, e As EventArgs) Handles ComboBoxStHod.TextUpdate
        ComboBoxStHod.Text = Mid(PoleNastaveni(17), 13, 2)
    End Sub

    Private Sub ComboBoxStMin_TextUpdate(sender As Object, e As EventArgs) Handles ComboBoxStMin.TextUpdate
        ComboBoxStMin.Text = Mid(PoleNastaveni(17), 16, 2)
    End Sub

    Private Sub ComboBoxCtHod_TextUpdate(sender As Object, e As EventArgs) Handles ComboBoxCtHod.TextUpdate
        ComboBoxCtHod.Text = Mid(PoleNastaveni(17), 19, 2)
    End Sub

    Private Sub ComboBoxCtMin_TextUpdate(sender As Object, e As EventArgs) Handles ComboBoxCtMin.TextUpdate
        ComboBoxCtMin.Text = Mid(PoleNastaveni(17), 22, 2)
    End Sub

    Private Sub ComboBoxPaHod_TextUpdate(sender As Object, e As EventArgs) Handles ComboBoxPaHod.TextUpdate
        ComboBoxPaHod.Text = Mid(PoleNastaveni(17), 25, 2)
    End Sub

    Private Sub ComboBoxPaMin_TextUpdate(sender As Object, e As EventArgs) Handles ComboBoxPaMin.TextUpdate
        ComboBoxPaMin.Text = Mid(PoleNastaveni(17), 28, 2)
    End Sub

    Private Sub ComboBoxSoHod_TextUpdate(sender As Object, e As EventArgs) Handles ComboBoxSoHod.TextUpdate
        ComboBoxSoHod.Text = Mid(PoleNastaveni(17), 31, 2)
    End Sub

    Private Sub ComboBoxSoMin_TextUpdate(sender As Object, e As EventArgs) Handles ComboBoxSoMin.TextUpdate
        ComboBoxSoMin.Text = Mid(PoleNastaveni(17), 34, 2)
    End Sub

    Private Sub ComboBoxNeHod_TextUpdate(sender As Object, e As EventArgs) Handles ComboBoxNeHod.TextUpdate
        ComboBoxNeHod.Text = Mid(PoleNastaveni(17), 37, 2)
    End Sub

    Private Sub ComboBoxNeMin_TextUpdate(sender As Object, e As EventArgs) Handles ComboBoxNeMin.TextUpdate
        ComboBoxNeMin.Text = Mid(PoleNastaveni(17), 40, 2)
    End Sub

    ''' <summary>
    ''' Also used by FormClosing through PerformClick.
    ''' </summary>
    Private Sub ButtonUlozit_Click(sender As Object, e As EventArgs) Handles ButtonUlozit.Click
        ulozitNastaveni()
    End Sub

    ''' <summary>
    ''' Copies the control values into their slots in PoleNastaveni and rewrites the whole settings
    ''' file. Slots 1-6, 9, 10, 15, 19 and 20 are written back exactly as they were last read.
    ''' </summary>
    Sub ulozitNastaveni()
        Dim nastaveniText, nastaveniTextDleCasu, nastaveniDleCasuJednotlive, nastaveniDleCasuVsechny As String

        Try

            ' Slot layout: 7/8 global hour and minute, 11 CPU flag, 12-14 CPU percent, seconds and
            ' warning minutes, 16 day mask, 17 per-day times, 18 mode.
            PoleNastaveni(7) = ComboBoxHodina.Text
            PoleNastaveni(8) = ComboBoxMinuta.Text

            ' The values "anoakt" and "neakt" must match the cases in ZadejPredvolbyZnastaveni, or
            ' a reload leaves the checkbox unchanged.
            If CheckBoxVyuzitiCPU.Checked = True Then
                PoleNastaveni(11) = "anoakt"
            Else
                PoleNastaveni(11) = "neakt"

            End If

            PoleNastaveni(12) = ComboBoxVytizenostProcenta.Text
            PoleNastaveni(13) = ComboBoxVytizenostSekundy.Text
            PoleNastaveni(14) = ComboBoxVarovaniPredemMinuty.Text

            ' Builds a 7-character mask in the order Po, Ut, St, Ct, Pa, So, Ne. For example, only
            ' the first five ticked gives "1111100".
            Dim nastaveniDleDnuVlastni As String = ""

            If CheckBoxPo.Checked = True Then
                nastaveniDleDnuVlastni = "1"
            Else
                nastaveniDleDnuVlastni = "0"
            End If

            If CheckBoxUt.Checked = True Then
                nastaveniDleDnuVlastni = nastaveniDleDnuVlastni & "1"
            Else
                nastaveniDleDnuVlastni = nastaveniDleDnuVlastni & "0"
            End If

            If CheckBoxSt.Checked = True Then
                nastaveniDleDnuVlastni = nastaveniDleDnuVlastni & "1"
            Else
                nastaveniDleDnuVlastni = nastaveniDleDnuVlastni & "0"
            End If

            If CheckBoxCt.Checked = True Then
                nastaveniDleDnuVlastni = nastaveniDleDnuVlastni & "1"
            Else
                nastaveniDleDnuVlastni = nastaveniDleDnuVlastni & "0"
            End If

            If CheckBoxPa.Checked = True Then
                nastaveniDleDnuVlastni = nastaveniDleDnuVlastni & "1"
            Else
                nastaveniDleDnuVlastni = nastaveniDleDnuVlastni & "0"
            End If

            If CheckBoxSo.Checked = True Then
                nastaveniDleDnuVlastni = nastaveniDleDnuVlastni & "1"
            Else
                nastaveniDleDnuVlastni = nastaveniDleDnuVlastni & "0"
            End If

            If CheckBoxNe.Checked = True Then
                nastaveniDleDnuVlastni = nastaveniDleDnuVlastni & "1"
            Else
                nastaveniDleDnuVlastni = nastaveniDleDnuVlastni & "0"
            End If

            PoleNastaveni(16) = nastaveniDleDnuVlastni

            Dim nastaveniDleJednotlivyDnu As String = ""

            ' Seven "HH:MM" entries joined by ";". Two-digit texts such as "08:30;09:15;..." put
            ' each value at the fixed offsets that the loader reads. A one-digit text shifts every
            ' later offset.
            nastaveniDleJednotlivyDnu = ComboBoxPoHod.Text & ":" & ComboBoxPoMin.Text & ";" & ComboBoxUtHod.Text & ":" & ComboBoxUtMin.Text & ";" & ComboBoxStHod.Text & ":" & ComboBoxStMin.Text & ";" & ComboBoxCtHod.Text & ":" & ComboBoxCtMin.Text & ";" & ComboBoxPaHod.Text & ":" & ComboBoxPaMin.Text & ";" & ComboBoxSoHod.Text & ":" & ComboBoxSoMin.Text & ";" & ComboBoxNeHod.Text & ":" & ComboBoxNeMin.Text

            PoleNastaveni(17) = nastaveniDleJednotlivyDnu


            ' The values "anodel" and "nedel" must match the cases in ZadejPredvolbyZnastaveni.
            If RadioButtonRozlisovatJednDnyAnoNe.Checked = True Then
                PoleNastaveni(18) = "anodel"
            Else
                PoleNastaveni(18) = "nedel"
            End If
            ' Output mode truncates the file. If the write fails partway, the file may be left
            ' incomplete.
            FileOpen(2, cestaSetPCnvi, OpenMode.Output)


            ' The 20 slots are joined with newlines, and PrintLine adds a final one, giving the 20
            ' lines NactiNastaveni expects. A slot that is Nothing becomes an empty line.
            PrintLine(2, PoleNastaveni(1) & vbNewLine & PoleNastaveni(2) & vbNewLine & PoleNastaveni(3) & vbNewLine & PoleNastaveni(4) & vbNewLine & PoleNastaveni(5) & vbNewLine & PoleNastaveni(6) & vbNewLine & PoleNastaveni(7) & vbNewLine & PoleNastaveni(8) & vbNewLine & PoleNastaveni(9) & vbNewLine & PoleNastaveni(10) & vbNewLine & PoleNastaveni(11) & vbNewLine & PoleNastaveni(12) & vbNewLine & PoleNastaveni(13) & vbNewLine & PoleNastaveni(14) & vbNewLine & PoleNastaveni(15) & vbNewLine & PoleNastaveni(16) & vbNewLine & PoleNastaveni(17) & vbNewLine & PoleNastaveni(18) & vbNewLine & PoleNastaveni(19) & vbNewLine & PoleNastaveni(20))

            FileClose(2)
            ' Reached only after a successful write. FormClosing relies on this to tell whether
            ' the save worked.
            LabelUlozitOtaznik.Visible = False

        Catch ex As Exception
            MessageBox.Show(ex.Message)
            ' On error the label stays visible, so the form still counts as unsaved.
            FileClose()
        End Try

    End Sub

    ''' <summary>
    ''' Reloads the current file, dropping edits without asking.
    ''' </summary>
    Private Sub ButtonNacistNastaveni_Click(sender As Object, e As EventArgs) Handles ButtonNacistNastaveni.Click


        LabelUlozitOtaznik.Visible = False
        NactiNastaveni()
        ZadejPredvolbyZnastaveni()

    End Sub

    ''' <summary>
    ''' Shows PoleNastaveni in the controls. It is the inverse of ulozitNastaveni's mapping, and it
    ''' does not touch the unsaved flag.
    ''' </summary>
    Sub ZadejPredvolbyZnastaveni()

        ComboBoxHodina.Text = PoleNastaveni(7)
        ComboBoxMinuta.Text = PoleNastaveni(8)
        ButtonVsechnyDnyStejne.Text = "Nastavit všem dnům stejný čas (" & ComboBoxHodina.Text & ":" & ComboBoxMinuta.Text & ")"

        ' Any other value, including an empty slot, leaves the checkbox as it was.
        Select Case PoleNastaveni(11)
            Case "anoakt"
                CheckBoxVyuzitiCPU.Checked = True
            Case "neakt"
                CheckBoxVyuzitiCPU.Checked = False
        End Select

        ComboBoxVytizenostProcenta.Text = PoleNastaveni(12)
        ComboBoxVytizenostSekundy.Text = PoleNastaveni(13)
        ComboBoxVarovaniPredemMinuty.Text = PoleNastaveni(14)

        ' Character k of slot 16 ticks the k-th day when it is "1". A missing or shorter mask
        ' unticks those days.
        If Mid(PoleNastaveni(16), 1, 1) = "1" Then
            CheckBoxPo.Checked = True
        Else
            CheckBoxPo.Checked = False
        End If

        If Mid(PoleNastaveni(16), 2, 1) = "1" Then
            CheckBoxUt.Checked = True
        Else
            CheckBoxUt.Checked = False
        End If

        If Mid(PoleNastaveni(16), 3, 1) = "1" Then
            CheckBoxSt.Checked = True
        Else
            CheckBoxSt.Checked = False
        End If

        If Mid(PoleNastaveni(16), 4, 1) = "1" Then
            CheckBoxCt.Checked = True
        Else
            CheckBoxCt.Checked = False
        End If

        If Mid(PoleNastaveni(16), 5, 1) = "1" Then
            CheckBoxPa.Checked = True
        Else
            CheckBoxPa.Checked = False
        End If

        If Mid(PoleNastaveni(16), 6, 1) = "1" Then
            CheckBoxSo.Checked = True
        Else
            CheckBoxSo.Checked = False
        End If

        If Mid(PoleNastaveni(16), 7, 1) = "1" Then
            CheckBoxNe.Checked = True
        Else
            CheckBoxNe.Checked = False
        End If

        ' Entry k of slot 17 starts at 6k-5. The hour is the first two characters and the minute
        ' starts 3 further on. For example, in "08:30;09:15" Ut gets Mid at 7 = "09" and Mid at 10
        ' = "15".
        ComboBoxPoHod.Text = Mid(PoleNastaveni(17), 1, 2)
        ComboBoxPoMin.Text = Mid(PoleNastaveni(17), 4, 2)
        ComboBoxUtHod.Text = Mid(PoleNastaveni(17), 7, 2)
        ComboBoxUtMin.Text = Mid(PoleNastaveni(17), 10, 2)
        ComboBoxStHod.Text = Mid(PoleNastaveni(17), 13, 2)
        ComboBoxStMin.Text = Mid(PoleNastaveni(17), 16, 2)
        ComboBoxCtHod.Text = Mid(PoleNastaveni(17), 19, 2)
        ComboBoxCtMin.Text = Mid(PoleNastaveni(17), 22, 2)
        ComboBoxPaHod.Text = Mid(PoleNastaveni(17), 25, 2)
        ComboBoxPaMin.Text = Mid(PoleNastaveni(17), 28, 2)
        ComboBoxSoHod.Text = Mid(PoleNastaveni(17), 31, 2)
        ComboBoxSoMin.Text = Mid(PoleNastaveni(17), 34, 2)
        ComboBoxNeHod.Text = Mid(PoleNastaveni(17), 37, 2)
        ComboBoxNeMin.Text = Mid(PoleNastaveni(17), 40, 2)


        ' Unknown values leave both radio buttons unchanged.
        Select Case PoleNastaveni(18)
            Case "nedel"
                RadioButtonCasPevny.Checked = True
                RadioButtonRozlisovatJednDnyAnoNe.Checked = False
            Case "anodel"
                RadioButtonRozlisovatJednDnyAnoNe.Checked = True
                RadioButtonCasPevny.Checked = False
        End Select


    End Sub

    ''' <summary>
    ''' Shows the CPU usage window.
    ''' </summary>
    Private Sub ButtonZobrazVyuzitiCPU_Click(sender As Object, e As EventArgs) Handles ButtonZobrazVyuzitiCPU.Click
        VyuzitiCPU.Show()
    End Sub

    ''' <summary>
    ''' Copies the file setAVP-PC.nvi from the working directory into the chosen folder as
    ''' AVPsitovenastaveni.nvi.
    ''' </summary>
    Private Sub ButtonZkopirovatVzor_Click(sender As Object, e As EventArgs) Handles ButtonZkopirovatVzor.Click
        If FolderBrowserDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then

            Try
                ' File.Copy without overwrite fails if the target already exists. The error text
                ' is shown, and nothing is replaced.
                IO.File.Copy("setAVP-PC.nvi", FolderBrowserDialog1.SelectedPath.ToString + "\AVPsitovenastaveni.nvi")
                MsgBox("soubor s nastavením vytvořen", MsgBoxStyle.Information)
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try

        End If

    End Sub

    ''' <summary>
    ''' Opens the program's web page in the default browser through the shell.
    ''' </summary>
    Private Sub StránkyProgramuToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StránkyProgramuToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://www.autovyppc.example/autovyppc")
    End Sub

    Private Sub RegistraceToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RegistraceToolStripMenuItem.Click
        FormRegistrace.Show()
    End Sub


    Private Sub OtevřítPřehledyToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OtevřítPřehledyToolStripMenuItem.Click
        prehledy.Show()
    End Sub

    Private Sub TextBoxSlozkaCesta_TextChanged(sender As Object, e As EventArgs) Handles TextBoxSlozkaCesta.TextChanged

    End Sub

    ''' <summary>
    ''' Puts the picked file path into the copy-path box, ticks the copy option and marks the form
    ''' as unsaved.
    ''' </summary>
    Private Sub ButtonSlozkaKopie_Click(sender As Object, e As EventArgs) Handles ButtonSlozkaKopie.Click
        If OpenFileDialog2.ShowDialog() = Windows.Forms.DialogResult.OK Then
            TextBoxCestaKopie.Text = OpenFileDialog2.FileName
            CheckBoxKopirovatDBanoNe.Checked = True
            LabelUlozitOtaznik.Visible = True

        End If
    End Sub
End Class
