Partial Public Class RIPO4Norneno
    Inherits DevExpress.XtraReports.UI.XtraReport

End Class
