Partial Class report_quote
    Inherits DevExpress.XtraReports.UI.XtraReport

End Class
