Imports System.Drawing.Printing

''' <summary>
''' Shares the class with the designer code, which builds the bands, bindings and watermark.
''' </summary>
Public Class report_main
    Dim lastid As String = ""
    Dim pageNumber As Integer

    ''' <summary>
    ''' Runs before the document is built, and is empty, so output follows the designer settings.
    ''' </summary>
    Private Sub report_main_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles MyBase.BeforePrint

    End Sub

End Class
