' Drives the order view: start either creates a new order header or loads the header, lines and
' size/colour rows of an existing order number into ContactNetDS. The create path uses a
' customer/season dialog, or a fixed customer and season in the model procedure. The delivery date
' lives in the header row and is mirrored in three combos (year, month, ten-day slot):
' SettaComboConsegna fills them from the row, and GetDataConsegna rebuilds the date from them. New
' lines come from an article dialog whose size/colour rows are merged and summed into the line.
' rigaMax, numero and bProceduraModello are shared between start, aggiungiArticolo and the command
' handlers.
Imports System.IO

Namespace ContactNet
Partial Public Class viewOrdine
    Inherits viewBase

    ''' <summary>
    ''' One layout file per form name, kept in the application directory and used by both saveLayout
    ''' and loadLayout.
    ''' </summary>
    Function getLayoutPath() As String
        Return Path.Combine(My.Application.Info.DirectoryPath, Me.Name & "PanelLayout.xml")
    End Function

    ''' <summary>
    ''' Only the order number is sent, under the key "numero", read from the text box, so a new
    ''' unsaved order prints under its generated number.
    ''' </summary>
    Sub stampa(ByVal tipo As String)
        Dim params As New Hashtable
        params.Add("numero", NumeroOrdineTTextBox.Text)
        frmStampa.avvia(tipo, params)
    End Sub

    ''' <summary>
    ''' start sets bLoaded to False when a new order is started but no customer is chosen.
    ''' </summary>
    ReadOnly Property loaded() As Boolean
        Get
            Return bLoaded
        End Get
    End Property

    ''' <summary>
    ''' FileMode.Create overwrites any earlier layout file.
    ''' </summary>
    Sub saveLayout()
        Using fs As New FileStream(getLayoutPath, FileMode.Create)
            UiPanelManager1.SaveLayoutFile(fs)
        End Using
    End Sub

    Function duplica() As Boolean
        'duplica l'ordine.. moltiplica gli ordini per 2
        For Each rowView As DataRowView In OrdineDBindingSource.List
            Dim rigaOrdine As ContactNetDS.OrdineDRow = rowView.Row
            If Not rigaOrdine Is Nothing AndAlso rigaOrdine.GetOrdineD_TagliaColoreRows.Length > 0 Then
                For Each righaTaglie As ContactNetDS.OrdineD_TagliaColoreRow In rigaOrdine.GetOrdineD_TagliaColoreRows()
                    ' Every size/colour row of each order line is doubled; empty (DBNull)
                    ' columns among Qta1 to Qta30 stay empty. For example, Qta3 = 4 becomes 8.
                    For i As Integer = 1 To 30
                        If Not IsDBNull(righaTaglie.Item("Qta" & i)) Then
                            righaTaglie.Item("Qta" & i) = righaTaglie.Item("Qta" & i) * 2
                        End If
                    Next
                    ' The row's total Qta is doubled separately from its Qta1 to Qta30 columns.
                    righaTaglie.Qta *= 2
                Next
            End If

            ' The line quantity is doubled even when the line has no size/colour rows.
            rigaOrdine.Qta *= 2
        Next

    End Function

    ''' <summary>
    ''' FileMode.Create replaces an existing file of the same name.
    ''' </summary>
    Function exportExcel(ByVal fileName As String) As Boolean
        Using fs As New FileStream(fileName, FileMode.Create)
            GridEXExporter1.Export(fs)
        End Using
    End Function

    ''' <summary>
    ''' The order number in the text box serves as the key of this view.
    ''' </summary>
    Public Function getKey() As String
        Return Me.NumeroOrdineTTextBox.Text
    End Function

    ''' <summary>
    ''' Header, lines and size/colour rows go to OrdineManager.salva in one call; on any exception
    ''' the message is shown and False is returned, leaving the row changes pending.
    ''' </summary>
    Public Function salva() As Boolean
        Try
            ' Pushes pending edits from the bound controls into the rows before saving.
            Me.OrdineTBindingSource.EndEdit()
            Me.OrdineDBindingSource.EndEdit()
            ' Runs control validation so values still held in controls are checked before the
            ' tables are saved.
            Me.ValidateChildren()
            OrdineManager.salva(Me.ContactNetDS.OrdineT, Me.ContactNetDS.OrdineD, Me.ContactNetDS.OrdineD_TagliaColore)
            ' Accepted only after a successful save, so after an error a new save retries them.
            Me.ContactNetDS.AcceptChanges()
            Return True
        Catch ex As Exception
            frmMsgBox.MostraMessaggio("Errore salva ordine.." & ex.Message, frmMsgBox.tipoFinestra.Ok, frmMsgBox.defaultposition.Si)
        End Try
        Return False
    End Function

    Public Sub chiudi()
        ' Closing goes through the main form's current view, not through this instance directly.
        frmMain.objCurrentView.UnloadObjectView()
    End Sub

    ''' <summary>
    ''' cmdPropaga (shown only in the model procedure) is not handled: nothing in the program says
    ''' what it propagates.
    ''' </summary>
    Private Sub cmdViewManager_CommandClick(ByVal sender As Object, ByVal e As Janus.Windows.UI.CommandBars.CommandEventArgs) Handles cmdViewManager.CommandClick
        Select Case e.Command.Key
            Case "cmdSalva"
                salva()
            Case "cmdSalvaChiudi"
                ' Close only after a successful save, so a failed save leaves the view open with
                ' its edits.
                If salva() Then
                    chiudi()
                End If
            Case "cmdChiudi"
                chiudi()
            Case "cmdEsporta"
                Dim dlgFile As New SaveFileDialog
                dlgFile.DefaultExt = "XLS"
                dlgFile.FileName = "Ordine"
                dlgFile.Filter = "File XLS|*.XLS"
                ' Export runs only on OK; cancelling the dialog writes nothing.
                If dlgFile.ShowDialog = DialogResult.OK Then
                    exportExcel(dlgFile.FileName)
                End If
        End Select
    End Sub

    Sub loadLayout()
        ' Dir returns an empty string when the file is missing, so without a saved file the panels
        ' keep their designer layout.
        If Dir(getLayoutPath) <> "" Then
            Using fs As New FileStream(getLayoutPath, FileMode.Open)
                If Not fs Is Nothing Then
                    UiPanelManager1.LoadLayoutFile(fs)
                End If
            End Using
        End If

    End Sub


    Public Overrides Sub start(ByVal params As System.Collections.Hashtable)
        ' The image path is read per current user name, with an empty default.
        pathImg = SettingsManager.ReadSetting("SETTINGS", "PathImmagini", "", frmMain.utenteCorrente.Nome)


        MyBase.start(params)
        ' An empty number selects the create path below; any other value loads that order.
        Me.numero = params("numero")
        If params.ContainsKey("modello") Then
            bProceduraModello = True
        End If

        If params.ContainsKey("hideCmdView") Then
            ' The main command bar is floated and then closed, hiding it for this view.
            cmdViewMain.DockStyle = Janus.Windows.UI.CommandBars.BarsDockStyle.Floating
            cmdViewMain.Close()
        End If
        ' Lets pending UI messages run before the dialog or the table loads.
        Application.DoEvents()
        If Me.numero = "" Then
            'creazione ordine... scegliere in quale stagione 
            Me.Enabled = False
            Dim dlgCliente As New frmDialogSceltaClienteStagione
            Dim ris As frmDialogSceltaClienteStagione.Risultato
            If Not bProceduraModello Then
                ' An empty season is passed, so the user picks customer and season together.
                ris = dlgCliente.seleziona("")
            Else
                ris = New frmDialogSceltaClienteStagione.Risultato

                ' The model procedure skips the dialog: fixed customer, fixed season "/CAMP", save
                ' commands hidden and cmdPropaga shown.
                ris.cliente = AnagraficaManager.getAnagraficaRowByCodice(codiceAnagraficaConverse)
                ris.stagione = "/CAMP"
                cmdSalva.Visible = Janus.Windows.UI.InheritableBoolean.False
                cmdSalvaChiudi.Visible = Janus.Windows.UI.InheritableBoolean.False
                cmdPropaga.Visible = Janus.Windows.UI.InheritableBoolean.True
            End If
            ' If no customer was chosen, no order row is created and the view is marked not loaded.
            If Not ris.cliente Is Nothing Then

                '###########INIZIO CREAZIONE ORDINE

                If bProceduraModello Then
                    ' The prefix passed to NuovoNumeroOrdine separates model orders ("MOD") from
                    ' normal ones ("XXX").
                    numero = OrdineManager.NuovoNumeroOrdine("MOD")
                Else
                    numero = OrdineManager.NuovoNumeroOrdine("XXX")
                End If
                ' After AddNew the new header is Current, so the following writes go to it; the
                ' text box is set too because getKey and stampa read it.
                OrdineTBindingSource.AddNew()
                NumeroOrdineTTextBox.Text = numero
                OrdineTBindingSource.Current.row.item("numeroOrdineT") = numero
                OrdineTBindingSource.Current.row.item("data") = Now
                ' The four discount codes start at 0 for a new order.
                OrdineTBindingSource.Current.row.CodiceSconto1 = 0
                OrdineTBindingSource.Current.row.CodiceSconto2 = 0
                OrdineTBindingSource.Current.row.CodiceSconto3 = 0
                OrdineTBindingSource.Current.row.CodiceSconto4 = 0

                ' Must run before the delivery date: ValidaDataConsegna reads element 1 of the
                ' season box split on "/", e.g. "/CAMP" gives "CAMP", so the text needs a "/".
                settaAnnnoStagione(ris.stagione)
                settaCampiAnagrafica(ris.cliente, True)

                'recupero la prima data valida successiva a oggi
                Dim dataConsegna As Date = OrdineManager.ValidaDataConsegna(Now, Split(AnnoStagioneEditBox.Text, "/")(1))
                'metto data consegna
                OrdineTBindingSource.Current.row.item("dataConsegna") = dataConsegna

                ' Shows the date in the combos and writes the date rebuilt from them back into the
                ' row.
                SettaComboConsegna()

                '###################################

                If params.ContainsKey("tipoOrdine") Then
                    OrdineTBindingSource.Current.row.item("tipo") = params("tipoOrdine")
                End If

                If params.ContainsKey("statoEvasione") Then
                    OrdineTBindingSource.Current.row.item("statoEvasione") = params("statoEvasione")
                End If

                '10 stato 00 = stato inserimento
                If params.ContainsKey("statoOrdine") Then
                    OrdineTBindingSource.Current.row.item("statoOrdine") = params("statoOrdine")
                End If
            Else
                ' With no customer chosen there is no order to show.
                bLoaded = False
            End If
            Me.Enabled = True
        Else
            'carichiamo l'ordine
            rigaMax = OrdineDTableAdapter.GetMaxRiga(Me.numero)
            ' The header is filled first because Current.row is read right after for the customer
            ' and season.
            OrdineTTableAdapter.FillByPk(Me.ContactNetDS.OrdineT, numero)
            OrdineDTableAdapter.FillByNumeroOrdineT(Me.ContactNetDS.OrdineD, numero)
            OrdineD_TagliaColoreTA.FillByNumeroOrdineT(Me.ContactNetDS.OrdineD_TagliaColore, numero)
            Dim cliente As ContactNetDS.AnagraficaRow = AnagraficaManager.getAnagraficaRowByID(OrdineTBindingSource.Current.row.item("IDAnagrafica"))
            settaCampiAnagrafica(cliente, False)
            Me.settaAnnnoStagione(OrdineTBindingSource.Current.row.item("annoStagione"))
            SettaComboConsegna()
            'spedizione se esiste
            If Not IsDBNull(OrdineTBindingSource.Current.row.item("ID_Sped")) AndAlso (OrdineTBindingSource.Current.row.item("ID_Sped")) <> "" Then
                mccSpedizione.Value = New Guid(OrdineTBindingSource.Current.row.item("ID_Sped").ToString())
            End If
        End If

    End Sub
    Private Sub viewOrdine_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each combo gets the description list for its key and is bound to one column;
        ' cmbStatoOrdine uses Descrizione as both text and value.
        SetComboValueList(DescrizioneVarieManager.getDescrizioneByChiave("LISTINO"), "Descrizione", "Codice", cmbListino, OrdineTBindingSource, "IDListino")
        SetComboValueList(DescrizioneVarieManager.getDescrizioneByChiave("PAGAMENTO"), "Descrizione", "Codice", cmbPagamento, OrdineTBindingSource, "Pagamento")
        SetComboValueList(DescrizioneVarieManager.getDescrizioneByChiave("PROFILO"), "Descrizione", "Codice", cmbProfilo, AnagraficaBindingSource, "Profilo")
        SetComboValueList(DescrizioneVarieManager.getDescrizioneByChiave("SCONTO"), "Descrizione", "Codice", cmbSconto1, OrdineTBindingSource, "CodiceSconto1")
        SetComboValueList(DescrizioneVarieManager.getDescrizioneByChiave("SCONTO"), "Descrizione", "Codice", cmbSconto2, OrdineTBindingSource, "CodiceSconto2")
        SetComboValueList(DescrizioneVarieManager.getDescrizioneByChiave("SCONTO"), "Descrizione", "Codice", cmbSconto3, OrdineTBindingSource, "CodiceSconto3")
        SetComboValueList(DescrizioneVarieManager.getDescrizioneByChiave("SCONTO"), "Descrizione", "Codice", cmbSconto4, OrdineTBindingSource, "CodiceSconto4")
        SetComboValueList(DescrizioneVarieManager.getDescrizioneByChiave("STATO_ORDINE"), "Descrizione", "Descrizione", cmbStatoOrdine, OrdineTBindingSource, "StatoOrdine")
        SetComboValueList(DescrizioneVarieManager.getDescrizioneByChiave("AGENTE"), "Descrizione", "Codice", cmbAgente, OrdineTBindingSource, "Agente")
    End Sub


    Private Sub CodiceAnagraficaEditBox_ButtonClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CodiceAnagraficaEditBox.ButtonClick
        Dim dlgCliente As New frmDialogSceltaClienteStagione
        Dim cliente As DataRow
        ' The current season is passed to the dialog, and the chosen customer is applied with
        ' True, as on the create path.
        cliente = dlgCliente.seleziona(AnnoStagioneEditBox.Text).cliente
        settaCampiAnagrafica(cliente, True)
    End Sub

    Private Sub AnnoStagioneEditBox_ButtonClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnnoStagioneEditBox.ButtonClick
        Dim annoStagioneDialog As New frmAnnoStagioneDialog
        Dim annoStagione As String = annoStagioneDialog.getAnnoStagione(True)
        ' Whatever the season dialog returns is applied directly.
        settaAnnnoStagione(annoStagione)
    End Sub

    Private Sub DataDateTimePicker_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataDateTimePicker.ValueChanged
        'cerca nuova data consegna

        If AnnoStagioneEditBox.Text <> "" Then
            ' The picked date goes into the row now: the binding writes it only on validation, and
            ' the reset below would put the old one back.
            OrdineTBindingSource.Current.row.item("Data") = DataDateTimePicker.Value
            ' The candidate delivery date comes from the picked order date and the season part
            ' after "/".
            Dim nuovaDataConsegna As Date = OrdineManager.ValidaDataConsegna(Me.DataDateTimePicker.Value, Split(AnnoStagioneEditBox.Text, "/")(1))

            ' Only a later date triggers the update; an earlier one keeps the current delivery
            ' date.
            If nuovaDataConsegna > OrdineTBindingSource.Current.item("dataConsegna") Then
                frmMsgBox.MostraMessaggio("Attenzione la data consegna per tutte le righe verrà aggiornata a:" & Format(nuovaDataConsegna, "d"), frmMsgBox.tipoFinestra.Ok, frmMsgBox.defaultposition.Si)
                ' EndEdit commits pending header edits before the new date is written.
                OrdineTBindingSource.EndEdit()
                OrdineTBindingSource.Current.item("dataConsegna") = nuovaDataConsegna
                SettaComboConsegna()
                Dim i As Integer
                For i = 0 To OrdineDBindingSource.List.Count - 1
                    ' Every order line and its size/colour rows get the header's date as rebuilt from
                    ' the combos, not the date each line had before.
                    OrdineDBindingSource.Item(i).row.item("dataConsegna") = GetDataConsegna()
                    For Each rigaTaglia As ContactNetDS.OrdineD_TagliaColoreRow In OrdineDBindingSource.Item(i).row.GetOrdineD_TagliaColoreRows
                        rigaTaglia.DataConsegna = GetDataConsegna()
                    Next
                Next

            End If
            ' Both lists are refreshed in every case so controls show the row values written
            ' above.
            OrdineTBindingSource.ResetBindings(False)
            OrdineDBindingSource.ResetBindings(False)
        End If
    End Sub
    ''' <summary>
    ''' Year combo gets the date's year, month index is month minus 1, and day slot is 0 up to day
    ''' 10, 2 from day 20, else 1; e.g. day 15 of month 3 gives month index 2 and slot 1.
    ''' </summary>
    Private Sub SettaComboConsegna()
        'aggiusto gli elementi di dataconsegna
        Dim dataConsegna As Date = OrdineTBindingSource.Current.item("DataConsegna")
        cmbConsegnaAnno.Items.Clear()
        cmbConsegnaAnno.Items.Add(Format(dataConsegna, "yyyy"))
        cmbConsegnaAnno.SelectedIndex = 0
        cmbConsegnaMese.SelectedIndex = DateAndTime.Month(dataConsegna) - 1
        Dim giorno As Integer = Format(dataConsegna, "dd")
        Select Case giorno

            Case Is <= 10
                cmbConsegnaGiorno.SelectedIndex = 0
            Case Is >= 20
                cmbConsegnaGiorno.SelectedIndex = 2
            Case Else
                cmbConsegnaGiorno.SelectedIndex = 1
        End Select
        ' The row is overwritten with the date rebuilt from the combos, so the stored day becomes
        ' the one the chosen slot holds.
        OrdineTBindingSource.Current.row.item("dataConsegna") = GetDataConsegna()

    End Sub

    Private Function GetDataConsegna() As Date
        ' Year comes from the year combo text, month from the index plus 1, and day from the slot
        ' text, each converted implicitly.
        Dim val As New Date(cmbConsegnaAnno.Text, cmbConsegnaMese.SelectedIndex + 1, cmbConsegnaGiorno.Text)
        Return val
    End Function

    Private Sub GridEXListino_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GridEXListino.DoubleClick
        ' A double click with no current row does nothing.
        If GridEXListino.CurrentRow Is Nothing Then Exit Sub
        Dim rigaListino As DataRow = GridEXListino.CurrentRow.DataRow.row
        aggiungiArticolo(rigaListino.Item("Codice"), rigaListino.Item("linea"))
    End Sub

    Sub aggiungiArticolo(ByVal codiceArticolo As String, ByVal lineaArticolo As String)

        Dim articoloCampionario As ContactNetDS.Articoli_CampionarioRow = ArticoloManager.findCampionarioByPK(codiceArticolo, lineaArticolo)

        Dim taglieColorete As ContactNetDS.OrdineD_TagliaColoreDataTable
        ' The dialog gets the proposed line number rigaMax + 10, the season, order date and
        ' delivery date, and returns size/colour rows.
        taglieColorete = articoloDialog.seleziona(codiceArticolo, lineaArticolo, NumeroOrdineTTextBox.Text, rigaMax + 10, AnnoStagioneEditBox.Text, DataDateTimePicker.Value, GetDataConsegna(), Nothing)

        ' A line is added only when rows came back and the first row's qta is above zero.
        If Not taglieColorete Is Nothing AndAlso taglieColorete.Rows.Count > 0 AndAlso taglieColorete.Rows(0).Item("qta") > 0 Then
            ' The new line is taken from AddNew itself: Mono leaves Current on the first line.
            Dim nuovaRiga As DataRowView = OrdineDBindingSource.AddNew()
            Dim rigaOrdine As ContactNetDS.OrdineDRow = nuovaRiga.Row
            rigaOrdine.ID = Guid.NewGuid
            rigaOrdine.NumeroOrdineT = NumeroOrdineTTextBox.Text
            rigaOrdine.Riga = rigaMax + 10
            ' rigaMax advances only when a line is really created, so cancelled dialogs use up no
            ' number.
            rigaMax = rigaMax + 10
            preparaRigaOrdine(rigaOrdine, articoloCampionario)
            ' Quantity and gross value start at 0 because aggiornaRigaDaTaglie sums them from the
            ' size/colour rows.
            rigaOrdine.Qta = 0
            rigaOrdine.ValoreLordo = 0
            rigaOrdine.GroupIns = 0
            rigaOrdine.UserIns = frmMain.utenteCorrente.Nome
            rigaOrdine.DtaIns = Now
            ' Commits the new line before its size/colour rows are merged and totalled.
            nuovaRiga.EndEdit()
            aggiornaRigaDaTaglie(rigaOrdine, taglieColorete)

        End If
    End Sub

    ''' <summary>
    ''' Sets ChiaveColore to 1 on each row, merges the rows into the dataset, then rebuilds the
    ''' line: rows with Qta 3 and 5 and ValoreLordo 30 and 50 give Qta 8 and ValoreLordo 80, and
    ''' DataConsegna takes the last row's date. Returns False when the table is Nothing or empty.
    ''' </summary>
    Function aggiornaRigaDaTaglie(ByVal riga As ContactNetDS.OrdineDRow, ByVal tagliaColore As ContactNetDS.OrdineD_TagliaColoreDataTable) As Boolean
        If Not tagliaColore Is Nothing AndAlso tagliaColore.Rows.Count > 0 Then
            For Each rigatagliacolore As ContactNetDS.OrdineD_TagliaColoreRow In tagliaColore
                'chiave colore
                rigatagliacolore.ChiaveColore = 1
            Next
            ContactNetDS.OrdineD_TagliaColore.Merge(tagliaColore)
            riga.Qta = 0

            riga.ValoreLordo = 0
            For Each rigatagliacolore As ContactNetDS.OrdineD_TagliaColoreRow In tagliaColore
                riga.Qta += rigatagliacolore.Qta
                riga.ValoreLordo += rigatagliacolore.ValoreLordo
                riga.DataConsegna = rigatagliacolore.DataConsegna
            Next

            OrdineDBindingSource.EndEdit()
            OrdineDBindingSource.ResetBindings(False)
            ' Document totals are recomputed after the line changes.
            calcolaTotaliDocumento()
            Return True
        End If
        Return False
    End Function

End Class
End Namespace
