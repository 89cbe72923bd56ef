' Stand-in for the report engine's ReportClass, which no package served here holds. It keeps the
' report's five sections by name and renders nothing: a renderer is not rebuilt here.
Namespace CrystalDecisions.CrystalReports.Engine

    Public Class ReportClass
        Private ReadOnly Definition As New ReportDefinition

        Public Overridable Property ResourceName() As String

        Public ReadOnly Property ReportDefinition() As ReportDefinition
            Get
                Return Definition
            End Get
        End Property
    End Class

    ''' <summary>
    ''' The sections in report order: report header, page header, details, report footer, page
    ''' footer.
    ''' </summary>
    Public Class ReportDefinition
        Public ReadOnly Property Sections() As Section() = New Section() {New Section("ReportHeader"), _
            New Section("PageHeader"), New Section("Details"), New Section("ReportFooter"), New Section("PageFooter")}
    End Class

    Public Class Section
        Public ReadOnly Property Name() As String

        Public Sub New(ByVal SectionName As String)
            Name = SectionName
        End Sub
    End Class

End Namespace
