Public Class Quote_Progress_Bar

    ''' <summary>
    ''' Fills the title, which the designer leaves empty, with product name, application version and
    ''' current stage.
    ''' </summary>
    Private Sub Quote_Progress_Bar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Text = String.Format("{0} - v{1} - {2}", _
            "ElbeVia® Solutions", Application.ProductVersion, "Building Report...")
    End Sub
End Class
