''' <summary>
''' The break even page: for each year offset, the premium paid so far, the inflated monthly benefit
''' and the days on claim that recover the premium, from the breakEven rows in year order.
''' </summary>
Public Class report_break_even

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

End Class
