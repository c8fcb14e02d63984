Partial Class RISHeaderPrint4MirevioNew
    Inherits DevExpress.XtraReports.UI.XtraReport

    Private WithEvents XrLabel25 As DevExpress.XtraReports.UI.XRLabel
End Class
