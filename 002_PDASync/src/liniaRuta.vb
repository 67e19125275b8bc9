' Shows one route line (a LINIARUTA row) on a mobile form and syncs it to a server. It loads
' client, machine and line data from the local SQL Server CE database into the form's tabs, lets
' the user edit times, kilometres, a comment and the finished flag, and writes them back. gravaidR
' must be called before CarregarDades, because the line query uses idRuta. Edit handlers set
' intmodificat and enable Grava, and GravarInt clears it only after validating through
' ControlErrors and updating the row. A successful save from Grava_Click or the Closing handler
' then opens the "Internet" destination, pushes LINIARUTA with RDA using Config.txt settings, and
' disconnects.
Imports System.Data.SqlServerCe

Public Class liniaRuta

    ''' <summary>
    ''' First line of Config.txt, filled by LlegirConfig; FesPush hands it to Push as the
    ''' server-side OLE DB connection string.
    ''' </summary>
    Private rdaOleDbConnectString As String
    Private UrlInternet As String
    ''' <summary>
    ''' Third line of Config.txt; FesPush uses it as the RDA InternetUrl.
    ''' </summary>
    Private UrlInternetRemot As String
    Private LocalConnectString As String = "Data Source=\Archivos de Programa\PDASync\BD.sdf"
    Private FitxConfig As String = "\Archivos de Programa\PDASync\Config.txt"
    Private ConGPRS As String
    Private ConnMgr As New OpenNETCF.Net.ConnectionManager
    ''' <summary>
    ''' Refilled by openConnection on every call from ConnMgr's destination list.
    ''' </summary>
    Dim DIF As OpenNETCF.Net.DestinationInfoCollection
    ''' <summary>
    ''' Set by gravaidR; together with lR it selects the row read in CarregaDadesLiniaR and updated
    ''' in GravarInt.
    ''' </summary>
    Dim idRuta As Integer
    Dim lR As Integer
    ''' <summary>
    ''' True while edits are unsaved; GravarInt resets it only after a successful update, so callers
    ''' read it back to tell whether the save went through.
    ''' </summary>
    Dim intmodificat As Boolean = False
    ''' <summary>
    ''' Whether the loaded line has a stored image; passed to the Foto form so it can choose between
    ''' showing and taking a photo.
    ''' </summary>
    Dim hihafoto As Boolean = False
    ''' <summary>
    ''' Set by FesPush when the push raises a SqlCeException; callers then skip the success message.
    ''' </summary>
    Dim pushfallat As Boolean = False
    ''' <summary>
    ''' Row loaded by CarregaDadesLiniaR; TractaHora reads its times and Hist_Click its machine id.
    ''' </summary>
    Dim rwLR As BDDataSet.LINIARUTARow

    Public Sub gravaidR(ByVal idR As Integer)
        idRuta = idR
    End Sub

    Public Sub CarregarDades(ByVal CodCli As Integer, ByVal CodMaq As Integer, ByVal liniaR As Integer)
        ' CarregaDadesLiniaR reads idRuta, so gravaidR must run first; lR is assigned only after
        ' all three loads.
        CarregaDadesClient(CodCli)
        CarregaDadesMaquina(CodMaq)
        CarregaDadesLiniaR(liniaR)
        lR = liniaR
    End Sub

    Private Sub CarregaDadesClient(ByVal CodCli As Integer)
        Dim BDDAT As New BDDataSetTableAdapters.CLIENTTableAdapter
        Dim rwCLI As BDDataSet.CLIENTRow
        Dim tctCLI As New BDDataSet.CLIENTDataTable
        Dim nomcomplet As String

        Try
            ' Item(0) on an empty result throws and lands in the Catch, leaving the form partly
            ' filled.
            tctCLI = BDDAT.RetornaClient(CodCli)
            rwCLI = tctCLI.Item(0)
            Clicod.Text = rwCLI.idClient.ToString()
            cliNom.Text = Tracta(rwCLI, 1, rwCLI.IsnomNull)
            Clicog.Text = Tracta(rwCLI, 2, rwCLI.IscognomsNull)
            cliadr.Text = Tracta(rwCLI, 3, rwCLI.IsadrecaNull)
            clicp.Text = Tracta(rwCLI, 4, rwCLI.IscodipNull)
            cliloc.Text = Tracta(rwCLI, 5, rwCLI.IslocalitatNull)
            clitp.Text = Tracta(rwCLI, 6, rwCLI.IstelfpNull)
            clitf.Text = Tracta(rwCLI, 7, rwCLI.IstelffNull)
            clit1.Text = Tracta(rwCLI, 8, rwCLI.Istelf1Null)
            clit2.Text = Tracta(rwCLI, 9, rwCLI.Istelf2Null)
            Mail.Text = Tracta(rwCLI, 10, rwCLI.IsemailNull)

            ' Tracta gives Nothing for a null column, and in VB Nothing compares equal to "", so
            ' null and empty values both hide the matching action button.
            If Mail.Text = "" Then
                Mail.Visible = False
            End If

            ' TrucaP and TrucaG both dial the same column (position 6), so they are hidden
            ' together.
            If clitp.Text = "" Then
                TrucaP.Visible = False
                TrucaG.Visible = False
            End If
            If clitf.Text = "" Then
                TrucaF.Visible = False
            End If
            If clit1.Text = "" Then
                TrucaTlf1.Visible = False
            End If
            If clit2.Text = "" Then
                TrucaTlf2.Visible = False
            End If

            nomcomplet = cliNom.Text() & " " & Clicog.Text()

            ' Trimmed to fit the General tab, e.g. a 19-character full name shows its first 10
            ' characters plus "..".
            Gnom.Text = RetallaText(nomcomplet)
            GLoc.Text = RetallaText(cliloc.Text)
            ' Kept untrimmed because TrucaG dials this text directly.
            Gtlf.Text = Tracta(rwCLI, 6, rwCLI.IstelfpNull)

        Catch ex As Exception
            MsgBox("Error al Llegir les dades CLIENT a la BDD: " + ex.Message)
        End Try
    End Sub

    Private Sub CarregaDadesMaquina(ByVal codMaq As Integer)
        Dim BDDAT As New BDDataSetTableAdapters.MAQUINATableAdapter
        Dim rwMaq As BDDataSet.MAQUINARow
        Dim tctMaq As New BDDataSet.MAQUINADataTable
        Dim BDDRM As New BDDataSetTableAdapters.RetornMaqTableAdapter
        Dim RMaq As BDDataSet.RetornMaqRow
        Dim tctRMaq As New BDDataSet.RetornMaqDataTable

        Try
            tctMaq = BDDAT.RetornaMaquina(codMaq)
            rwMaq = tctMaq.Item(0)
            ' A second query keyed on the same machine code supplies the Nom columns shown below;
            ' it must also return a row or Item(0) throws.
            tctRMaq = BDDRM.RetornaMaq(codMaq)
            RMaq = tctRMaq.Item(0)

            Model.Text = Tracta(rwMaq, 1, rwMaq.IsmodelNull)
            Matricula.Text = rwMaq.idMaquina

            tRuta.Text = Tracta(RMaq, 2, RMaq.IsNomTrNull)
            tCont.Text = Tracta(RMaq, 3, RMaq.IsNomConNull)
            any.Text = Tracta(rwMaq, 2, rwMaq.IsanyinstNull)
            Mant.Text = Tracta(rwMaq, 3, rwMaq.IsdatamantNull)
            ' A null column yields Nothing, which VB converts to False for Checked.
            Garantia.Checked = Tracta(rwMaq, 4, rwMaq.IsgarantiaNull)
            cincanys.Checked = Tracta(rwMaq, 5, rwMaq.IscincanysNull)
            Instal.Text = Tracta(RMaq, 0, RMaq.IsNomInstNull)
            optecnic.Text = Tracta(RMaq, 1, RMaq.IsNomOpNull)
            'Dibuixa la Pestanya General
            GModel.Text = RetallaText(Model.Text)
            GTip.Text = RetallaText(tCont.Text)
            GRuta.Text = RetallaText(tRuta.Text)

        Catch ex As Exception
            MsgBox("Error al Llegir les dades MAQUINA a la BDD: " + ex.Message)
        End Try
    End Sub

    Private Sub CarregaDadesLiniaR(ByVal liniaR As Integer)
        Dim BDDAT As New BDDataSetTableAdapters.LINIARUTATableAdapter
        Dim tctLinia As New BDDataSet.LINIARUTADataTable
        ' There is no Try here, so a missing row makes Item(0) throw out to CarregarDades' caller.
        tctLinia = BDDAT.RetornaLiniaR(liniaR, idRuta)
        rwLR = tctLinia.Item(0)
        ' Runs before the fields are filled; writes any stored image to disk and sets the photo
        ' button text.
        comprovarfoto(rwLR)
        GAvis.Text = rwLR.avis
        Davis.Text = rwLR.datavis
        TextInter.Text = Tracta(rwLR, 5, rwLR.IscomentariNull)
        ' A null horai gives Nothing, which sets the control to 0; the check below catches that.
        Hih.Value = TractaHora(6, 0, rwLR.IshoraiNull)
        Him.Value = TractaHora(6, 1, rwLR.IshoraiNull)
        Hfh.Value = TractaHora(7, 0, rwLR.IshoraiNull)
        Hfm.Value = TractaHora(7, 1, rwLR.IshoraiNull)
        Kminici.Text = Tracta(rwLR, 8, rwLR.IskmiNull)
        Kmfi.Text = Tracta(rwLR, 9, rwLR.IskmfNull)
        Acabat.Checked = Tracta(rwLR, 10, rwLR.IsacabatNull)

        ' A start hour of 0 is replaced by the current hour and copied to the end hour, so
        ' ControlErrors does not reject an end before the start; e.g. at 14:20 with null times
        ' both hours become 14.
        If Hih.Value = 0 Then
            Hih.Value = System.DateTime.Now.Hour
            Hfh.Value = Hih.Value
        End If

        ' avisatp picks which of the two check boxes is ticked.
        If rwLR.avisatp = False Then
            CliCheck.Checked = True
        Else
            InstCheck.Checked = True
        End If

    End Sub

    ''' <summary>
    ''' Push, disconnect and close run only when GravarInt passed ControlErrors. A rejected
    ''' entry is not saved locally, and the form stays open.
    ''' </summary>
    Private Sub Grava_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Grava.Click
        ' Forcing True turns the flag into a success test: only a passing GravarInt clears it, so
        ' True afterwards means nothing was saved and sync is skipped.
        intmodificat = True
        GravarInt(True)
        If intmodificat Then
            Exit Sub
        End If
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
        openConnection(True, "Internet")
        FesPush()
        openConnection(False, "Internet")
        If Not pushfallat Then
            MsgBox("Sincronització Realitzada", MsgBoxStyle.Information, "Sync")
        End If
        System.Windows.Forms.Cursor.Current = Cursors.Default
        ' Close raises Closing, which now finds intmodificat False and lets the form close without
        ' asking again.
        Me.Close()
    End Sub

    Private Sub GravarInt(ByVal bol As Boolean)
        Dim BDDAT As New BDDataSetTableAdapters.LINIARUTATableAdapter
        Dim rw As BDDataSet.LINIARUTARow
        Dim result As Integer
        Dim horai As Date
        Dim horaf As Date
        Dim strhi As String
        Dim strhf As String
        Dim error1 As Boolean
        ' Parts are joined without padding, e.g. 9 and 5 give "9:5:00", which DateTime.Parse reads
        ' as 09:05 on the current date.
        strhi = CType(Hih.Value, String) + ":" + CType(Him.Value, String) + ":00"
        strhf = CType(Hfh.Value, String) + ":" + CType(Hfm.Value, String) + ":00"
        horai = System.DateTime.Parse(strhi)
        horaf = System.DateTime.Parse(strhf)

        Try
            ' ControlErrors shows its own message; on error nothing is written and intmodificat
            ' keeps its value.
            error1 = ControlErrors()
            If error1 = False Then
                ' An empty comment is stored as Nothing and empty km as 0; the row is addressed by
                ' idRuta and lR.
                result = BDDAT.ActualitzaLR(TractaGrava(TextInter.Text), horai, horaf, TractaGravaInt(Kminici.Text), TractaGravaInt(Kmfi.Text), Acabat.Checked, idRuta, lR)
                ' bol is True only from Grava_Click; the closing path saves without this prompt.
                If bol Then
                    MsgBox("Intervenció Gravada." + vbCrLf + "Fes click OK per Sincronitzar", MsgBoxStyle.Exclamation, "Intervenció")
                End If
                intmodificat = False
                ' Grava stays disabled until an edit handler enables it again.
                DesactGravar()
            End If
        Catch ex As SqlCeException
            MsgBox("Error BDD: " + CType(ex.NativeError, String), MsgBoxStyle.Critical)
        Catch ex As Exception
            MsgBox("Error al Gravar dades intervenció: " + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Text of up to 11 characters passes unchanged; longer text keeps its first 10 characters
    ''' followed by "..". The array holds 14 slots, so the result also carries the two unused slots
    ''' as null characters.
    ''' </summary>
    Private Function RetallaText(ByVal text As String) As String
        Dim array(13) As Char
        Dim finaltext As String
        Dim stringuny As String
        If text.Length > 11 Then
            text.CopyTo(0, array, 0, 10)
            stringuny = ".."
            stringuny.CopyTo(0, array, 10, 2)
            finaltext = New String(array)
        Else
            finaltext = text
        End If
        Return finaltext
    End Function

    ''' <summary>
    ''' bol is the row's IsNull result for the same column; callers must keep pos and that check
    ''' pointing at one column, since rw(pos) reads by index.
    ''' </summary>
    Private Function Tracta(ByVal rw As DataRow, ByVal pos As Integer, ByVal bol As Boolean) As Object
        'Aquesta funció tracta els camps null de la base de dades
        'Retornant nothing quan es trobi un camp empty
        If bol Then
            Return Nothing
        End If

        Return rw(pos)
    End Function

    ''' <summary>
    ''' pos 6 selects horai and any other value horaf; hm 0 returns the hour, any other the minute.
    ''' E.g. horai 08:45 with pos 6, hm 1 gives 45. It reads rwLR, so rwLR must be loaded first; all
    ''' callers pass IshoraiNull as bol.
    ''' </summary>
    Private Function TractaHora(ByVal pos As Integer, ByVal hm As Integer, ByVal bol As Boolean) As Object
        'Aquesta funció tracta els camps null de la base de dades
        'Retornant nothing quan es trobi un camp empty
        Dim hora As Object
        If bol Then
            hora = Nothing
        Else
            If hm = 0 Then
                If pos = 6 Then
                    hora = rwLR.horai.Hour
                Else
                    hora = rwLR.horaf.Hour
                End If
            Else
                If pos = 6 Then
                    hora = rwLR.horai.Minute
                Else
                    hora = rwLR.horaf.Minute
                End If
            End If
        End If
        Return hora
    End Function

    ''' <summary>
    ''' Turns an empty comment into Nothing so the update stores null instead of "".
    ''' </summary>
    Private Function TractaGrava(ByVal str As String) As String
        If str = "" Then
            Return Nothing
        Else
            Return str
        End If
    End Function

    Private Function TractaGravaInt(ByVal str As String) As Integer
        'En aquest cas les dades es guarden, llegeixen i tornen a guardar com a 0 (Integer)
        If str = "" Then
            Return 0
        Else
            ' ControlErrors runs before this in GravarInt and rejects text with non-numeric
            ' characters.
            Return Integer.Parse(str)
        End If
    End Function

    ''' <summary>
    ''' Collects every failed rule into one message, shows it once, and returns True if any rule
    ''' failed: comment length, km digits, km order and time order.
    ''' </summary>
    Private Function ControlErrors() As Boolean
        Dim error1 As Boolean
        Dim missatge As String = "Revisa els següents camps:" + vbCrLf
        If TextInter.Text.Length > 100 Then
            error1 = True
            missatge = missatge + "·Descripció no pot ser més gran que 100 caract." + vbCrLf
        End If

        If Esnumero(Kminici.Text) = False Then
            error1 = True
            missatge = missatge + "·Els KM no poden contenir caràcters" + vbCrLf
        Else
            If Esnumero(Kmfi.Text) = False Then
                error1 = True
                missatge = missatge + "·Els KM no poden contenir caràcters" + vbCrLf
            Else
                ' When either km field is empty the comparison is skipped; the empty one is saved
                ' as 0.
                If ((Kminici.Text = "") Or (Kmfi.Text = "")) Then
                Else
                    ' E.g. Kminici "0" with Kmfi "250" asks for the starting km.
                    If (CDbl(Kmfi.Text) <> 0) And ((Kminici.Text = "") Or (Kminici.Text = "0")) Then
                        error1 = True
                        missatge = missatge + "·Cal introduir KM inicials" + vbCrLf
                    Else
                        ' E.g. start 1200 and end 1150 is rejected; equal values pass.
                        If CDbl(Kmfi.Text) < CDbl(Kminici.Text) Then
                            error1 = True
                            missatge = missatge + "·KM final no pot ser menor que KM inicials" + vbCrLf
                        End If
                    End If
                End If
            End If
        End If

        ' Hours are compared first and minutes only when hours match: 10:30 to 10:15 fails on
        ' minutes, 9:50 to 10:05 passes.
        If Hfh.Value < Hih.Value Then
            error1 = True
            missatge = missatge + "·Hora final no pot ser menor Hora inicial" + vbCrLf
        ElseIf Hfh.Value = Hih.Value Then
            If Hfm.Value < Him.Value Then
                error1 = True
                missatge = missatge + "·Minuts finals no poden ser menor Minuts inicials"
            End If
        End If

        If error1 = True Then
            MsgBox(missatge, MsgBoxStyle.Critical, "Error al introduir dades")
        End If

        Return error1

    End Function

    ''' <summary>
    ''' True only if every character passes Char.IsNumber; an empty string gives True, while "12.5"
    ''' or "-3" give False, so decimals and negatives are refused.
    ''' </summary>
    Private Function Esnumero(ByVal str As String) As Boolean
        Dim i As Integer = 0
        Dim sortida As Boolean = True

        For i = 0 To str.Length - 1
            If Not Char.IsNumber(str.Chars(i)) Then
                sortida = False
            End If
        Next

        Return sortida
    End Function

    Private Sub Hist_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Hist.Click
        CursorEspera(True)
        Dim histo As New HistorialMaq
        histo.DibuixaGrid(rwLR.idMaquina)
        histo.Show()
        CursorEspera(False)
    End Sub

    Private Sub Hih_ValueLostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Hih.LostFocus
        ' Keeps the end hour in step with the start hour.
        Hfh.Value = Hih.Value
    End Sub

    Private Sub Him_ValueLostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Him.LostFocus
        ' Copies minutes only when the hours match, so a new start minute does not leave the end
        ' earlier than the start.
        If Hfh.Value = Hih.Value Then
            Hfm.Value = Him.Value
        End If
    End Sub

    Private Sub TextInter_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextInter.GotFocus
        ' Shows the soft keyboard and its close button while text is entered; the LostFocus
        ' handlers hide both.
        InputPanel1.Enabled = True
        SIPClose.Visible = True
    End Sub

    Private Sub TextInter_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextInter.LostFocus
        InputPanel1.Enabled = False
        SIPClose.Visible = False
    End Sub

    Private Sub Kminici_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kminici.GotFocus
        InputPanel1.Enabled = True
        SIPClose.Visible = True
    End Sub

    Private Sub Kminici_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kminici.LostFocus
        InputPanel1.Enabled = False
        SIPClose.Visible = False
    End Sub

    Private Sub Kmfi_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kmfi.GotFocus
        InputPanel1.Enabled = True
        SIPClose.Visible = True
    End Sub

    Private Sub Kmfi_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kmfi.LostFocus
        InputPanel1.Enabled = False
        SIPClose.Visible = False
    End Sub

    Private Sub SIPClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SIPClose.Click
        InputPanel1.Enabled = False
        SIPClose.Visible = False
    End Sub

    Private Sub InputPanel1_EnabledChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InputPanel1.EnabledChanged
        ' Keeps SIPClose visibility matching the input panel however the panel is toggled.
        If InputPanel1.Enabled = True Then
            SIPClose.Visible = True
        Else
            SIPClose.Visible = False
        End If
    End Sub

    Private Sub ActivaGravar()
        Grava.Enabled = True
    End Sub

    Private Sub DesactGravar()
        Grava.Enabled = False
    End Sub

    Private Sub TextInter_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextInter.KeyPress
        intmodificat = True
        ActivaGravar()
    End Sub

    Private Sub Kmfi_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Kmfi.KeyPress
        intmodificat = True
        ActivaGravar()
    End Sub

    Private Sub Kminici_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Kminici.KeyPress
        intmodificat = True
        ActivaGravar()
    End Sub

    Private Sub Hfh_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Hih.GotFocus, Him.GotFocus, Hfh.GotFocus, Hfm.GotFocus
        ' Focusing any of the four time controls counts as an edit, since their values change
        ' without key presses.
        intmodificat = True
        ActivaGravar()
    End Sub

    Private Sub Acabat_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Acabat.Click
        intmodificat = True
        ActivaGravar()
    End Sub

    Private Sub liniaRuta_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' Answering No closes without saving. On Yes a failed save cancels the close; otherwise it
        ' syncs and calls Close, which re-enters this handler with intmodificat False and passes
        ' through.
        If intmodificat Then
            If MsgBox("S'han modificat les dades, vols guardar-les?", MsgBoxStyle.YesNo, "Intervenció Modificada") = MsgBoxResult.Yes Then
                GravarInt(False)
                If intmodificat Then
                    e.Cancel = True
                    Exit Sub
                End If
                System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
                openConnection(True, "Internet")
                FesPush()
                openConnection(False, "Internet")
                If Not pushfallat Then
                    MsgBox("Sincronització Realitzada", MsgBoxStyle.Information, "Sync")
                End If
                System.Windows.Forms.Cursor.Current = Cursors.Default
                Me.Close()
            End If
        End If
    End Sub

    Private Sub TrucaP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrucaP.Click
        CursorEspera(True)
        Dim TLF As New Microsoft.WindowsMobile.Telephony.Phone
        ' Phone.Talk dials the number shown in the client tab.
        TLF.Talk(clitp.Text)
        CursorEspera(False)
    End Sub

    Private Sub TrucaF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrucaF.Click
        CursorEspera(True)
        Dim TLF As New Microsoft.WindowsMobile.Telephony.Phone
        TLF.Talk(clitf.Text)
        CursorEspera(False)
    End Sub

    Private Sub TrucaTlf1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrucaTlf1.Click
        CursorEspera(True)
        Dim TLF As New Microsoft.WindowsMobile.Telephony.Phone
        TLF.Talk(clit1.Text)
        CursorEspera(False)
    End Sub

    Private Sub TrucaTlf2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrucaTlf2.Click
        CursorEspera(True)
        Dim TLF As New Microsoft.WindowsMobile.Telephony.Phone
        TLF.Talk(clit2.Text)
        CursorEspera(False)
    End Sub

    Private Sub TrucaG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrucaG.Click
        CursorEspera(True)
        Dim TLF As New Microsoft.WindowsMobile.Telephony.Phone
        TLF.Talk(Gtlf.Text)
        CursorEspera(False)
    End Sub

    Private Sub CursorEspera(ByVal bol As Boolean)
        ' True shows the wait cursor, False restores the default.
        If bol = True Then
            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
        Else
            System.Windows.Forms.Cursor.Current = Cursors.Default
        End If
    End Sub

    Private Sub comprovarfoto(ByVal datarow As BDDataSet.LINIARUTARow)
        Dim foto As Boolean = False
        ' A non-null image is written to disk first so the Foto form can open it from a fixed
        ' path.
        If datarow.IsimatgeNull Then
            foto = False
        Else
            GravaImatge(datarow.imatge)
            foto = True
        End If
        exfoto(foto)
    End Sub

    ''' <summary>
    ''' Friend so code outside this form can update the button; Foto_Click passes Me to the Foto
    ''' form.
    ''' </summary>
    Friend Sub exfoto(ByVal foto As Boolean)
        If foto = True Then
            Me.Foto.Text = "Veure Foto"
            hihafoto = True
        Else
            Me.Foto.Text = "Fer Foto"
            hihafoto = False
        End If
        Me.Refresh()
    End Sub

    Private Sub GravaImatge(ByVal imatge As Byte())
        ' FileMode.Create overwrites the file, so only the latest loaded image is kept at this
        ' path.
        Dim fitxer As New System.IO.FileStream("\My Documents\imatge.jpg", IO.FileMode.Create, IO.FileAccess.Write)
        fitxer.Write(imatge, 0, imatge.Length)
        fitxer.Close()
    End Sub

    Private Sub Foto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Foto.Click
        Dim NovaFoto As New Foto
        ' hihafoto tells the Foto form whether an image exists; idRuta and lR identify the row.
        NovaFoto.CarregaFoto(Me.hihafoto, idRuta, lR, Me)

    End Sub

    Private Sub EnviarMail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnviarMail.Click
        If Mail.Text <> "" Then
            ' tmail.exe receives a mailto: argument with the client's address.
            Dim Adresa As String = "mailto:" + Mail.Text
            Process.Start("\Windows\tmail.exe", Adresa)
        Else
            MsgBox("No hi ha destinatari", MsgBoxStyle.Critical, "Email")
        End If
    End Sub

    'FUNCIONS CARREGAR DE DADES QUE NO LLEGEIXEN LA BDD LOCAL

    Private Sub FesPush()

        ' Pushes local LINIARUTA changes to the server through SQL Server CE Remote Data Access.
        Dim rda As SqlCeRemoteDataAccess = Nothing

        pushfallat = False
        ' Settings are re-read on every push, so changes to Config.txt apply without restarting.
        LlegirConfig()
        Try
            rda = New SqlCeRemoteDataAccess
            rda.InternetLogin = String.Empty
            rda.InternetPassword = String.Empty

            rda.InternetUrl = UrlInternetRemot
            rda.LocalConnectionString = LocalConnectString

            ' With BatchingOn the rows go as one batch, so a failure on any row applies none of
            ' them.
            rda.Push("LINIARUTA", rdaOleDbConnectString, RdaBatchOption.BatchingOn)

        Catch ex As SqlCeException
            ' Only a SqlCeException sets the flag; other exception types leave FesPush.
            pushfallat = True
            MsgBox("Error al Sincronitzar: " + ex.Message, MsgBoxStyle.Critical, "Sync")

        Finally

            rda.Dispose()

        End Try

    End Sub

    Private Sub LlegirConfig()
        ' Config.txt lines, in order: server OLE DB connection string, UrlInternet,
        ' UrlInternetRemot.
        If System.IO.File.Exists(FitxConfig) = True Then
            Dim lecdades As New System.IO.StreamReader(FitxConfig, System.Text.Encoding.Default, True)
            rdaOleDbConnectString = lecdades.ReadLine()
            UrlInternet = lecdades.ReadLine()
            UrlInternetRemot = lecdades.ReadLine()
            lecdades.Close()
        Else
            ' If the file is missing the fields keep their previous values, which are Nothing
            ' before the first read.
            MsgBox("El Fitxer de Configuració no Existeix!", MsgBoxStyle.Critical, "Error Critic")
        End If
    End Sub

    ''' <summary>
    ''' Connects or disconnects the connection-manager destination whose description matches
    ''' connectDesc. Case and surrounding spaces are ignored, so "Internet" matches " INTERNET ".
    ''' Connecting is skipped when Status already reads "Connected".
    ''' </summary>
    Public Sub openConnection(ByVal connect As Boolean, ByVal connectDesc As String)
        'Funció que estableix la connexió per GPRS, wifi o posa la pdaPsync offline.
        Dim sw As Long
        Dim fail As Boolean = False
        Dim DI As OpenNETCF.Net.DestinationInfo
        ' Destinations are enumerated again on every call.
        DIF = ConnMgr.EnumDestinations
        ' Disconnect always proceeds; connect is skipped when the manager status already reads
        ' Connected.
        If (Not connect) OrElse ConnMgr.Status.ToString <> "Connected" Then
            Try
                For Each DI In DIF
                    If Trim(LCase(DI.Description)) = Trim(LCase(connectDesc)) Then
                        If connect = True Then
                            ConnMgr.Connect(DI.Guid, True, OpenNETCF.Net.ConnectionMode.Asynchronous)
                            ' After the asynchronous request it waits 200,000,000 ticks of 100 ns,
                            ' about 20 seconds; fail stays False here, so the loop runs the full
                            ' time.
                            sw = DateTime.Now.Ticks
                            Do While (Not fail And (DateTime.Now.Ticks - sw) < 200000000)
                            Loop
                        Else
                            ' Disconnect is a request to the connection manager, sent once for
                            ' each matching destination.
                            ConnMgr.RequestDisconnect()
                        End If
                    End If
                Next
            Catch e As SystemException
                MessageBox.Show(" err 700 " & e.Message)
            End Try
        End If
    End Sub

End Class
