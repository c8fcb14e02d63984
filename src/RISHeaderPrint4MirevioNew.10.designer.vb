Partial Class RISHeaderPrint4MirevioNew
    Inherits DevExpress.XtraReports.UI.XtraReport

End Class
