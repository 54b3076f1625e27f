Partial Class RPrint4NorvaTra
    Inherits DevExpress.XtraReports.UI.XtraReport

End Class
