Public Class report_alternate_alf_cf
    ''' <summary>
    ''' Chains to the parameterless constructor so the layout is built, then adds the report to the
    ''' container, which disposes it along with its other components.
    ''' </summary>
    Public Sub New(ByVal Container As System.ComponentModel.IContainer)
        MyClass.New()

        'Required for Windows.Forms Class Composition Designer support
        Container.Add(Me)

    End Sub
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Runs before each detail row prints. The six premium labels are shared by every row, so all
    ''' borders are cleared first; otherwise a box drawn for an earlier row would carry over to this
    ''' one.
    ''' </summary>
    Private Sub Detail_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) _
        Handles Detail.BeforePrint

        Dim v_value As Integer

        ' same_as_quote picks which premium column matches the quote: for example, 3 boxes
        ' premium3, the column at x=420 under the cf_mmb_theader_3 heading. Any value outside 1 to
        ' 6 leaves every column unboxed.
        v_value = CInt(GetCurrentColumnValue("same_as_quote"))

        Me.premium1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.premium2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.premium3.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.premium4.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.premium5.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.premium6.Borders = DevExpress.XtraPrinting.BorderSide.None

        Select Case v_value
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
