''' <summary>
''' The combined illustration that Mainform prints, previews, saves as PDF or mails. It has no bands
''' of its own: assembleALLReports creates its empty document and appends the pages of every
''' quote's report_main to it, in the order of the quotes.
''' </summary>
Public Class report_all_quotes
    Inherits DevExpress.XtraReports.UI.XtraReport

End Class
