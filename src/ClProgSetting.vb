' Serializable record of program settings and usage that ProgramActivation reads from and writes
' to its settings file.
Imports System.Xml.Serialization
Imports System.Runtime.Serialization.Formatters.Binary

<Serializable()> Public Class ClProgSetting
    Friend InstallDate As String
    Friend ProgUsage As Integer
    Friend bToolTip As Boolean
    Friend bActivated As Boolean
    Friend Variable1 As Integer
End Class
