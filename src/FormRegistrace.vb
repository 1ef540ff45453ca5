''' <summary>
''' Checks a registration key typed into Tklic against the program serial number shown from Form1,
''' and on success unlocks the program through shared Form1 state. The key is stripped of spaces and
''' line breaks, then cut into nine 8-character blocks. The blocks are put back in a fixed order,
''' converted two characters at a time by ModulePrevadece.prevadecMujKlicSeriove, and formatted as
''' twelve hyphen-joined groups of six before comparison. If that fails, porovnaniHromadnychSN looks
''' the trimmed key up in a list chosen by its two-letter prefix and filled by kody. Either success
''' path saves the key to Form1.cestaApavpKau, sets Form1.PovoleniProgramu to 1 and updates both
''' forms' labels.
''' </summary>
Public Class FormRegistrace

    ''' <summary>
    ''' Escape goes through the close button's click, so closing by keyboard and by mouse follow one
    ''' path.
    ''' </summary>
    Private Sub FormRegistrace_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                BtnZavrit.PerformClick()
        End Select
    End Sub

    Private Sub FormRegistrace_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This is the same string the decoded key must equal in BtnVlozitKlic_Click.
        TSNprogramu.Text = Form1.SNprogramuText
    End Sub
    Private Sub BtnVlozitKlic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnVlozitKlic.Click
        Try
            Dim dd2, kk3, vv4, sso1, sso2, sso3, sso4, sso5, sso6 As String
            Dim ltexte As Double
            ltexte = Len(Tklic.Text)
            Dim texte As String = Nothing
            Dim i As Double
            ' Builds a copy of the key without spaces or line breaks, so a key pasted across
            ' several lines still compares as one string. On empty input texte stays Nothing and
            ' the text box ends up empty.
            For i = 1 To ltexte
                If Mid(Tklic.Text, i, 1) = " " Then

                Else : If Mid(Tklic.Text, i, 1) = vbCr Then
                        ' Advancing i here skips the character after a carriage return as well, so
                        ' a CR-LF pair drops both characters.
                        i += 1
                    Else
                        texte += Mid(Tklic.Text, i, 1)

                    End If
                End If

            Next
            ' Writing the cleaned key back means zapisKliceDoSouboru and porovnaniHromadnychSN
            ' both see the compacted form.
            Tklic.Text = texte
            Dim regKlic As String = Nothing
            regKlic = texte
            Dim pommm As String = Nothing
            pommm = regKlic

            ' Blocks start at 1, 10, 19 … 73, so each 8-character block is followed by one skipped
            ' separator character. A full key is 80 characters; a shorter one yields short or
            ' empty blocks, because Mid returns "" past the end.
            dd2 = Mid(pommm, 1, 8)

            sso6 = Mid(pommm, 10, 8)

            kk3 = Mid(pommm, 19, 8)
            sso3 = Mid(pommm, 28, 8)
            vv4 = Mid(pommm, 37, 8)
            sso2 = Mid(pommm, 46, 8)
            sso5 = Mid(pommm, 55, 8)
            sso1 = Mid(pommm, 64, 8)
            sso4 = Mid(pommm, 73, 8)

            Dim pom, snprogramu8 As String
            ' Reassembles the nine blocks in a fixed order that differs from their order in the
            ' key, giving 72 characters.
            pom = kk3 & vv4 & sso1 & sso4 & dd2 & sso5 & sso2 & sso3 & sso6
            snprogramu8 = Nothing

            Dim i8 As Integer
            ' Steps i8 through 1, 3 … 95, converting each 2-character slice; slices starting past
            ' position 72 come out of Mid as "".
            For i8 = 1 To 95 Step 2
                snprogramu8 = snprogramu8 & ModulePrevadece.prevadecMujKlicSeriove(Mid(pom, i8, 2))
            Next
            Dim snprogramu As String = Nothing
            ' Uses the first 72 converted characters as twelve groups, positions 1-6, 7-12 …
            ' 67-72, joined with hyphens to match the serial format.
            snprogramu = Mid(snprogramu8, 1, 6) & "-" & Mid(snprogramu8, 7, 6) & "-" & Mid(snprogramu8, 13, 6) & "-" & Mid(snprogramu8, 19, 6) & "-" & Mid(snprogramu8, 25, 6) & "-" & Mid(snprogramu8, 31, 6) _
            & "-" & Mid(snprogramu8, 37, 6) & "-" & Mid(snprogramu8, 43, 6) & "-" & Mid(snprogramu8, 49, 6) & "-" & Mid(snprogramu8, 55, 6) & "-" & Mid(snprogramu8, 61, 6) & "-" & Mid(snprogramu8, 67, 6)
            If snprogramu = Form1.SNprogramuText Then
                zapisKliceDoSouboru()
                Form1.PovoleniProgramu = 1
                Tklic.ReadOnly = True
                Lzaregistrovano.Visible = True
                Form1.Lnezaregistrovano.Visible = False

                MsgBox("Úspěsně zaregistrováno :-)", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Registrace")
            Else
                ' Fallback when the key does not decode to this installation's serial; it handles
                ' its own success message.
                porovnaniHromadnychSN()
                ' Only the failure case needs handling here, because a successful lookup has
                ' already set the flag and informed the user.
                If Form1.PovoleniProgramu = 1 Then

                Else
                    MsgBox("Registrační klíč není platný", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Registrace")

                    ' Leaves the box editable so the user can correct the key.
                    Tklic.ReadOnly = False
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)

        End Try
    End Sub
    Private Sub zapisKliceDoSouboru()
        Try

            ' Output mode replaces any previous contents, so the file holds only the latest
            ' accepted key.
            FileOpen(1, Form1.cestaApavpKau, OpenMode.Output)
            PrintLine(1, Tklic.Text)
            FileClose(1)

        Catch ex As Exception
            MessageBox.Show(ex.Message)

        End Try
    End Sub
    Private Sub BtnVlozitKlic_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnVlozitKlic.GotFocus
        BtnVlozitKlic.BackColor = Color.GreenYellow
        ' Shows the Enter hint only while the button has focus.
        Lenter.Visible = True
    End Sub

    Private Sub BtnVlozitKlic_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnVlozitKlic.LostFocus
        BtnVlozitKlic.UseVisualStyleBackColor = True
        Lenter.Visible = False
    End Sub

    Private Sub BtnZavrit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnZavrit.Click
        Me.Close()
    End Sub

    Private Sub BtnZavrit_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnZavrit.GotFocus
        BtnZavrit.BackColor = Color.OrangeRed
        ' Lists both keys while the close button is focused, since Enter then activates it too.
        Lesc.Text = "ESC  ENTER"
    End Sub

    Private Sub BtnZavrit_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnZavrit.LostFocus
        BtnZavrit.UseVisualStyleBackColor = True
        Lesc.Text = "ESC"
    End Sub


    ''' <summary>
    ''' Picks the list by the key's first two characters; each kody.PlnimSn* call fills the matching
    ''' Form1 array before entries 1 to 1000 are scanned. Unknown prefixes match nothing, and errors
    ''' are swallowed, so the caller decides the outcome from Form1.PovoleniProgramu alone.
    ''' </summary>
    Public Sub porovnaniHromadnychSN()
        Try
            Dim snZadane As String = ""
            snZadane = Trim(Tklic.Text)
            Dim prvnidvemis As String
            prvnidvemis = Mid(snZadane, 1, 2)
            Select Case prvnidvemis
                Case "LJ"
                    kody.PlnimSnLJ()
                    ' The loop does not stop at a match, so every equal entry calls
                    ' zaregistrovanoZregistrace.
                    For i = 1 To 1000
                        If Form1.poleKoduLJ(i) = snZadane Then
                            zaregistrovanoZregistrace()
                        End If
                    Next
                Case "LD"
                    kody.PlnimSnLD()
                    For i = 1 To 1000
                        If Form1.poleKoduLD(i) = snZadane Then
                            zaregistrovanoZregistrace()
                        End If
                    Next
                Case "LT"
                    kody.PlnimSnLT()
                    For i = 1 To 1000
                        If Form1.poleKoduLT(i) = snZadane Then
                            zaregistrovanoZregistrace()
                        End If
                    Next
                Case "LC"
                    kody.PlnimSnLC()
                    For i = 1 To 1000
                        If Form1.poleKoduLC(i) = snZadane Then
                            zaregistrovanoZregistrace()
                        End If
                    Next
                Case "LP"
                    kody.PlnimSnLP()
                    For i = 1 To 1000
                        If Form1.poleKoduLP(i) = snZadane Then
                            zaregistrovanoZregistrace()
                        End If
                    Next
                Case "LS"
                    kody.PlnimSnLS()
                    For i = 1 To 1000
                        If Form1.poleKoduLS(i) = snZadane Then
                            zaregistrovanoZregistrace()
                        End If
                    Next
                Case "LE"
                    kody.PlnimSnLE()
                    For i = 1 To 1000
                        If Form1.poleKoduLE(i) = snZadane Then
                            zaregistrovanoZregistrace()
                        End If
                    Next
                Case "LO"
                    kody.PlnimSnLO()
                    For i = 1 To 1000
                        If Form1.poleKoduLO(i) = snZadane Then
                            zaregistrovanoZregistrace()
                        End If
                    Next
                Case "LV"
                    kody.PlnimSnLV()
                    For i = 1 To 1000
                        If Form1.poleKoduLV(i) = snZadane Then
                            zaregistrovanoZregistrace()
                        End If
                    Next
                Case "LL"
                    kody.PlnimSnLL()
                    For i = 1 To 1000
                        If Form1.poleKoduLL(i) = snZadane Then
                            zaregistrovanoZregistrace()
                        End If
                    Next
                Case "LN"
                    kody.PlnimSnLN()
                    For i = 1 To 1000
                        If Form1.poleKoduLN(i) = snZadane Then
                            zaregistrovanoZregistrace()
                        End If
                    Next
                Case "LA"
                    kody.PlnimSnLA()
                    For i = 1 To 1000
                        If Form1.poleKoduLA(i) = snZadane Then
                            zaregistrovanoZregistrace()
                        End If
                    Next
            End Select
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Repeats the success steps of BtnVlozitKlic_Click for keys found in a list; any exception is
    ''' ignored.
    ''' </summary>
    Sub zaregistrovanoZregistrace()
        Try

            zapisKliceDoSouboru()
            Form1.PovoleniProgramu = 1
            Tklic.ReadOnly = True
            Lzaregistrovano.Visible = True
            Form1.Lnezaregistrovano.Visible = False
            MsgBox("Úspěsně zaregistrováno :-)", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Registrace")

        Catch ex As Exception

        End Try
    End Sub
End Class
