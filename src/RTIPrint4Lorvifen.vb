Partial Public Class RTIPrint4Lorvifen
    Inherits DevExpress.XtraReports.UI.XtraReport

End Class
