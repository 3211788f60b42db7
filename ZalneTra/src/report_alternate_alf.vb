''' <summary>
''' The alternate home health care and assisted living page for products priced by benefit duration:
''' one row per home care and assisted living option, one premium column per benefit duration,
''' grouped by home care option. The premium matching the quote is boxed.
''' </summary>
Public Class report_alternate_alf

    Public Sub New(ByVal Container As System.ComponentModel.IContainer)
        MyClass.New()

        'Required for Windows.Forms Class Composition Designer support
        Container.Add(Me)

    End Sub

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Runs before each detail row prints. same_as_quote names the duration column (1 to 7) that
    ''' matches the quote; the labels are shared by every row, so all borders are cleared first.
    ''' </summary>
    Private Sub Detail_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) _
        Handles Detail.BeforePrint

        Dim premiums() As DevExpress.XtraReports.UI.XRLabel = {Me.premium1, Me.premium2, Me.premium3, Me.premium4, Me.premium5, Me.premium6, Me.premium7}
        Dim v_value As Integer = CInt(GetCurrentColumnValue("same_as_quote"))

        For i As Integer = 0 To premiums.Length - 1
            If i + 1 = v_value Then
                premiums(i).Borders = DevExpress.XtraPrinting.BorderSide.All
            Else
                premiums(i).Borders = DevExpress.XtraPrinting.BorderSide.None
            End If
        Next
    End Sub

End Class
