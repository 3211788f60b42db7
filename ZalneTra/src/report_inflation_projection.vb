''' <summary>
''' Runs before each detail row prints: clears the borders of all eight premium labels, then
''' outlines the one whose number equals the row's same_as_quote value, boxing the current quote's
''' column on that row.
''' </summary>
Public Class report_inflation_projection

    ''' <summary>
    ''' The same label controls render every row, so a border set for one row would carry into later
    ''' rows unless all eight are reset first.
    ''' </summary>
    Private Sub Detail_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Detail.BeforePrint

        ' highlight the box associated with the first column where the quote matches

        premium1.Borders = DevExpress.XtraPrinting.BorderSide.None
        premium2.Borders = DevExpress.XtraPrinting.BorderSide.None
        premium3.Borders = DevExpress.XtraPrinting.BorderSide.None
        premium4.Borders = DevExpress.XtraPrinting.BorderSide.None
        premium5.Borders = DevExpress.XtraPrinting.BorderSide.None
        premium6.Borders = DevExpress.XtraPrinting.BorderSide.None
        premium7.Borders = DevExpress.XtraPrinting.BorderSide.None
        premium8.Borders = DevExpress.XtraPrinting.BorderSide.None

        ' Only values 1 through 8 outline a label, so 3 boxes premium3, and any other number, such
        ' as 0, leaves the row unboxed.
        Select Case CInt(GetCurrentColumnValue("same_as_quote"))
            Case 1
                premium1.Borders = DevExpress.XtraPrinting.BorderSide.All

            Case 2
                premium2.Borders = DevExpress.XtraPrinting.BorderSide.All

            Case 3
                premium3.Borders = DevExpress.XtraPrinting.BorderSide.All

            Case 4
                premium4.Borders = DevExpress.XtraPrinting.BorderSide.All

            Case 5
                premium5.Borders = DevExpress.XtraPrinting.BorderSide.All

            Case 6
                premium6.Borders = DevExpress.XtraPrinting.BorderSide.All

            Case 7
                premium7.Borders = DevExpress.XtraPrinting.BorderSide.All

            Case 8
                premium8.Borders = DevExpress.XtraPrinting.BorderSide.All

        End Select

    End Sub

End Class
