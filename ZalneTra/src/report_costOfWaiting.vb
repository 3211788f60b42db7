Public Class report_costOfWaiting

    ''' <summary>
    ''' Before each detail row prints, this outlines the rate-class-A annual premium cell when the
    ''' row's same_as_quote column is 1.
    ''' </summary>
    Private Sub Detail_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Detail.BeforePrint
        Select Case CInt(Me.GetCurrentColumnValue("same_as_quote"))

            Case 1
                Me.rca_annualized.Borders = DevExpress.XtraPrinting.BorderSide.All

            ' The border is cleared for every other row because one label prints all rows, so a
            ' border set earlier would otherwise stay on.
            Case Else
                Me.rca_annualized.Borders = DevExpress.XtraPrinting.BorderSide.None

        End Select
    End Sub


End Class
