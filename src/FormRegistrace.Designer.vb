<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormRegistrace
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormRegistrace))
        Me.TSNprogramu = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Tklic = New System.Windows.Forms.TextBox
        Me.BtnVlozitKlic = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.Lzaregistrovano = New System.Windows.Forms.Label
        Me.Lenter = New System.Windows.Forms.Label
        Me.BtnZavrit = New System.Windows.Forms.Button
        Me.Lesc = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'TSNprogramu
        '
        Me.TSNprogramu.Location = New System.Drawing.Point(28, 38)
        Me.TSNprogramu.Multiline = True
        Me.TSNprogramu.Name = "TSNprogramu"
        Me.TSNprogramu.ReadOnly = True
        Me.TSNprogramu.Size = New System.Drawing.Size(342, 98)
        Me.TSNprogramu.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(31, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(119, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Sériové číslo programu:"
        '
        'Tklic
        '
        Me.Tklic.Location = New System.Drawing.Point(28, 170)
        Me.Tklic.Multiline = True
        Me.Tklic.Name = "Tklic"
        Me.Tklic.Size = New System.Drawing.Size(342, 98)
        Me.Tklic.TabIndex = 2
        '
        'BtnVlozitKlic
        '
        Me.BtnVlozitKlic.Location = New System.Drawing.Point(226, 287)
        Me.BtnVlozitKlic.Name = "BtnVlozitKlic"
        Me.BtnVlozitKlic.Size = New System.Drawing.Size(69, 26)
        Me.BtnVlozitKlic.TabIndex = 3
        Me.BtnVlozitKlic.Text = "&Vložit klíč"
        Me.BtnVlozitKlic.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(31, 155)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(86, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Registrační klíč:"
        '
        'Lzaregistrovano
        '
        Me.Lzaregistrovano.AutoSize = True
        Me.Lzaregistrovano.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Lzaregistrovano.ForeColor = System.Drawing.Color.ForestGreen
        Me.Lzaregistrovano.Location = New System.Drawing.Point(113, 316)
        Me.Lzaregistrovano.Name = "Lzaregistrovano"
        Me.Lzaregistrovano.Size = New System.Drawing.Size(165, 13)
        Me.Lzaregistrovano.TabIndex = 5
        Me.Lzaregistrovano.Text = "ZAREGISTROVANÁ VERZE"
        '
        'Lenter
        '
        Me.Lenter.AutoSize = True
        Me.Lenter.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Lenter.Location = New System.Drawing.Point(230, 277)
        Me.Lenter.Name = "Lenter"
        Me.Lenter.Size = New System.Drawing.Size(36, 11)
        Me.Lenter.TabIndex = 38
        Me.Lenter.Text = "ENTER"
        Me.Lenter.Visible = False
        '
        'BtnZavrit
        '
        Me.BtnZavrit.Location = New System.Drawing.Point(301, 287)
        Me.BtnZavrit.Name = "BtnZavrit"
        Me.BtnZavrit.Size = New System.Drawing.Size(69, 26)
        Me.BtnZavrit.TabIndex = 4
        Me.BtnZavrit.Text = "Zavřít"
        Me.BtnZavrit.UseVisualStyleBackColor = True
        '
        'Lesc
        '
        Me.Lesc.AutoSize = True
        Me.Lesc.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lesc.Location = New System.Drawing.Point(305, 277)
        Me.Lesc.Name = "Lesc"
        Me.Lesc.Size = New System.Drawing.Size(24, 11)
        Me.Lesc.TabIndex = 40
        Me.Lesc.Text = "ESC"
        '
        'FormRegistrace
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(399, 333)
        Me.Controls.Add(Me.Lesc)
        Me.Controls.Add(Me.BtnZavrit)
        Me.Controls.Add(Me.Lenter)
        Me.Controls.Add(Me.Lzaregistrovano)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.BtnVlozitKlic)
        Me.Controls.Add(Me.Tklic)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TSNprogramu)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(405, 357)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(405, 357)
        Me.Name = "FormRegistrace"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Registrace"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TSNprogramu As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Tklic As System.Windows.Forms.TextBox
    Friend WithEvents BtnVlozitKlic As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Lzaregistrovano As System.Windows.Forms.Label
    Friend WithEvents Lenter As System.Windows.Forms.Label
    Friend WithEvents BtnZavrit As System.Windows.Forms.Button
    Friend WithEvents Lesc As System.Windows.Forms.Label
End Class
