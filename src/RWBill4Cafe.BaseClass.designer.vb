Partial Class RWBill4Cafe
    Inherits DevExpress.XtraReports.UI.XtraReport

End Class
