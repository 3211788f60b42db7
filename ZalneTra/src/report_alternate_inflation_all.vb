Public Class report_alternate_inflation_all

    ''' <summary>
    ''' Lets a designer container own the report; construction runs through the parameterless
    ''' constructor first, then Container.Add registers it.
    ''' </summary>
    Public Sub New(ByVal Container As System.ComponentModel.IContainer)
        MyClass.New()

        'Required for Windows.Forms Class Composition Designer support
        Container.Add(Me)

    End Sub

    Public Sub New()
        MyBase.New()

        'This call is required by the Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Runs before each detail row prints. Borders are reset first because the same four labels are
    ''' reused for every row, so one row's border would otherwise carry over to the next.
    ''' </summary>
    Private Sub Detail_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Detail.BeforePrint
        premium_term1.Borders = DevExpress.XtraPrinting.BorderSide.None
        premium_term2.Borders = DevExpress.XtraPrinting.BorderSide.None
        premium_term3.Borders = DevExpress.XtraPrinting.BorderSide.None
        premium_term4.Borders = DevExpress.XtraPrinting.BorderSide.None
        ' same_as_quote picks the column matching the quote, e.g. 3 outlines premium_term3; any
        ' other value leaves all four unbordered.
        Select Case CInt(GetCurrentColumnValue("same_as_quote"))
            Case 1
                premium_term1.Borders = DevExpress.XtraPrinting.BorderSide.All
            Case 2
                premium_term2.Borders = DevExpress.XtraPrinting.BorderSide.All
            Case 3
                premium_term3.Borders = DevExpress.XtraPrinting.BorderSide.All
            Case 4
                premium_term4.Borders = DevExpress.XtraPrinting.BorderSide.All
        End Select

    End Sub

End Class
