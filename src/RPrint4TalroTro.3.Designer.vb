Partial Class RPrint4TalroTro
    Inherits DevExpress.XtraReports.UI.XtraReport

End Class
