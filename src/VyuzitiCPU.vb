''' <summary>
''' Shows processor load as a progress bar and percentage label, refreshed by a timer that runs from
''' form load until closing.
''' </summary>
Public Class VyuzitiCPU

    Private Sub TimerCPUT_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerCPUT.Tick
        Try
            Me.TimerCPUT.Interval = 1000
            ' CInt rounds the reading, so 37.6 shows as 38; a value outside the bar's range throws
            ' into the handler below.
            Me.ProgressBarCPUT.Value = CInt(Me.PerformanceCounterCPUT.NextValue)
            ' The label reads the bar's value so both show the same rounded number.
            Me.LabelCPUT.Text = Me.ProgressBarCPUT.Value.ToString & "%"
        Catch ex As Exception
            ' A counter that can't be read stops the refresh and says why, rather than showing 0%.
            Me.TimerCPUT.Enabled = False
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub VyuzitiCPU_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.TimerCPUT.Enabled = False
    End Sub

    Private Sub VyuzitiCPU_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TimerCPUT.Enabled = True
    End Sub
End Class
