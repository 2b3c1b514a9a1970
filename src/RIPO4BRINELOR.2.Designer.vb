Partial Class RIPO4BRINELOR
    Inherits DevExpress.XtraReports.UI.XtraReport

    Public WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
End Class
