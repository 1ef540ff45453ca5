<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VyuzitiCPU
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(VyuzitiCPU))
        Me.TimerCPUT = New System.Windows.Forms.Timer(Me.components)
        Me.PerformanceCounterCPUT = New System.Diagnostics.PerformanceCounter()
        Me.LabelCPUT = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.ProgressBarCPUT = New System.Windows.Forms.ProgressBar()
        CType(Me.PerformanceCounterCPUT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TimerCPUT
        '
        Me.TimerCPUT.Interval = 10
        '
        'PerformanceCounterCPUT
        '
        Me.PerformanceCounterCPUT.CategoryName = "Processor"
        Me.PerformanceCounterCPUT.CounterName = "% Processor Time"
        Me.PerformanceCounterCPUT.InstanceName = "_Total"
        '
        'LabelCPUT
        '
        Me.LabelCPUT.AutoSize = True
        Me.LabelCPUT.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelCPUT.Location = New System.Drawing.Point(279, 33)
        Me.LabelCPUT.Name = "LabelCPUT"
        Me.LabelCPUT.Size = New System.Drawing.Size(29, 18)
        Me.LabelCPUT.TabIndex = 57
        Me.LabelCPUT.Text = "0%"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label21.Location = New System.Drawing.Point(5, 31)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(117, 18)
        Me.Label21.TabIndex = 56
        Me.Label21.Text = "současné využití"
        '
        'ProgressBarCPUT
        '
        Me.ProgressBarCPUT.Location = New System.Drawing.Point(128, 33)
        Me.ProgressBarCPUT.Name = "ProgressBarCPUT"
        Me.ProgressBarCPUT.Size = New System.Drawing.Size(145, 16)
        Me.ProgressBarCPUT.TabIndex = 55
        '
        'VyuzitiCPU
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(327, 86)
        Me.Controls.Add(Me.LabelCPUT)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.ProgressBarCPUT)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(333, 114)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(333, 114)
        Me.Name = "VyuzitiCPU"
        Me.Text = "Využití procesoru"
        CType(Me.PerformanceCounterCPUT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TimerCPUT As System.Windows.Forms.Timer
    Friend WithEvents PerformanceCounterCPUT As System.Diagnostics.PerformanceCounter
    Friend WithEvents LabelCPUT As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents ProgressBarCPUT As System.Windows.Forms.ProgressBar
End Class
