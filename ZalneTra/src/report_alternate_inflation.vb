''' <summary>
''' Outlines the premium cell that matches the quoted option in each detail row, picked by the row's
''' same_as_quote value from 1 to 6. Both constructors build the designer layout, and the container
''' overload also hands the report to that container.
''' </summary>
Public Class report_alternate_inflation

    Public Sub New(ByVal Container As System.ComponentModel.IContainer)
        ' Chaining to the parameterless constructor builds every band and label before the report
        ' joins the container.
        Me.New()
        Container.Add(Me)
    End Sub

    Public Sub New()
        InitializeComponent()
    End Sub

    ' Sub to format ltc benefits
    ' Outline the appropriate value based on "same_as_quote field"
    Private Sub Detail_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Detail.BeforePrint


        Me.premium1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.premium2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.premium3.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.premium4.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.premium5.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.premium6.Borders = DevExpress.XtraPrinting.BorderSide.None

        ' CInt throws on DBNull or non-numeric text. For example, a value of 3 outlines premium3,
        ' the column at x=436 under headerElim3.
        Select Case CInt(GetCurrentColumnValue("same_as_quote"))
            Case 1
                Me.premium1.Borders = DevExpress.XtraPrinting.BorderSide.All
            Case 2
                Me.premium2.Borders = DevExpress.XtraPrinting.BorderSide.All
            Case 3
                Me.premium3.Borders = DevExpress.XtraPrinting.BorderSide.All
            Case 4
                Me.premium4.Borders = DevExpress.XtraPrinting.BorderSide.All
            Case 5
                Me.premium5.Borders = DevExpress.XtraPrinting.BorderSide.All
            Case 6
                Me.premium6.Borders = DevExpress.XtraPrinting.BorderSide.All
            ' Any value outside 1 to 6, such as 0, clears all six borders.
            Case Else
                Me.premium1.Borders = DevExpress.XtraPrinting.BorderSide.None
                Me.premium2.Borders = DevExpress.XtraPrinting.BorderSide.None
                Me.premium3.Borders = DevExpress.XtraPrinting.BorderSide.None
                Me.premium4.Borders = DevExpress.XtraPrinting.BorderSide.None
                Me.premium5.Borders = DevExpress.XtraPrinting.BorderSide.None
                Me.premium6.Borders = DevExpress.XtraPrinting.BorderSide.None
        End Select
    End Sub

End Class
