''' <summary>
''' Maintains MAQUINA rows through a grid bound to PCBDDataSet, while five combo boxes hold the
''' row's foreign keys outside that binding. On load, the lookup tables fill the combos first and
''' the machine table is filled afterwards. Each grid selection reads the row back from the database
''' and sets the combos. Picking an installer reloads the operator combo, filtered by that
''' installer. Saving checks that the matrícula is numeric, stores the bound fields, writes the
''' combo keys with a separate query and then refills the table.
''' </summary>
Public Class Maquines



    Private Sub MAQUINABindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MAQUINABindingNavigatorSaveItem.Click

        'Mirem que hi hagi id, sino demanem que en posi
        If IdMaquinaTextBox.Text = "" Then
            MsgBox("Cal introduir la Matrícula de la màquina", MsgBoxStyle.Critical, "Maquina")
            Return
        End If

        'si la id no es un numero demanem que en posin un
        If Not (Esnumero(IdMaquinaTextBox.Text)) Then
            MsgBox("La matrícula de màquina no pot contenir caràcters", MsgBoxStyle.Critical, "Maquina")
            Return
        End If

        ' Validate and EndEdit push any pending edit from the controls into the current row;
        ' without them Update would miss the last typed change.
        Me.Validate()
        MAQUINABindingSource.EndEdit()

        Me.MAQUINATableAdapter.Update(Me.PCBDDataSet.MAQUINA)
        ' The combos are not bound to MAQUINABindingSource, so their keys reach the row only
        ' through this call, keyed by the matrícula. It runs after Update so the row's bound
        ' changes are already stored; the reload then gives the rows the stored keys, which the
        ' next Update compares.
        MAQUINATableAdapter.ActualitzaMaquina(ComboInst.SelectedValue, ComboOper.SelectedValue, ComboTipR.SelectedValue, ComboContr.SelectedValue, ComboCli.SelectedValue, CInt(IdMaquinaTextBox.Text))
        CarregaTot()
    End Sub

    Private Sub Maquines_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The combos need their data sources before Fill raises grid selection events, because
        ' CarregaDades sets their SelectedValue.
        fescombos()
        CarregaTot()

    End Sub

    Private Sub ComboInst_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboInst.SelectedValueChanged
        Carregaoperari()
    End Sub

    Private Sub Carregaoperari()
        Dim s As New PCBDDataSetTableAdapters.OPERARITableAdapter
        Dim d As New PCBDDataSet.OPERARIDataTable
        Try
            ' Fills d with only the operators of the selected installer, so the operator list
            ' follows ComboInst.
            s.SelectOper(d, ComboInst.SelectedValue)
            ComboOper.DisplayMember = "nom"
            ComboOper.ValueMember = "idOperari"
            ComboOper.DataSource = d

        Catch ex As Exception
            ' Clearing the source stops operators of a previous installer from staying selectable.
            ComboOper.DataSource = Nothing
            MsgBox("Error al carregar operaris: " + ex.Message)
        End Try
    End Sub

    Private Sub CarregaTot()
        Me.MAQUINATableAdapter.Fill(Me.PCBDDataSet.MAQUINA)
    End Sub

    Private Sub CarregaDades()


        Dim a As New PCBDDataSetTableAdapters.MAQUINATableAdapter
        Dim t As New PCBDDataSet.MAQUINADataTable
        Dim id As Integer
        ' An empty matrícula, as on a new row, leaves the combos as they are.
        If IdMaquinaTextBox.Text <> "" Then
            id = CInt(IdMaquinaTextBox.Text)

            ' Selecciona returns the rows for this matrícula, and the combos take their keys from
            ' the first one.
            t = a.Selecciona(CInt(IdMaquinaTextBox.Text))
            ' ComboInst is set before ComboOper because its change event rebinds the operator
            ' list; an operator chosen first would be lost when that list is replaced.
            ComboInst.SelectedValue = t.Item(0).idInstal
            ComboTipR.SelectedValue = t.Item(0).idtipRuta
            ComboContr.SelectedValue = t.Item(0).idContracte
            ComboOper.SelectedValue = t.Item(0).idOperari
            ComboCli.SelectedValue = t.Item(0).idClient
        End If

    End Sub

    Private Sub fescombos()
        Dim b As New PCBDDataSetTableAdapters.INSTALADORTableAdapter
        Dim c As New PCBDDataSetTableAdapters.CONTRACTETableAdapter
        Dim d As New PCBDDataSetTableAdapters.TIPRUTATableAdapter
        Dim e As New PCBDDataSetTableAdapters.CLIENTTableAdapter
        Dim ti As New PCBDDataSet.INSTALADORDataTable
        Dim tcont As New PCBDDataSet.CONTRACTEDataTable
        Dim trut As New PCBDDataSet.TIPRUTADataTable
        Dim tcli As New PCBDDataSet.CLIENTDataTable
        ti = b.GetData
        tcont = c.GetData
        trut = d.GetData
        tcli = e.GetData
        ' Expression column that builds the client combo text: idClient 7, nom A and cognoms B
        ' give "7- A B".
        tcli.Columns.Add("combo", GetType(String), "idClient+'- '+nom+' '+cognoms")
        Try
            ComboInst.DisplayMember = "nom"
            ComboInst.ValueMember = "idInstal"
            ComboInst.DataSource = ti
            ComboContr.DisplayMember = "nom"
            ComboContr.ValueMember = "idContracte"
            ComboContr.DataSource = tcont
            ComboTipR.DisplayMember = "nom"
            ComboTipR.ValueMember = "idtipruta"
            ComboTipR.DataSource = trut
            ComboCli.DisplayMember = "combo"
            ComboCli.ValueMember = "idClient"
            ComboCli.DataSource = tcli
        Catch ex As Exception
            MsgBox("Error al fer comboboxs: " + ex.Message)
        End Try

    End Sub

    Private Sub MAQUINADataGridView_SelectionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MAQUINADataGridView.SelectionChanged
        CarregaDades()
    End Sub

    Private Function Esnumero(ByVal str As String) As Boolean
        Dim i As Integer = 0
        Dim val As Boolean = True
        ' Every character is checked with no early exit; an empty string returns True, which the
        ' save handler rules out beforehand.
        For i = 0 To str.Length - 1
            If Not (Char.IsNumber(str.Chars(i))) Then
                val = False
            End If
        Next
        Return val
    End Function
End Class
