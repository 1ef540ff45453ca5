<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.NabídkaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OtevřítPřehledyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.JinéToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RegistraceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StránkyProgramuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TextBoxSlozkaCesta = New System.Windows.Forms.TextBox()
        Me.ButtonSlozka = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.ButtonZavrit = New System.Windows.Forms.Button()
        Me.ButtonUlozit = New System.Windows.Forms.Button()
        Me.LabelUlozitOtaznik = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBoxDnyVtydnu = New System.Windows.Forms.GroupBox()
        Me.ComboBoxMinuta = New System.Windows.Forms.ComboBox()
        Me.ComboBoxHodina = New System.Windows.Forms.ComboBox()
        Me.RadioButtonCasPevny = New System.Windows.Forms.RadioButton()
        Me.RadioButtonRozlisovatJednDnyAnoNe = New System.Windows.Forms.RadioButton()
        Me.ButtonVsechnyDnyStejne = New System.Windows.Forms.Button()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.ComboBoxNeMin = New System.Windows.Forms.ComboBox()
        Me.ComboBoxNeHod = New System.Windows.Forms.ComboBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.ComboBoxSoMin = New System.Windows.Forms.ComboBox()
        Me.ComboBoxSoHod = New System.Windows.Forms.ComboBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.ComboBoxPaMin = New System.Windows.Forms.ComboBox()
        Me.ComboBoxPaHod = New System.Windows.Forms.ComboBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.ComboBoxCtMin = New System.Windows.Forms.ComboBox()
        Me.ComboBoxCtHod = New System.Windows.Forms.ComboBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.ComboBoxStMin = New System.Windows.Forms.ComboBox()
        Me.ComboBoxStHod = New System.Windows.Forms.ComboBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.ComboBoxUtMin = New System.Windows.Forms.ComboBox()
        Me.ComboBoxUtHod = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.ComboBoxPoMin = New System.Windows.Forms.ComboBox()
        Me.ComboBoxPoHod = New System.Windows.Forms.ComboBox()
        Me.CheckBoxNe = New System.Windows.Forms.CheckBox()
        Me.CheckBoxSo = New System.Windows.Forms.CheckBox()
        Me.CheckBoxPa = New System.Windows.Forms.CheckBox()
        Me.CheckBoxCt = New System.Windows.Forms.CheckBox()
        Me.CheckBoxSt = New System.Windows.Forms.CheckBox()
        Me.CheckBoxUt = New System.Windows.Forms.CheckBox()
        Me.CheckBoxPo = New System.Windows.Forms.CheckBox()
        Me.GroupBoxNastaveniDalsi = New System.Windows.Forms.GroupBox()
        Me.ButtonZobrazVyuzitiCPU = New System.Windows.Forms.Button()
        Me.LabelSekundyPoPracDobe = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.ComboBoxVarovaniPredemMinuty = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.ComboBoxVytizenostSekundy = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ComboBoxVytizenostProcenta = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.CheckBoxVyuzitiCPU = New System.Windows.Forms.CheckBox()
        Me.ButtonNacistNastaveni = New System.Windows.Forms.Button()
        Me.ButtonZkopirovatVzor = New System.Windows.Forms.Button()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.Lnezaregistrovano = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TextBoxCestaKopie = New System.Windows.Forms.TextBox()
        Me.ButtonSlozkaKopie = New System.Windows.Forms.Button()
        Me.CheckBoxKopirovatDBanoNe = New System.Windows.Forms.CheckBox()
        Me.OpenFileDialog2 = New System.Windows.Forms.OpenFileDialog()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBoxDnyVtydnu.SuspendLayout()
        Me.GroupBoxNastaveniDalsi.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NabídkaToolStripMenuItem, Me.JinéToolStripMenuItem, Me.StránkyProgramuToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(693, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'NabídkaToolStripMenuItem
        '
        Me.NabídkaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OtevřítPřehledyToolStripMenuItem})
        Me.NabídkaToolStripMenuItem.Name = "NabídkaToolStripMenuItem"
        Me.NabídkaToolStripMenuItem.Size = New System.Drawing.Size(63, 20)
        Me.NabídkaToolStripMenuItem.Text = "&Nabídka"
        '
        'OtevřítPřehledyToolStripMenuItem
        '
        Me.OtevřítPřehledyToolStripMenuItem.Name = "OtevřítPřehledyToolStripMenuItem"
        Me.OtevřítPřehledyToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.OtevřítPřehledyToolStripMenuItem.Text = "&Otevřít přehledy"
        '
        'JinéToolStripMenuItem
        '
        Me.JinéToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RegistraceToolStripMenuItem})
        Me.JinéToolStripMenuItem.Name = "JinéToolStripMenuItem"
        Me.JinéToolStripMenuItem.Size = New System.Drawing.Size(39, 20)
        Me.JinéToolStripMenuItem.Text = "Jiné"
        '
        'RegistraceToolStripMenuItem
        '
        Me.RegistraceToolStripMenuItem.Name = "RegistraceToolStripMenuItem"
        Me.RegistraceToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.RegistraceToolStripMenuItem.Text = "&Registrace"
        '
        'StránkyProgramuToolStripMenuItem
        '
        Me.StránkyProgramuToolStripMenuItem.Name = "StránkyProgramuToolStripMenuItem"
        Me.StránkyProgramuToolStripMenuItem.Size = New System.Drawing.Size(124, 20)
        Me.StránkyProgramuToolStripMenuItem.Text = "Stránky o programu"
        '
        'TextBoxSlozkaCesta
        '
        Me.TextBoxSlozkaCesta.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBoxSlozkaCesta.Location = New System.Drawing.Point(12, 40)
        Me.TextBoxSlozkaCesta.Name = "TextBoxSlozkaCesta"
        Me.TextBoxSlozkaCesta.ReadOnly = True
        Me.TextBoxSlozkaCesta.Size = New System.Drawing.Size(670, 22)
        Me.TextBoxSlozkaCesta.TabIndex = 0
        Me.TextBoxSlozkaCesta.Text = "cesta souboru"
        '
        'ButtonSlozka
        '
        Me.ButtonSlozka.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ButtonSlozka.Location = New System.Drawing.Point(454, 68)
        Me.ButtonSlozka.Name = "ButtonSlozka"
        Me.ButtonSlozka.Size = New System.Drawing.Size(101, 23)
        Me.ButtonSlozka.TabIndex = 2
        Me.ButtonSlozka.Text = "vybrat &soubor"
        Me.ButtonSlozka.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "*.nvi"
        Me.OpenFileDialog1.Filter = "Jen AVP nastavení|*.nvi"
        Me.OpenFileDialog1.Title = "Výběr adresáře s nastavením času"
        '
        'ButtonZavrit
        '
        Me.ButtonZavrit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ButtonZavrit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ButtonZavrit.Location = New System.Drawing.Point(561, 523)
        Me.ButtonZavrit.Name = "ButtonZavrit"
        Me.ButtonZavrit.Size = New System.Drawing.Size(121, 36)
        Me.ButtonZavrit.TabIndex = 45
        Me.ButtonZavrit.Text = "&Zavřít"
        Me.ButtonZavrit.UseVisualStyleBackColor = False
        '
        'ButtonUlozit
        '
        Me.ButtonUlozit.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ButtonUlozit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ButtonUlozit.Location = New System.Drawing.Point(417, 523)
        Me.ButtonUlozit.Name = "ButtonUlozit"
        Me.ButtonUlozit.Size = New System.Drawing.Size(121, 36)
        Me.ButtonUlozit.TabIndex = 44
        Me.ButtonUlozit.Text = "&Uložit"
        Me.ButtonUlozit.UseVisualStyleBackColor = False
        '
        'LabelUlozitOtaznik
        '
        Me.LabelUlozitOtaznik.AutoSize = True
        Me.LabelUlozitOtaznik.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelUlozitOtaznik.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelUlozitOtaznik.Location = New System.Drawing.Point(530, 512)
        Me.LabelUlozitOtaznik.Name = "LabelUlozitOtaznik"
        Me.LabelUlozitOtaznik.Size = New System.Drawing.Size(26, 29)
        Me.LabelUlozitOtaznik.TabIndex = 52
        Me.LabelUlozitOtaznik.Text = "?"
        Me.LabelUlozitOtaznik.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.Location = New System.Drawing.Point(191, 52)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(16, 24)
        Me.Label2.TabIndex = 20
        Me.Label2.Text = ":"
        '
        'GroupBoxDnyVtydnu
        '
        Me.GroupBoxDnyVtydnu.Controls.Add(Me.Label2)
        Me.GroupBoxDnyVtydnu.Controls.Add(Me.ComboBoxMinuta)
        Me.GroupBoxDnyVtydnu.Controls.Add(Me.ComboBoxHodina)
        Me.GroupBoxDnyVtydnu.Controls.Add(Me.RadioButtonCasPevny)
        Me.GroupBoxDnyVtydnu.Controls.Add(Me.RadioButtonRozlisovatJednDnyAnoNe)
        Me.GroupBoxDnyVtydnu.Controls.Add(Me.ButtonVsechnyDnyStejne)
        Me.GroupBoxDnyVtydnu.Controls.Add(Me.Label20)
        Me.GroupBoxDnyVtydnu.Controls.Add(Me.ComboBoxNeMin)
        Me.GroupBoxDnyVtydnu.Controls.Add(Me.ComboBoxNeHod)
        Me.GroupBoxDnyVtydnu.Controls.Add(Me.Label19)
        Me.GroupBoxDnyVtydnu.Controls.Add(Me.ComboBoxSoMin)
        Me.GroupBoxDnyVtydnu.Controls.Add(Me.ComboBoxSoHod)
        Me.GroupBoxDnyVtydnu.Controls.Add(Me.Label18)
        Me.GroupBoxDnyVtydnu.Controls.Add(Me.ComboBoxPaMin)
        Me.GroupBoxDnyVtydnu.Controls.Add(Me.ComboBoxPaHod)
        Me.GroupBoxDnyVtydnu.Controls.Add(Me.Label17)
        Me.GroupBoxDnyVtydnu.Controls.Add(Me.ComboBoxCtMin)
        Me.GroupBoxDnyVtydnu.Controls.Add(Me.ComboBoxCtHod)
        Me.GroupBoxDnyVtydnu.Controls.Add(Me.Label16)
        Me.GroupBoxDnyVtydnu.Controls.Add(Me.ComboBoxStMin)
        Me.GroupBoxDnyVtydnu.Controls.Add(Me.ComboBoxStHod)
        Me.GroupBoxDnyVtydnu.Controls.Add(Me.Label15)
        Me.GroupBoxDnyVtydnu.Controls.Add(Me.ComboBoxUtMin)
        Me.GroupBoxDnyVtydnu.Controls.Add(Me.ComboBoxUtHod)
        Me.GroupBoxDnyVtydnu.Controls.Add(Me.Label14)
        Me.GroupBoxDnyVtydnu.Controls.Add(Me.ComboBoxPoMin)
        Me.GroupBoxDnyVtydnu.Controls.Add(Me.ComboBoxPoHod)
        Me.GroupBoxDnyVtydnu.Controls.Add(Me.CheckBoxNe)
        Me.GroupBoxDnyVtydnu.Controls.Add(Me.CheckBoxSo)
        Me.GroupBoxDnyVtydnu.Controls.Add(Me.CheckBoxPa)
        Me.GroupBoxDnyVtydnu.Controls.Add(Me.CheckBoxCt)
        Me.GroupBoxDnyVtydnu.Controls.Add(Me.CheckBoxSt)
        Me.GroupBoxDnyVtydnu.Controls.Add(Me.CheckBoxUt)
        Me.GroupBoxDnyVtydnu.Controls.Add(Me.CheckBoxPo)
        Me.GroupBoxDnyVtydnu.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBoxDnyVtydnu.Location = New System.Drawing.Point(12, 121)
        Me.GroupBoxDnyVtydnu.Name = "GroupBoxDnyVtydnu"
        Me.GroupBoxDnyVtydnu.Size = New System.Drawing.Size(339, 439)
        Me.GroupBoxDnyVtydnu.TabIndex = 3
        Me.GroupBoxDnyVtydnu.TabStop = False
        Me.GroupBoxDnyVtydnu.Text = "Vypínat počítač:"
        '
        'ComboBoxMinuta
        '
        Me.ComboBoxMinuta.AllowDrop = True
        Me.ComboBoxMinuta.FormattingEnabled = True
        Me.ComboBoxMinuta.Items.AddRange(New Object() {"00", "05", "10", "15", "20", "25", "30", "35", "40", "45", "50", "55"})
        Me.ComboBoxMinuta.Location = New System.Drawing.Point(209, 52)
        Me.ComboBoxMinuta.MaxLength = 2
        Me.ComboBoxMinuta.Name = "ComboBoxMinuta"
        Me.ComboBoxMinuta.Size = New System.Drawing.Size(43, 28)
        Me.ComboBoxMinuta.TabIndex = 6
        '
        'ComboBoxHodina
        '
        Me.ComboBoxHodina.FormattingEnabled = True
        Me.ComboBoxHodina.Items.AddRange(New Object() {"01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23"})
        Me.ComboBoxHodina.Location = New System.Drawing.Point(144, 52)
        Me.ComboBoxHodina.MaxLength = 2
        Me.ComboBoxHodina.Name = "ComboBoxHodina"
        Me.ComboBoxHodina.Size = New System.Drawing.Size(43, 28)
        Me.ComboBoxHodina.TabIndex = 5
        '
        'RadioButtonCasPevny
        '
        Me.RadioButtonCasPevny.AutoSize = True
        Me.RadioButtonCasPevny.Location = New System.Drawing.Point(59, 25)
        Me.RadioButtonCasPevny.Name = "RadioButtonCasPevny"
        Me.RadioButtonCasPevny.Size = New System.Drawing.Size(148, 24)
        Me.RadioButtonCasPevny.TabIndex = 4
        Me.RadioButtonCasPevny.TabStop = True
        Me.RadioButtonCasPevny.Text = "v &jeden daný čas:"
        Me.RadioButtonCasPevny.UseVisualStyleBackColor = True
        '
        'RadioButtonRozlisovatJednDnyAnoNe
        '
        Me.RadioButtonRozlisovatJednDnyAnoNe.AutoSize = True
        Me.RadioButtonRozlisovatJednDnyAnoNe.Location = New System.Drawing.Point(59, 101)
        Me.RadioButtonRozlisovatJednDnyAnoNe.Name = "RadioButtonRozlisovatJednDnyAnoNe"
        Me.RadioButtonRozlisovatJednDnyAnoNe.Size = New System.Drawing.Size(192, 24)
        Me.RadioButtonRozlisovatJednDnyAnoNe.TabIndex = 7
        Me.RadioButtonRozlisovatJednDnyAnoNe.TabStop = True
        Me.RadioButtonRozlisovatJednDnyAnoNe.Text = "&rozlišovat jednotlivé dny"
        Me.RadioButtonRozlisovatJednDnyAnoNe.UseVisualStyleBackColor = True
        '
        'ButtonVsechnyDnyStejne
        '
        Me.ButtonVsechnyDnyStejne.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ButtonVsechnyDnyStejne.Location = New System.Drawing.Point(81, 382)
        Me.ButtonVsechnyDnyStejne.Name = "ButtonVsechnyDnyStejne"
        Me.ButtonVsechnyDnyStejne.Size = New System.Drawing.Size(155, 43)
        Me.ButtonVsechnyDnyStejne.TabIndex = 29
        Me.ButtonVsechnyDnyStejne.Text = "Nastavit všem dnům stejný čas"
        Me.ButtonVsechnyDnyStejne.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label20.Location = New System.Drawing.Point(191, 338)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(16, 24)
        Me.Label20.TabIndex = 41
        Me.Label20.Text = ":"
        '
        'ComboBoxNeMin
        '
        Me.ComboBoxNeMin.AllowDrop = True
        Me.ComboBoxNeMin.FormattingEnabled = True
        Me.ComboBoxNeMin.Items.AddRange(New Object() {"00", "05", "10", "15", "20", "25", "30", "35", "40", "45", "50", "55"})
        Me.ComboBoxNeMin.Location = New System.Drawing.Point(209, 338)
        Me.ComboBoxNeMin.MaxLength = 2
        Me.ComboBoxNeMin.Name = "ComboBoxNeMin"
        Me.ComboBoxNeMin.Size = New System.Drawing.Size(43, 28)
        Me.ComboBoxNeMin.TabIndex = 28
        '
        'ComboBoxNeHod
        '
        Me.ComboBoxNeHod.FormattingEnabled = True
        Me.ComboBoxNeHod.Items.AddRange(New Object() {"01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23"})
        Me.ComboBoxNeHod.Location = New System.Drawing.Point(144, 338)
        Me.ComboBoxNeHod.MaxLength = 2
        Me.ComboBoxNeHod.Name = "ComboBoxNeHod"
        Me.ComboBoxNeHod.Size = New System.Drawing.Size(43, 28)
        Me.ComboBoxNeHod.TabIndex = 27
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label19.Location = New System.Drawing.Point(191, 304)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(16, 24)
        Me.Label19.TabIndex = 38
        Me.Label19.Text = ":"
        '
        'ComboBoxSoMin
        '
        Me.ComboBoxSoMin.AllowDrop = True
        Me.ComboBoxSoMin.FormattingEnabled = True
        Me.ComboBoxSoMin.Items.AddRange(New Object() {"00", "05", "10", "15", "20", "25", "30", "35", "40", "45", "50", "55"})
        Me.ComboBoxSoMin.Location = New System.Drawing.Point(209, 304)
        Me.ComboBoxSoMin.MaxLength = 2
        Me.ComboBoxSoMin.Name = "ComboBoxSoMin"
        Me.ComboBoxSoMin.Size = New System.Drawing.Size(43, 28)
        Me.ComboBoxSoMin.TabIndex = 25
        '
        'ComboBoxSoHod
        '
        Me.ComboBoxSoHod.FormattingEnabled = True
        Me.ComboBoxSoHod.Items.AddRange(New Object() {"01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23"})
        Me.ComboBoxSoHod.Location = New System.Drawing.Point(144, 304)
        Me.ComboBoxSoHod.MaxLength = 2
        Me.ComboBoxSoHod.Name = "ComboBoxSoHod"
        Me.ComboBoxSoHod.Size = New System.Drawing.Size(43, 28)
        Me.ComboBoxSoHod.TabIndex = 24
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label18.Location = New System.Drawing.Point(191, 270)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(16, 24)
        Me.Label18.TabIndex = 35
        Me.Label18.Text = ":"
        '
        'ComboBoxPaMin
        '
        Me.ComboBoxPaMin.AllowDrop = True
        Me.ComboBoxPaMin.FormattingEnabled = True
        Me.ComboBoxPaMin.Items.AddRange(New Object() {"00", "05", "10", "15", "20", "25", "30", "35", "40", "45", "50", "55"})
        Me.ComboBoxPaMin.Location = New System.Drawing.Point(209, 270)
        Me.ComboBoxPaMin.MaxLength = 2
        Me.ComboBoxPaMin.Name = "ComboBoxPaMin"
        Me.ComboBoxPaMin.Size = New System.Drawing.Size(43, 28)
        Me.ComboBoxPaMin.TabIndex = 22
        '
        'ComboBoxPaHod
        '
        Me.ComboBoxPaHod.FormattingEnabled = True
        Me.ComboBoxPaHod.Items.AddRange(New Object() {"01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23"})
        Me.ComboBoxPaHod.Location = New System.Drawing.Point(144, 270)
        Me.ComboBoxPaHod.MaxLength = 2
        Me.ComboBoxPaHod.Name = "ComboBoxPaHod"
        Me.ComboBoxPaHod.Size = New System.Drawing.Size(43, 28)
        Me.ComboBoxPaHod.TabIndex = 21
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label17.Location = New System.Drawing.Point(191, 236)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(16, 24)
        Me.Label17.TabIndex = 32
        Me.Label17.Text = ":"
        '
        'ComboBoxCtMin
        '
        Me.ComboBoxCtMin.AllowDrop = True
        Me.ComboBoxCtMin.FormattingEnabled = True
        Me.ComboBoxCtMin.Items.AddRange(New Object() {"00", "05", "10", "15", "20", "25", "30", "35", "40", "45", "50", "55"})
        Me.ComboBoxCtMin.Location = New System.Drawing.Point(209, 236)
        Me.ComboBoxCtMin.MaxLength = 2
        Me.ComboBoxCtMin.Name = "ComboBoxCtMin"
        Me.ComboBoxCtMin.Size = New System.Drawing.Size(43, 28)
        Me.ComboBoxCtMin.TabIndex = 19
        '
        'ComboBoxCtHod
        '
        Me.ComboBoxCtHod.FormattingEnabled = True
        Me.ComboBoxCtHod.Items.AddRange(New Object() {"01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23"})
        Me.ComboBoxCtHod.Location = New System.Drawing.Point(144, 236)
        Me.ComboBoxCtHod.MaxLength = 2
        Me.ComboBoxCtHod.Name = "ComboBoxCtHod"
        Me.ComboBoxCtHod.Size = New System.Drawing.Size(43, 28)
        Me.ComboBoxCtHod.TabIndex = 18
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label16.Location = New System.Drawing.Point(191, 202)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(16, 24)
        Me.Label16.TabIndex = 29
        Me.Label16.Text = ":"
        '
        'ComboBoxStMin
        '
        Me.ComboBoxStMin.AllowDrop = True
        Me.ComboBoxStMin.FormattingEnabled = True
        Me.ComboBoxStMin.Items.AddRange(New Object() {"00", "05", "10", "15", "20", "25", "30", "35", "40", "45", "50", "55"})
        Me.ComboBoxStMin.Location = New System.Drawing.Point(209, 202)
        Me.ComboBoxStMin.MaxLength = 2
        Me.ComboBoxStMin.Name = "ComboBoxStMin"
        Me.ComboBoxStMin.Size = New System.Drawing.Size(43, 28)
        Me.ComboBoxStMin.TabIndex = 16
        '
        'ComboBoxStHod
        '
        Me.ComboBoxStHod.FormattingEnabled = True
        Me.ComboBoxStHod.Items.AddRange(New Object() {"01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23"})
        Me.ComboBoxStHod.Location = New System.Drawing.Point(144, 202)
        Me.ComboBoxStHod.MaxLength = 2
        Me.ComboBoxStHod.Name = "ComboBoxStHod"
        Me.ComboBoxStHod.Size = New System.Drawing.Size(43, 28)
        Me.ComboBoxStHod.TabIndex = 15
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label15.Location = New System.Drawing.Point(191, 168)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(16, 24)
        Me.Label15.TabIndex = 26
        Me.Label15.Text = ":"
        '
        'ComboBoxUtMin
        '
        Me.ComboBoxUtMin.AllowDrop = True
        Me.ComboBoxUtMin.FormattingEnabled = True
        Me.ComboBoxUtMin.Items.AddRange(New Object() {"00", "05", "10", "15", "20", "25", "30", "35", "40", "45", "50", "55"})
        Me.ComboBoxUtMin.Location = New System.Drawing.Point(209, 168)
        Me.ComboBoxUtMin.MaxLength = 2
        Me.ComboBoxUtMin.Name = "ComboBoxUtMin"
        Me.ComboBoxUtMin.Size = New System.Drawing.Size(43, 28)
        Me.ComboBoxUtMin.TabIndex = 13
        '
        'ComboBoxUtHod
        '
        Me.ComboBoxUtHod.FormattingEnabled = True
        Me.ComboBoxUtHod.Items.AddRange(New Object() {"01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23"})
        Me.ComboBoxUtHod.Location = New System.Drawing.Point(144, 168)
        Me.ComboBoxUtHod.MaxLength = 2
        Me.ComboBoxUtHod.Name = "ComboBoxUtHod"
        Me.ComboBoxUtHod.Size = New System.Drawing.Size(43, 28)
        Me.ComboBoxUtHod.TabIndex = 12
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label14.Location = New System.Drawing.Point(191, 134)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(16, 24)
        Me.Label14.TabIndex = 23
        Me.Label14.Text = ":"
        '
        'ComboBoxPoMin
        '
        Me.ComboBoxPoMin.AllowDrop = True
        Me.ComboBoxPoMin.FormattingEnabled = True
        Me.ComboBoxPoMin.Items.AddRange(New Object() {"00", "05", "10", "15", "20", "25", "30", "35", "40", "45", "50", "55"})
        Me.ComboBoxPoMin.Location = New System.Drawing.Point(209, 134)
        Me.ComboBoxPoMin.MaxLength = 2
        Me.ComboBoxPoMin.Name = "ComboBoxPoMin"
        Me.ComboBoxPoMin.Size = New System.Drawing.Size(43, 28)
        Me.ComboBoxPoMin.TabIndex = 10
        '
        'ComboBoxPoHod
        '
        Me.ComboBoxPoHod.FormattingEnabled = True
        Me.ComboBoxPoHod.Items.AddRange(New Object() {"01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23"})
        Me.ComboBoxPoHod.Location = New System.Drawing.Point(144, 134)
        Me.ComboBoxPoHod.MaxLength = 2
        Me.ComboBoxPoHod.Name = "ComboBoxPoHod"
        Me.ComboBoxPoHod.Size = New System.Drawing.Size(43, 28)
        Me.ComboBoxPoHod.TabIndex = 9
        '
        'CheckBoxNe
        '
        Me.CheckBoxNe.AutoSize = True
        Me.CheckBoxNe.Checked = True
        Me.CheckBoxNe.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxNe.Location = New System.Drawing.Point(59, 340)
        Me.CheckBoxNe.Name = "CheckBoxNe"
        Me.CheckBoxNe.Size = New System.Drawing.Size(76, 24)
        Me.CheckBoxNe.TabIndex = 26
        Me.CheckBoxNe.Text = "neděle"
        Me.CheckBoxNe.UseVisualStyleBackColor = True
        '
        'CheckBoxSo
        '
        Me.CheckBoxSo.AutoSize = True
        Me.CheckBoxSo.Checked = True
        Me.CheckBoxSo.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxSo.Location = New System.Drawing.Point(59, 306)
        Me.CheckBoxSo.Name = "CheckBoxSo"
        Me.CheckBoxSo.Size = New System.Drawing.Size(77, 24)
        Me.CheckBoxSo.TabIndex = 23
        Me.CheckBoxSo.Text = "sobota"
        Me.CheckBoxSo.UseVisualStyleBackColor = True
        '
        'CheckBoxPa
        '
        Me.CheckBoxPa.AutoSize = True
        Me.CheckBoxPa.Checked = True
        Me.CheckBoxPa.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxPa.Location = New System.Drawing.Point(59, 272)
        Me.CheckBoxPa.Name = "CheckBoxPa"
        Me.CheckBoxPa.Size = New System.Drawing.Size(68, 24)
        Me.CheckBoxPa.TabIndex = 20
        Me.CheckBoxPa.Text = "pátek"
        Me.CheckBoxPa.UseVisualStyleBackColor = True
        '
        'CheckBoxCt
        '
        Me.CheckBoxCt.AutoSize = True
        Me.CheckBoxCt.Checked = True
        Me.CheckBoxCt.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxCt.Location = New System.Drawing.Point(59, 238)
        Me.CheckBoxCt.Name = "CheckBoxCt"
        Me.CheckBoxCt.Size = New System.Drawing.Size(75, 24)
        Me.CheckBoxCt.TabIndex = 17
        Me.CheckBoxCt.Text = "čtvrtek"
        Me.CheckBoxCt.UseVisualStyleBackColor = True
        '
        'CheckBoxSt
        '
        Me.CheckBoxSt.AutoSize = True
        Me.CheckBoxSt.Checked = True
        Me.CheckBoxSt.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxSt.Location = New System.Drawing.Point(59, 204)
        Me.CheckBoxSt.Name = "CheckBoxSt"
        Me.CheckBoxSt.Size = New System.Drawing.Size(73, 24)
        Me.CheckBoxSt.TabIndex = 14
        Me.CheckBoxSt.Text = "středa"
        Me.CheckBoxSt.UseVisualStyleBackColor = True
        '
        'CheckBoxUt
        '
        Me.CheckBoxUt.AutoSize = True
        Me.CheckBoxUt.Checked = True
        Me.CheckBoxUt.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxUt.Location = New System.Drawing.Point(59, 170)
        Me.CheckBoxUt.Name = "CheckBoxUt"
        Me.CheckBoxUt.Size = New System.Drawing.Size(63, 24)
        Me.CheckBoxUt.TabIndex = 11
        Me.CheckBoxUt.Text = "úterý"
        Me.CheckBoxUt.UseVisualStyleBackColor = True
        '
        'CheckBoxPo
        '
        Me.CheckBoxPo.AutoSize = True
        Me.CheckBoxPo.Checked = True
        Me.CheckBoxPo.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxPo.Location = New System.Drawing.Point(59, 136)
        Me.CheckBoxPo.Name = "CheckBoxPo"
        Me.CheckBoxPo.Size = New System.Drawing.Size(79, 24)
        Me.CheckBoxPo.TabIndex = 8
        Me.CheckBoxPo.Text = "pondělí"
        Me.CheckBoxPo.UseVisualStyleBackColor = True
        '
        'GroupBoxNastaveniDalsi
        '
        Me.GroupBoxNastaveniDalsi.Controls.Add(Me.ButtonZobrazVyuzitiCPU)
        Me.GroupBoxNastaveniDalsi.Controls.Add(Me.LabelSekundyPoPracDobe)
        Me.GroupBoxNastaveniDalsi.Controls.Add(Me.Label13)
        Me.GroupBoxNastaveniDalsi.Controls.Add(Me.ComboBoxVarovaniPredemMinuty)
        Me.GroupBoxNastaveniDalsi.Controls.Add(Me.Label12)
        Me.GroupBoxNastaveniDalsi.Controls.Add(Me.Label11)
        Me.GroupBoxNastaveniDalsi.Controls.Add(Me.ComboBoxVytizenostSekundy)
        Me.GroupBoxNastaveniDalsi.Controls.Add(Me.Label10)
        Me.GroupBoxNastaveniDalsi.Controls.Add(Me.Label9)
        Me.GroupBoxNastaveniDalsi.Controls.Add(Me.ComboBoxVytizenostProcenta)
        Me.GroupBoxNastaveniDalsi.Controls.Add(Me.Label3)
        Me.GroupBoxNastaveniDalsi.Controls.Add(Me.Label8)
        Me.GroupBoxNastaveniDalsi.Controls.Add(Me.CheckBoxVyuzitiCPU)
        Me.GroupBoxNastaveniDalsi.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBoxNastaveniDalsi.Location = New System.Drawing.Point(357, 121)
        Me.GroupBoxNastaveniDalsi.Name = "GroupBoxNastaveniDalsi"
        Me.GroupBoxNastaveniDalsi.Size = New System.Drawing.Size(325, 268)
        Me.GroupBoxNastaveniDalsi.TabIndex = 30
        Me.GroupBoxNastaveniDalsi.TabStop = False
        Me.GroupBoxNastaveniDalsi.Text = "Další možnosti nastavení"
        '
        'ButtonZobrazVyuzitiCPU
        '
        Me.ButtonZobrazVyuzitiCPU.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ButtonZobrazVyuzitiCPU.Location = New System.Drawing.Point(48, 172)
        Me.ButtonZobrazVyuzitiCPU.Name = "ButtonZobrazVyuzitiCPU"
        Me.ButtonZobrazVyuzitiCPU.Size = New System.Drawing.Size(235, 23)
        Me.ButtonZobrazVyuzitiCPU.TabIndex = 34
        Me.ButtonZobrazVyuzitiCPU.Text = "Z&obraz aktuální vytížení procesoru"
        Me.ButtonZobrazVyuzitiCPU.UseVisualStyleBackColor = True
        '
        'LabelSekundyPoPracDobe
        '
        Me.LabelSekundyPoPracDobe.AutoSize = True
        Me.LabelSekundyPoPracDobe.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelSekundyPoPracDobe.Location = New System.Drawing.Point(101, 71)
        Me.LabelSekundyPoPracDobe.Name = "LabelSekundyPoPracDobe"
        Me.LabelSekundyPoPracDobe.Size = New System.Drawing.Size(118, 13)
        Me.LabelSekundyPoPracDobe.TabIndex = 12
        Me.LabelSekundyPoPracDobe.Text = "(10s po pracovní době)"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(153, 238)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(96, 20)
        Me.Label13.TabIndex = 11
        Me.Label13.Text = "min. předem"
        '
        'ComboBoxVarovaniPredemMinuty
        '
        Me.ComboBoxVarovaniPredemMinuty.AllowDrop = True
        Me.ComboBoxVarovaniPredemMinuty.FormattingEnabled = True
        Me.ComboBoxVarovaniPredemMinuty.Items.AddRange(New Object() {"1", "5", "10", "15", "20", "25", "30", "45"})
        Me.ComboBoxVarovaniPredemMinuty.Location = New System.Drawing.Point(104, 235)
        Me.ComboBoxVarovaniPredemMinuty.MaxLength = 2
        Me.ComboBoxVarovaniPredemMinuty.Name = "ComboBoxVarovaniPredemMinuty"
        Me.ComboBoxVarovaniPredemMinuty.Size = New System.Drawing.Size(43, 28)
        Me.ComboBoxVarovaniPredemMinuty.TabIndex = 35
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(36, 212)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(254, 20)
        Me.Label12.TabIndex = 9
        Me.Label12.Text = "zobrazit varování před vypnutím PC"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(275, 142)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(17, 20)
        Me.Label11.TabIndex = 8
        Me.Label11.Text = "s"
        '
        'ComboBoxVytizenostSekundy
        '
        Me.ComboBoxVytizenostSekundy.AllowDrop = True
        Me.ComboBoxVytizenostSekundy.FormattingEnabled = True
        Me.ComboBoxVytizenostSekundy.Items.AddRange(New Object() {"10", "15", "20", "25", "30", "35", "40", "45", "50", "55", "60", "70", "80", "90"})
        Me.ComboBoxVytizenostSekundy.Location = New System.Drawing.Point(232, 138)
        Me.ComboBoxVytizenostSekundy.MaxLength = 2
        Me.ComboBoxVytizenostSekundy.Name = "ComboBoxVytizenostSekundy"
        Me.ComboBoxVytizenostSekundy.Size = New System.Drawing.Size(43, 28)
        Me.ComboBoxVytizenostSekundy.TabIndex = 33
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(36, 144)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(184, 20)
        Me.Label10.TabIndex = 6
        Me.Label10.Text = "doba měření využití CPU:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(274, 108)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(23, 20)
        Me.Label9.TabIndex = 5
        Me.Label9.Text = "%"
        '
        'ComboBoxVytizenostProcenta
        '
        Me.ComboBoxVytizenostProcenta.AllowDrop = True
        Me.ComboBoxVytizenostProcenta.FormattingEnabled = True
        Me.ComboBoxVytizenostProcenta.Items.AddRange(New Object() {"10", "15", "20", "25", "30", "35", "40", "45", "50", "55", "60", "65", "70", "75", "80", "85", "90", "95"})
        Me.ComboBoxVytizenostProcenta.Location = New System.Drawing.Point(232, 105)
        Me.ComboBoxVytizenostProcenta.MaxLength = 2
        Me.ComboBoxVytizenostProcenta.Name = "ComboBoxVytizenostProcenta"
        Me.ComboBoxVytizenostProcenta.Size = New System.Drawing.Size(43, 28)
        Me.ComboBoxVytizenostProcenta.TabIndex = 32
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(36, 108)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(190, 20)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "menší vytíženost CPU jak:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(56, 48)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(203, 20)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "menší vytíženosti procesoru"
        '
        'CheckBoxVyuzitiCPU
        '
        Me.CheckBoxVyuzitiCPU.AutoSize = True
        Me.CheckBoxVyuzitiCPU.Checked = True
        Me.CheckBoxVyuzitiCPU.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxVyuzitiCPU.Location = New System.Drawing.Point(40, 25)
        Me.CheckBoxVyuzitiCPU.Name = "CheckBoxVyuzitiCPU"
        Me.CheckBoxVyuzitiCPU.Size = New System.Drawing.Size(227, 24)
        Me.CheckBoxVyuzitiCPU.TabIndex = 31
        Me.CheckBoxVyuzitiCPU.Text = "vypnout &PC až po delší době"
        Me.CheckBoxVyuzitiCPU.UseVisualStyleBackColor = True
        '
        'ButtonNacistNastaveni
        '
        Me.ButtonNacistNastaveni.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ButtonNacistNastaveni.Location = New System.Drawing.Point(561, 68)
        Me.ButtonNacistNastaveni.Name = "ButtonNacistNastaveni"
        Me.ButtonNacistNastaveni.Size = New System.Drawing.Size(121, 23)
        Me.ButtonNacistNastaveni.TabIndex = 3
        Me.ButtonNacistNastaveni.Text = "obnov &nastavení"
        Me.ButtonNacistNastaveni.UseVisualStyleBackColor = True
        '
        'ButtonZkopirovatVzor
        '
        Me.ButtonZkopirovatVzor.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ButtonZkopirovatVzor.Location = New System.Drawing.Point(12, 68)
        Me.ButtonZkopirovatVzor.Name = "ButtonZkopirovatVzor"
        Me.ButtonZkopirovatVzor.Size = New System.Drawing.Size(187, 23)
        Me.ButtonZkopirovatVzor.TabIndex = 1
        Me.ButtonZkopirovatVzor.Text = "&vytvořit soubor nastavení"
        Me.ButtonZkopirovatVzor.UseVisualStyleBackColor = True
        '
        'Lnezaregistrovano
        '
        Me.Lnezaregistrovano.AutoSize = True
        Me.Lnezaregistrovano.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Lnezaregistrovano.ForeColor = System.Drawing.Color.Firebrick
        Me.Lnezaregistrovano.Location = New System.Drawing.Point(536, 24)
        Me.Lnezaregistrovano.Name = "Lnezaregistrovano"
        Me.Lnezaregistrovano.Size = New System.Drawing.Size(145, 13)
        Me.Lnezaregistrovano.TabIndex = 64
        Me.Lnezaregistrovano.Text = "NEZAREGISTROVANÁ VERZE"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TextBoxCestaKopie)
        Me.GroupBox1.Controls.Add(Me.ButtonSlozkaKopie)
        Me.GroupBox1.Controls.Add(Me.CheckBoxKopirovatDBanoNe)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(357, 412)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(324, 83)
        Me.GroupBox1.TabIndex = 40
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Visible = False
        '
        'TextBoxCestaKopie
        '
        Me.TextBoxCestaKopie.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBoxCestaKopie.Location = New System.Drawing.Point(11, 53)
        Me.TextBoxCestaKopie.Name = "TextBoxCestaKopie"
        Me.TextBoxCestaKopie.ReadOnly = True
        Me.TextBoxCestaKopie.Size = New System.Drawing.Size(302, 22)
        Me.TextBoxCestaKopie.TabIndex = 43
        Me.TextBoxCestaKopie.Text = "\\"
        '
        'ButtonSlozkaKopie
        '
        Me.ButtonSlozkaKopie.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ButtonSlozkaKopie.Location = New System.Drawing.Point(215, 26)
        Me.ButtonSlozkaKopie.Name = "ButtonSlozkaKopie"
        Me.ButtonSlozkaKopie.Size = New System.Drawing.Size(98, 23)
        Me.ButtonSlozkaKopie.TabIndex = 42
        Me.ButtonSlozkaKopie.Text = "vybrat složku"
        Me.ButtonSlozkaKopie.UseVisualStyleBackColor = True
        '
        'CheckBoxKopirovatDBanoNe
        '
        Me.CheckBoxKopirovatDBanoNe.AutoSize = True
        Me.CheckBoxKopirovatDBanoNe.Location = New System.Drawing.Point(11, 25)
        Me.CheckBoxKopirovatDBanoNe.Name = "CheckBoxKopirovatDBanoNe"
        Me.CheckBoxKopirovatDBanoNe.Size = New System.Drawing.Size(128, 24)
        Me.CheckBoxKopirovatDBanoNe.TabIndex = 41
        Me.CheckBoxKopirovatDBanoNe.Text = "kopírovat časy"
        Me.CheckBoxKopirovatDBanoNe.UseVisualStyleBackColor = True
        '
        'OpenFileDialog2
        '
        Me.OpenFileDialog2.CheckFileExists = False
        Me.OpenFileDialog2.CheckPathExists = False
        Me.OpenFileDialog2.FileName = "PC.mdb"
        Me.OpenFileDialog2.Filter = "Jen  MDB db|*.mdb"
        Me.OpenFileDialog2.Title = "Výběr adresáře pro kopii db"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(693, 571)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Lnezaregistrovano)
        Me.Controls.Add(Me.ButtonZkopirovatVzor)
        Me.Controls.Add(Me.ButtonNacistNastaveni)
        Me.Controls.Add(Me.GroupBoxNastaveniDalsi)
        Me.Controls.Add(Me.GroupBoxDnyVtydnu)
        Me.Controls.Add(Me.ButtonZavrit)
        Me.Controls.Add(Me.ButtonUlozit)
        Me.Controls.Add(Me.LabelUlozitOtaznik)
        Me.Controls.Add(Me.TextBoxSlozkaCesta)
        Me.Controls.Add(Me.ButtonSlozka)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(709, 609)
        Me.MinimumSize = New System.Drawing.Size(709, 609)
        Me.Name = "Form1"
        Me.Text = "Automatický vypínač počítačů - Admin"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBoxDnyVtydnu.ResumeLayout(False)
        Me.GroupBoxDnyVtydnu.PerformLayout()
        Me.GroupBoxNastaveniDalsi.ResumeLayout(False)
        Me.GroupBoxNastaveniDalsi.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents NabídkaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextBoxSlozkaCesta As System.Windows.Forms.TextBox
    Friend WithEvents ButtonSlozka As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ButtonZavrit As System.Windows.Forms.Button
    Friend WithEvents ButtonUlozit As System.Windows.Forms.Button
    Friend WithEvents LabelUlozitOtaznik As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBoxDnyVtydnu As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBoxNastaveniDalsi As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonZobrazVyuzitiCPU As System.Windows.Forms.Button
    Friend WithEvents LabelSekundyPoPracDobe As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxVarovaniPredemMinuty As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxVytizenostSekundy As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxVytizenostProcenta As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxVyuzitiCPU As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonNacistNastaveni As System.Windows.Forms.Button
    Friend WithEvents ButtonVsechnyDnyStejne As System.Windows.Forms.Button
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxNeMin As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxNeHod As System.Windows.Forms.ComboBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxSoMin As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSoHod As System.Windows.Forms.ComboBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxPaMin As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxPaHod As System.Windows.Forms.ComboBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxCtMin As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxCtHod As System.Windows.Forms.ComboBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxStMin As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxStHod As System.Windows.Forms.ComboBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxUtMin As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxUtHod As System.Windows.Forms.ComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxPoMin As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxPoHod As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBoxNe As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSo As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxPa As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxCt As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSt As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxUt As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxPo As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButtonRozlisovatJednDnyAnoNe As System.Windows.Forms.RadioButton
    Friend WithEvents ComboBoxMinuta As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxHodina As System.Windows.Forms.ComboBox
    Friend WithEvents RadioButtonCasPevny As System.Windows.Forms.RadioButton
    Friend WithEvents ButtonZkopirovatVzor As System.Windows.Forms.Button
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents OtevřítPřehledyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JinéToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RegistraceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StránkyProgramuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Lnezaregistrovano As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBoxCestaKopie As System.Windows.Forms.TextBox
    Friend WithEvents ButtonSlozkaKopie As System.Windows.Forms.Button
    Friend WithEvents CheckBoxKopirovatDBanoNe As System.Windows.Forms.CheckBox
    Friend WithEvents OpenFileDialog2 As System.Windows.Forms.OpenFileDialog

End Class
