<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class prehledy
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(prehledy))
        Me.DateTimeDatumZkalendare = New System.Windows.Forms.DateTimePicker()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Datum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.casStart = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.casStop = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.casRozdil = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tick = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.provozHod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uzivatel = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.spotreba = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.castka = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LabelCelkemZa = New System.Windows.Forms.Label()
        Me.LabelDobaProvozu = New System.Windows.Forms.Label()
        Me.ButtonZobrazData = New System.Windows.Forms.Button()
        Me.LabelObnoveniTabulky = New System.Windows.Forms.Label()
        Me.RadioButtonDny = New System.Windows.Forms.RadioButton()
        Me.RadioButtonMesice = New System.Windows.Forms.RadioButton()
        Me.TimerVelikostOkna = New System.Windows.Forms.Timer(Me.components)
        Me.RadioButtonRok = New System.Windows.Forms.RadioButton()
        Me.TimerNacteniTabulkyPoLoadu = New System.Windows.Forms.Timer(Me.components)
        Me.LabelOdPulnoci = New System.Windows.Forms.Label()
        Me.LabelProslaZkusebniLhuta = New System.Windows.Forms.Label()
        Me.TextBoxSlozkaCesta = New System.Windows.Forms.TextBox()
        Me.ButtonSlozka = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DateTimeDatumZkalendare
        '
        Me.DateTimeDatumZkalendare.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.DateTimeDatumZkalendare.Location = New System.Drawing.Point(62, 47)
        Me.DateTimeDatumZkalendare.Name = "DateTimeDatumZkalendare"
        Me.DateTimeDatumZkalendare.Size = New System.Drawing.Size(146, 20)
        Me.DateTimeDatumZkalendare.TabIndex = 0
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ID, Me.Datum, Me.casStart, Me.casStop, Me.casRozdil, Me.tick, Me.provozHod, Me.uzivatel, Me.spotreba, Me.castka})
        Me.DataGridView1.Location = New System.Drawing.Point(12, 86)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(903, 522)
        Me.DataGridView1.TabIndex = 3
        '
        'ID
        '
        Me.ID.DataPropertyName = "ID"
        Me.ID.HeaderText = "ID"
        Me.ID.Name = "ID"
        Me.ID.ReadOnly = True
        Me.ID.Visible = False
        '
        'Datum
        '
        Me.Datum.DataPropertyName = "Datum"
        Me.Datum.HeaderText = "Datum"
        Me.Datum.Name = "Datum"
        Me.Datum.ReadOnly = True
        Me.Datum.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Datum.Visible = False
        '
        'casStart
        '
        Me.casStart.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.casStart.DataPropertyName = "casStart"
        Me.casStart.HeaderText = "Start systému"
        Me.casStart.Name = "casStart"
        Me.casStart.ReadOnly = True
        Me.casStart.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'casStop
        '
        Me.casStop.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.casStop.DataPropertyName = "casStop"
        Me.casStop.HeaderText = "Konec systému"
        Me.casStop.Name = "casStop"
        Me.casStop.ReadOnly = True
        Me.casStop.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'casRozdil
        '
        Me.casRozdil.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.casRozdil.DataPropertyName = "casRozdil"
        Me.casRozdil.HeaderText = "Časový rozdíl (hod.)"
        Me.casRozdil.Name = "casRozdil"
        Me.casRozdil.ReadOnly = True
        Me.casRozdil.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'tick
        '
        Me.tick.DataPropertyName = "tick"
        Me.tick.HeaderText = "tick"
        Me.tick.Name = "tick"
        Me.tick.ReadOnly = True
        Me.tick.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tick.Visible = False
        '
        'provozHod
        '
        Me.provozHod.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.provozHod.DataPropertyName = "provozHod"
        Me.provozHod.HeaderText = "Skutečná provozní doba (hod.)"
        Me.provozHod.Name = "provozHod"
        Me.provozHod.ReadOnly = True
        Me.provozHod.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'uzivatel
        '
        Me.uzivatel.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.uzivatel.DataPropertyName = "uzivatel"
        Me.uzivatel.HeaderText = "Uživatel"
        Me.uzivatel.Name = "uzivatel"
        Me.uzivatel.ReadOnly = True
        '
        'spotreba
        '
        Me.spotreba.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.spotreba.DataPropertyName = "spotreba"
        Me.spotreba.HeaderText = "Spotřeba (kW)"
        Me.spotreba.Name = "spotreba"
        Me.spotreba.ReadOnly = True
        Me.spotreba.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'castka
        '
        Me.castka.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.castka.DataPropertyName = "castka"
        Me.castka.HeaderText = "Částka"
        Me.castka.Name = "castka"
        Me.castka.ReadOnly = True
        Me.castka.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'LabelCelkemZa
        '
        Me.LabelCelkemZa.AutoSize = True
        Me.LabelCelkemZa.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelCelkemZa.Location = New System.Drawing.Point(2, 611)
        Me.LabelCelkemZa.Name = "LabelCelkemZa"
        Me.LabelCelkemZa.Size = New System.Drawing.Size(208, 16)
        Me.LabelCelkemZa.TabIndex = 4
        Me.LabelCelkemZa.Text = "celkem za 0 dní:  xx kW     Kč "
        '
        'LabelDobaProvozu
        '
        Me.LabelDobaProvozu.AutoSize = True
        Me.LabelDobaProvozu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelDobaProvozu.Location = New System.Drawing.Point(2, 637)
        Me.LabelDobaProvozu.Name = "LabelDobaProvozu"
        Me.LabelDobaProvozu.Size = New System.Drawing.Size(275, 16)
        Me.LabelDobaProvozu.TabIndex = 5
        Me.LabelDobaProvozu.Text = "Doba provozu: 0hod. Nevytížený: 0min."
        '
        'ButtonZobrazData
        '
        Me.ButtonZobrazData.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ButtonZobrazData.Location = New System.Drawing.Point(214, 39)
        Me.ButtonZobrazData.Name = "ButtonZobrazData"
        Me.ButtonZobrazData.Size = New System.Drawing.Size(91, 38)
        Me.ButtonZobrazData.TabIndex = 1
        Me.ButtonZobrazData.Text = "&Zobraz data"
        Me.ButtonZobrazData.UseVisualStyleBackColor = True
        '
        'LabelObnoveniTabulky
        '
        Me.LabelObnoveniTabulky.AutoSize = True
        Me.LabelObnoveniTabulky.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelObnoveniTabulky.ForeColor = System.Drawing.Color.Green
        Me.LabelObnoveniTabulky.Location = New System.Drawing.Point(448, 60)
        Me.LabelObnoveniTabulky.Name = "LabelObnoveniTabulky"
        Me.LabelObnoveniTabulky.Size = New System.Drawing.Size(363, 16)
        Me.LabelObnoveniTabulky.TabIndex = 8
        Me.LabelObnoveniTabulky.Text = "Pro obnovení tabulky stiskněte znovu ""Zobraz data"""
        Me.LabelObnoveniTabulky.Visible = False
        '
        'RadioButtonDny
        '
        Me.RadioButtonDny.AutoSize = True
        Me.RadioButtonDny.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RadioButtonDny.Location = New System.Drawing.Point(311, 39)
        Me.RadioButtonDny.Name = "RadioButtonDny"
        Me.RadioButtonDny.Size = New System.Drawing.Size(93, 19)
        Me.RadioButtonDny.TabIndex = 2
        Me.RadioButtonDny.TabStop = True
        Me.RadioButtonDny.Text = "Zobrazit &den"
        Me.RadioButtonDny.UseVisualStyleBackColor = True
        '
        'RadioButtonMesice
        '
        Me.RadioButtonMesice.AutoSize = True
        Me.RadioButtonMesice.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RadioButtonMesice.Location = New System.Drawing.Point(311, 57)
        Me.RadioButtonMesice.Name = "RadioButtonMesice"
        Me.RadioButtonMesice.Size = New System.Drawing.Size(105, 19)
        Me.RadioButtonMesice.TabIndex = 3
        Me.RadioButtonMesice.TabStop = True
        Me.RadioButtonMesice.Text = "Zobrazit &měsíc"
        Me.RadioButtonMesice.UseVisualStyleBackColor = True
        '
        'TimerVelikostOkna
        '
        Me.TimerVelikostOkna.Interval = 300
        '
        'RadioButtonRok
        '
        Me.RadioButtonRok.AutoSize = True
        Me.RadioButtonRok.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RadioButtonRok.Location = New System.Drawing.Point(422, 39)
        Me.RadioButtonRok.Name = "RadioButtonRok"
        Me.RadioButtonRok.Size = New System.Drawing.Size(89, 19)
        Me.RadioButtonRok.TabIndex = 4
        Me.RadioButtonRok.TabStop = True
        Me.RadioButtonRok.Text = "Zobrazit &rok"
        Me.RadioButtonRok.UseVisualStyleBackColor = True
        '
        'TimerNacteniTabulkyPoLoadu
        '
        Me.TimerNacteniTabulkyPoLoadu.Interval = 300
        '
        'LabelOdPulnoci
        '
        Me.LabelOdPulnoci.AutoSize = True
        Me.LabelOdPulnoci.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelOdPulnoci.Location = New System.Drawing.Point(528, 637)
        Me.LabelOdPulnoci.Name = "LabelOdPulnoci"
        Me.LabelOdPulnoci.Size = New System.Drawing.Size(248, 16)
        Me.LabelOdPulnoci.TabIndex = 9
        Me.LabelOdPulnoci.Text = "+ Od půlnoci z tohoto dne:  0:00hod"
        Me.LabelOdPulnoci.Visible = False
        '
        'LabelProslaZkusebniLhuta
        '
        Me.LabelProslaZkusebniLhuta.AutoSize = True
        Me.LabelProslaZkusebniLhuta.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelProslaZkusebniLhuta.ForeColor = System.Drawing.Color.Firebrick
        Me.LabelProslaZkusebniLhuta.Location = New System.Drawing.Point(517, 36)
        Me.LabelProslaZkusebniLhuta.Name = "LabelProslaZkusebniLhuta"
        Me.LabelProslaZkusebniLhuta.Size = New System.Drawing.Size(413, 13)
        Me.LabelProslaZkusebniLhuta.TabIndex = 64
        Me.LabelProslaZkusebniLhuta.Text = "Vypršela vaše zkušební doba. Měsíční a Roční přehled uvidíte po registraci progra" & _
            "mu."
        Me.LabelProslaZkusebniLhuta.Visible = False
        '
        'TextBoxSlozkaCesta
        '
        Me.TextBoxSlozkaCesta.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBoxSlozkaCesta.Location = New System.Drawing.Point(12, 11)
        Me.TextBoxSlozkaCesta.Name = "TextBoxSlozkaCesta"
        Me.TextBoxSlozkaCesta.ReadOnly = True
        Me.TextBoxSlozkaCesta.Size = New System.Drawing.Size(670, 22)
        Me.TextBoxSlozkaCesta.TabIndex = 65
        Me.TextBoxSlozkaCesta.Text = "cesta souboru"
        '
        'ButtonSlozka
        '
        Me.ButtonSlozka.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ButtonSlozka.Location = New System.Drawing.Point(688, 10)
        Me.ButtonSlozka.Name = "ButtonSlozka"
        Me.ButtonSlozka.Size = New System.Drawing.Size(101, 23)
        Me.ButtonSlozka.TabIndex = 66
        Me.ButtonSlozka.Text = "vybrat &soubor"
        Me.ButtonSlozka.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "*.mdb"
        Me.OpenFileDialog1.Filter = "Jen MDB databáze|*.mdb"
        Me.OpenFileDialog1.Title = "Výběr datábaze"
        '
        'prehledy
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(927, 662)
        Me.Controls.Add(Me.TextBoxSlozkaCesta)
        Me.Controls.Add(Me.ButtonSlozka)
        Me.Controls.Add(Me.LabelProslaZkusebniLhuta)
        Me.Controls.Add(Me.LabelOdPulnoci)
        Me.Controls.Add(Me.RadioButtonRok)
        Me.Controls.Add(Me.RadioButtonMesice)
        Me.Controls.Add(Me.RadioButtonDny)
        Me.Controls.Add(Me.LabelObnoveniTabulky)
        Me.Controls.Add(Me.ButtonZobrazData)
        Me.Controls.Add(Me.LabelDobaProvozu)
        Me.Controls.Add(Me.LabelCelkemZa)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.DateTimeDatumZkalendare)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MinimumSize = New System.Drawing.Size(943, 700)
        Me.Name = "prehledy"
        Me.Text = "Přehled provozu"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DateTimeDatumZkalendare As System.Windows.Forms.DateTimePicker
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents LabelCelkemZa As System.Windows.Forms.Label
    Friend WithEvents LabelDobaProvozu As System.Windows.Forms.Label
    Friend WithEvents ButtonZobrazData As System.Windows.Forms.Button
    Friend WithEvents LabelObnoveniTabulky As System.Windows.Forms.Label
    Friend WithEvents RadioButtonDny As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonMesice As System.Windows.Forms.RadioButton
    Friend WithEvents TimerVelikostOkna As System.Windows.Forms.Timer
    Friend WithEvents ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Datum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents casStart As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents casStop As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents casRozdil As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tick As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents provozHod As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uzivatel As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents spotreba As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents castka As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RadioButtonRok As System.Windows.Forms.RadioButton
    Friend WithEvents TimerNacteniTabulkyPoLoadu As System.Windows.Forms.Timer
    Friend WithEvents LabelOdPulnoci As System.Windows.Forms.Label
    Friend WithEvents LabelProslaZkusebniLhuta As System.Windows.Forms.Label
    Friend WithEvents TextBoxSlozkaCesta As System.Windows.Forms.TextBox
    Friend WithEvents ButtonSlozka As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
End Class
