' Stand-in for Crystal Reports' CrystalDecisions.Windows.Forms.CrystalReportViewer.
' A plain stand-in: it does not render the report's layout; it shows the rows and columns of the
' data table given to the report (ReportDocument.SetDataSource) in a grid.
Imports System.Windows.Forms
Imports CrystalDecisions.CrystalReports.Engine

Namespace CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits UserControl

        Private ReadOnly graella As New DataGridView()
        Private _reportSource As Object

        Public Sub New()
            graella.Dock = DockStyle.Fill
            graella.ReadOnly = True
            graella.AllowUserToAddRows = False
            graella.AllowUserToDeleteRows = False
            Controls.Add(graella)
        End Sub

        Public Property ActiveViewIndex() As Integer
        Public Property DisplayGroupTree() As Boolean
        Public Property SelectionFormula() As String
        Public Property ViewTimeSelectionFormula() As String

        ' The report to show; the grid shows its data table.
        Public Property ReportSource() As Object
            Get
                Return _reportSource
            End Get
            Set(ByVal value As Object)
                _reportSource = value
                Dim informe As ReportDocument = TryCast(value, ReportDocument)
                If informe Is Nothing Then
                    graella.DataSource = Nothing
                Else
                    graella.DataSource = informe.Dades
                End If
            End Set
        End Property
    End Class

End Namespace
