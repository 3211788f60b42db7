Imports System.Timers

Public Class Quote_Progress_Bar_Save

    ''' <summary>
    ''' Runs on the UI thread because the designer sets this timer's SynchronizingObject to the
    ''' form, so the controls can be touched here.
    ''' </summary>
    Private Sub Timer1_Elapsed(ByVal sender As Object, ByVal e As ElapsedEventArgs) Handles Timer1.Elapsed
        SaveProgressBar.PerformStep()
        ' Repaints the bar at once rather than waiting for the next paint message.
        SaveProgressBar.Update()
        ' Check to see if the bar is full. 
        If SaveProgressBar.Position >= SaveProgressBar.Properties.Maximum Then
            ' Disable the Timer.
            Timer1.Enabled = False
            ' Tells a ShowDialog caller the save finished; the Cancel button starts disabled, so
            ' this is normally the only result.
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Sub Quote_Progress_Bar_Save_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Text = String.Format("{0} - v{1} - {2}", _
            "ElbeVia® Solutions", Application.ProductVersion, "Saving...")
    End Sub
End Class
