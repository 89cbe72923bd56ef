''' <summary>
''' Shows the report CrystalReport1 in a viewer that fills the window.
''' </summary>
Public Class FrmReports

End Class
