' Stand-in for the report engine's CrystalReportViewer: a plain control that holds its
' ReportSource and draws nothing of the report.
Namespace CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits Global.System.Windows.Forms.Control

        Public Property ReportSource() As Object
    End Class

End Namespace
