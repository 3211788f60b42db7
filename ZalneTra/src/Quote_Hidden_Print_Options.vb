''' <summary>
''' The print options that the print dialog keeps out of sight; it opens on a double-click of the
''' dialog's icons, and OK or Cancel close it with that result.
''' </summary>
Public Class Quote_Hidden_Print_Options

    Private Sub Quote_Hidden_Print_Options_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = String.Format("{0} - v{1} - {2}", "ElbeVia® Solutions", Application.ProductVersion, "Print Options")
    End Sub
End Class
