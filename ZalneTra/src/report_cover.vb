''' <summary>
''' The optional cover page: who the illustration is designed for, the quote's name, the agent and
''' the date, read from the single coverPage row. generateIllustrations hides fdicdisclosure when
''' the print dialog leaves the FDIC disclosure off.
''' </summary>
Public Class report_cover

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
