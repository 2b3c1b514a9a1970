Partial Public Class RIPO4BRINELOR
    Inherits DevExpress.XtraReports.UI.XtraReport

End Class
