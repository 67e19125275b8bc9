' Lets the user pick a technician and a date, then shows that technician's route for the day in a
' Crystal Reports viewer. On load, the technician table fills the combo box, and FerLlistat_Click
' relies on that, because it reads the technician id from the combo's selected value. The click
' handler queries the route rows, binds them to a new LlistatRutes report and puts that report
' into the viewer. It then closes and disposes the report the viewer showed before.
Imports System.Data.SqlServerCe
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Public Class LlistatRuta

    Private Sub LlistatRuta_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Tecnics As New PCBDDataSetTableAdapters.TECNICTableAdapter
        Dim dt As New PCBDDataSet.TECNICDataTable
        dt = Tecnics.GetData
        ' An expression column joins the id, name and surnames. For example, idTecnic 3 with nom X
        ' and cognoms Y displays as "3- X Y".
        dt.Columns.Add("combo", GetType(String), "idTecnic+'- '+nom+' '+cognoms")
        ComboTecnic.DisplayMember = "combo"
        ComboTecnic.ValueMember = "idTecnic"

        ' The data source is assigned after DisplayMember and ValueMember are set, so the combo
        ' shows the combined text and returns idTecnic as its value.
        ComboTecnic.DataSource = dt


    End Sub

    Private Sub FerLlistat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FerLlistat.Click
        Dim Llistat As New PCBDDataSetTableAdapters.LlistatTableAdapter
        Dim dt As New DataTable
        Dim LListatRutes As New LlistatRutes
        Dim data As String
        ' The date is sent as a short date string, so its format follows the current culture.
        data = DateTimePicker1.Value.ToShortDateString
        Dim tecnic As Integer
        ' SelectedValue holds idTecnic because of ValueMember and is converted implicitly to
        ' Integer.
        tecnic = ComboTecnic.SelectedValue
        dt = Llistat.LlistatRuta(tecnic, data)
        ' With no rows, the new report is released and the viewer keeps the report it already had.
        If dt.Rows.Count = 0 Then
            LListatRutes.Close()
            LListatRutes.Dispose()
            MsgBox("No existeix cap ruta per aquest Tecnic i aquesta data", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Ruta")
        Else
            LListatRutes.SetDataSource(dt)
            ' The previous report is kept so it can be closed only after the viewer points at the
            ' new one.
            Dim anterior As ReportDocument = TryCast(CrystalReportViewer1.ReportSource, ReportDocument)
            CrystalReportViewer1.ReportSource = LListatRutes
            If anterior IsNot Nothing Then
                anterior.Close()
                anterior.Dispose()
            End If
            CrystalReportViewer1.Show()
        End If
    End Sub
End Class
