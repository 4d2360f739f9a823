Partial Public Class MivoRoXtra
    Inherits DevExpress.XtraReports.UI.XtraReport

End Class
