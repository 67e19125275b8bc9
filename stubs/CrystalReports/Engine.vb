' Stand-in for Crystal Reports' report engine (CrystalDecisions.CrystalReports.Engine).
' A plain stand-in: no report definition (.rpt) is loaded and no report is rendered; a report
' keeps the data table given to it, which CrystalReportViewer shows.
Namespace CrystalDecisions.CrystalReports.Engine

    Public Class ReportDocument
        Inherits System.ComponentModel.Component

        Private ReadOnly _reportDefinition As New ReportDefinition()
        Private _dades As System.Data.DataTable

        Public ReadOnly Property ReportDefinition() As ReportDefinition
            Get
                Return _reportDefinition
            End Get
        End Property

        Public Sub SetDataSource(ByVal dataTable As System.Data.DataTable)
            _dades = dataTable
        End Sub

        ' Lets go of the report's data.
        Public Sub Close()
            _dades = Nothing
        End Sub

        ' The data the viewer shows.
        Friend ReadOnly Property Dades() As System.Data.DataTable
            Get
                Return _dades
            End Get
        End Property
    End Class

    ' A report compiled into the program; ResourceName names its embedded definition, which this
    ' stand-in does not read.
    Public Class ReportClass
        Inherits ReportDocument

        Private _resourceName As String

        Public Overridable Property ResourceName() As String
            Get
                Return _resourceName
            End Get
            Set(ByVal value As String)
                _resourceName = value
            End Set
        End Property
    End Class

    ' The layout of a report: the five sections a new report has (report header, page header,
    ' details, report footer, page footer).
    Public Class ReportDefinition
        Private ReadOnly _sections As New List(Of Section)

        Friend Sub New()
            For i As Integer = 1 To 5
                _sections.Add(New Section())
            Next
        End Sub

        Public ReadOnly Property Sections() As List(Of Section)
            Get
                Return _sections
            End Get
        End Property
    End Class

    Public Class Section
        Friend Sub New()
        End Sub
    End Class

End Namespace
