''' <summary>
''' Starts the program as its Main does, on a thread of its own with the Czech culture, so that the
''' default instances (My.Forms) are its own; the test then acts on the windows as a user does, and
''' answers the modal windows that a step opens.
''' </summary>
Public NotInheritable Class SpustenyProgram
    Implements IDisposable

    Public Hlavni As Form1
    Private ReadOnly vlakno As Thread

    Public Sub New()
        Dim zobrazeno As New ManualResetEventSlim()
        vlakno = New Thread(Sub()
                                Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("cs-CZ")
                                Hlavni = Global.AutoVypPC_Admin.My.MyProject.Forms.Form1
                                AddHandler Hlavni.Shown, Sub() zobrazeno.Set()
                                Form1.Main()
                            End Sub)
        vlakno.SetApartmentState(ApartmentState.STA)
        vlakno.IsBackground = True
        vlakno.Start()
        If Not zobrazeno.Wait(30000) Then Throw New TimeoutException("Form1 se neotevřel")
    End Sub

    ''' <summary>Runs a step on the program's thread and gives back what it returns.</summary>
    Public Function Cti(Of T)(ByVal krok As Func(Of T)) As T
        Return DirectCast(Hlavni.Invoke(krok), T)
    End Function

    Public Sub Udelej(ByVal krok As Action)
        Hlavni.Invoke(krok)
    End Sub

    ''' <summary>
    ''' Runs a step that opens modal windows one after another, answers each in turn and waits for
    ''' the step; gives back what each answer read.
    ''' </summary>
    Public Function Odpovez(ByVal krok As Action, ByVal ParamArray odpovedi() As Func(Of Form, String)) As String()
        Dim prectene As New List(Of String)
        Dim beh = Hlavni.BeginInvoke(krok)
        For Each odpoved In odpovedi
            Dim okno = Modalni(beh, Nothing)
            If okno Is Nothing Then Throw New InvalidOperationException("krok neotevřel další okno")
            Dim precteno As String = Nothing
            Dim odpovezeno = Hlavni.BeginInvoke(Sub() precteno = odpoved(okno))
            Dim jine = Modalni(odpovezeno, okno)
            If jine IsNot Nothing Then Throw New InvalidOperationException("nečekané okno: " & Cti(Function() Zpravou()(jine)))
            Pockej(Function() okno.IsDisposed OrElse Not okno.Visible)
            prectene.Add(precteno)
        Next
        Hlavni.EndInvoke(beh)
        Return prectene.ToArray()
    End Function

    ''' <summary>
    ''' Waits for a shown modal window (but the given one) that a running step opens; Nothing once the
    ''' step has ended, as a step can't end while its window is open.
    ''' </summary>
    Private Function Modalni(ByVal beh As IAsyncResult, ByVal krome As Form) As Form
        Dim okno As Form = Nothing
        Pockej(Function()
                   If beh.IsCompleted Then Return True
                   okno = Cti(Function() Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal AndAlso f.Visible AndAlso f IsNot krome))
                   Return okno IsNot Nothing
               End Function)
        Return If(beh.IsCompleted, Nothing, okno)
    End Function

    ''' <summary>Answers a message box and reads its text.</summary>
    Public Shared Function Zpravou(Optional ByVal odpoved As DialogResult = DialogResult.OK) As Func(Of Form, String)
        Return Function(okno)
                   okno.DialogResult = odpoved
                   Return Pole(Of String)(okno, "msgbox_text")
               End Function
    End Function

    ''' <summary>Clicks a button of a common dialog's window (Mono's own) by the dialog's field name.</summary>
    Public Shared Function Tlacitkem(ByVal dialog As CommonDialog, ByVal tlacitko As String) As Func(Of Form, String)
        Return Function(okno)
                   Pole(Of Button)(dialog, tlacitko).PerformClick()
                   Return Nothing
               End Function
    End Function

    ''' <summary>
    ''' Types a path into a file dialog and opens it. The dialog starts in the file's folder, not in
    ''' the one that Mono kept from an earlier test.
    ''' </summary>
    Public Shared Function Souborem(ByVal dialog As FileDialog, ByVal cesta As String) As Func(Of Form, String)
        dialog.InitialDirectory = Path.GetDirectoryName(cesta)
        Return Function(okno)
                   Pole(Of ComboBox)(dialog, "fileNameComboBox").Text = cesta
                   Return Tlacitkem(dialog, "openSaveButton")(okno)
               End Function
    End Function

    ''' <summary>Presses Esc in a control, as the keyboard does, and waits until no window of type T is open.</summary>
    Public Sub StiskniEsc(Of T As Form)(ByVal ovladac As Func(Of Control))
        Udelej(Sub()
                   Dim zprava = Message.Create(ovladac().Handle, &H100, New IntPtr(Keys.Escape), IntPtr.Zero)
                   GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(ovladac(), {zprava})
               End Sub)
        Pockej(Function() Cti(Function() Not Application.OpenForms.OfType(Of T)().Any()))
    End Sub

    Private Shared Function Pole(Of T)(ByVal objekt As Object, ByVal nazev As String) As T
        Dim typ = objekt.GetType()
        While typ.GetField(nazev, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) Is Nothing
            typ = typ.BaseType
        End While
        Return DirectCast(typ.GetField(nazev, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(objekt), T)
    End Function

    Public Shared Sub Pockej(ByVal podminka As Func(Of Boolean), Optional ByVal sekund As Integer = 20)
        Dim konec = DateTime.Now.AddSeconds(sekund)
        While Not podminka()
            If DateTime.Now > konec Then Throw New TimeoutException()
            Thread.Sleep(50)
        End While
    End Sub

    ''' <summary>Ends the program's thread without the question on close.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        If Not vlakno.IsAlive Then Return
        Udelej(Sub()
                   For Each okno In Application.OpenForms.Cast(Of Form)().ToList()
                       okno.Dispose()
                   Next
                   Application.ExitThread()
               End Sub)
        vlakno.Join(10000)
    End Sub

End Class
