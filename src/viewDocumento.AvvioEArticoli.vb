' Sets up the document form, either opening a new document when no number is passed or loading an
' existing one, then fills the side grid with the customer's open lines. A new document gets its
' number from a counter and default dates and discounts. It gets a customer and season from a
' dialog, or fixed values in model mode, and leftover parameters are copied into header columns.
' An existing document is filled by number into the header, detail, size/colour and sample-article
' tables. Load binds the lookup combos, and adding an article appends a detail line numbered in
' steps of 10 from rigaMax and filled from the size dialog's result.
Imports ContactNet

Namespace ContactNet
Partial Public Class viewDocumento
    Inherits ContactNet.viewBase

    Public Overrides Sub start(ByVal params As System.Collections.Hashtable)

        ' The image path is read per current user before the base start runs, with an empty
        ' default.
        pathImg = SettingsManager.ReadSetting("SETTINGS", "PathImmagini", "", frmMain.utenteCorrente.Nome)

        MyBase.start(params)
        ' When no type is passed, tipoDocumentoRow is set later only on the existing-document
        ' path, from the loaded header.
        If params.ContainsKey("tipo") Then tipoDocumentoRow = DocumentoManager.getTipoDocumentoByPK(params.Item("tipo"))

        numero = params.Item("numero")

        ' Only the key's presence matters; its value is never read.
        If params.ContainsKey("modello") Then bProceduraModello = True

        ' Removing the key afterwards keeps the loop that copies parameters into header columns
        ' from writing it.
        If params.ContainsKey("hideCmdView") Then
            cmdViewMain.DockStyle = Janus.Windows.UI.CommandBars.BarsDockStyle.Floating
            cmdViewMain.Close()

            params.Remove("hideCmdView")
        End If

        Application.DoEvents()

        If numero = "" Then
            ' The form stays disabled while the dialog runs and is re-enabled after both outcomes.
            Me.Enabled = False
            Dim dlg As New frmDialogSceltaClienteStagione
            Dim result As frmDialogSceltaClienteStagione.Risultato

            If Not bProceduraModello Then
                result = dlg.seleziona("")
            Else
                ' Model mode skips the dialog with a fixed customer and "/CAMP" season, and shows
                ' propagate instead of the save commands.
                result = New frmDialogSceltaClienteStagione.Risultato
                result.cliente = AnagraficaManager.getAnagraficaRowByCodice(codiceAnagraficaConverse)
                result.stagione = "/CAMP"
                cmdSalva.Visible = Janus.Windows.UI.InheritableBoolean.False
                cmdSalvaChiudi.Visible = Janus.Windows.UI.InheritableBoolean.False
                cmdPropaga.Visible = Janus.Windows.UI.InheritableBoolean.True
            End If

            If Not result.cliente Is Nothing Then
                ' The counter key joins the prefix with the type, so a type "X" reads counter
                ' "Documenti_X".
                numero = ContatoreManager.GetContatore("Documenti_" & params.Item("tipo"))

                ' AddNew makes the new header row current, and every Current.row access below
                ' writes to it.
                Me.DocumentoTBindingSource.AddNew()

                Me.NumeroDocumentoTTextBox.Text = numero

                DocumentoTBindingSource.Current.row.item("numeroDocumentoT") = numero
                DocumentoTBindingSource.Current.row.item("data") = Now
                ' The delivery date picker is bound to this field and takes no null; the valid
                ' date is set below, once the season is known.
                DocumentoTBindingSource.Current.row.item("dataConsegna") = Now
                DocumentoTBindingSource.Current.row.CodiceSconto1 = 0
                DocumentoTBindingSource.Current.row.CodiceSconto2 = 0
                DocumentoTBindingSource.Current.row.CodiceSconto3 = 0
                DocumentoTBindingSource.Current.row.CodiceSconto4 = 0


                settaAnnnoStagione(result.stagione)

                settaCampiAnagrafica(result.cliente, True)

                ' Split on "/" takes the second part, so a text "A/B" passes "B"; a text with no
                ' slash leaves index 1 out of range.
                Dim dataConsegna As Date = OrdineManager.ValidaDataConsegna(Now, Split(Me.AnnoStagioneEditBox.Text, "/")(1))

                DocumentoTBindingSource.Current.row.item("dataConsegna") = dataConsegna

                ' Every remaining parameter, "tipo" and "modello" included when present, is
                ' written to the header column of the same name, so each key must name a column.
                For Each key As String In params.Keys
                    If key <> "numero" Then
                        DocumentoTBindingSource.Current.row.item(key) = params.Item(key)
                    End If
                Next

                ' Values were set straight on the row, so the bound controls are refreshed here to
                ' show them.
                DocumentoTBindingSource.ResetBindings(False)
            Else
                ' With no customer chosen, bLoaded is cleared, which skips filling the open-lines
                ' grid below.
                bLoaded = False

            End If
            Me.Enabled = True
        Else

            Dim ArticoliCampionarioTA As New ContactNetDSTableAdapters.Articoli_CampionarioTableAdapter

            ' rigaMax is read first so new lines get numbers above the existing ones.
            Me.rigaMax = DocumentoDTableAdapter.getMaxRiga(Me.numero)

            Me.DocumentoTTableAdapter.FillByPK(Me.ContactNetDS.DocumentoT, numero)
            Me.DocumentoDTableAdapter.FillByNumeroDocumentoT(Me.ContactNetDS.DocumentoD, numero)
            Me.DocumentoD_TagliaColoreTA.FillByNumeroDocumentoT(Me.ContactNetDS.DocumentoD_TagliaColore, numero)
            ArticoliCampionarioTA.FillByNumeroDocumento(Me.ContactNetDS.Articoli_Campionario, numero)

            ' Rows(0) needs the fill to have found the header, and the type stored there replaces
            ' any passed type.
            Me.tipoDocumentoRow = DocumentoManager.getTipoDocumentoByPK(Me.ContactNetDS.DocumentoT.Rows(0).Item("tipo"))

            settaCampiAnagrafica(AnagraficaManager.getAnagraficaRowByID(DocumentoTBindingSource.Current.row.item("IDAnagrafica")), False)
            settaAnnnoStagione(DocumentoTBindingSource.Current.row.item("annoStagione"))

            ' A null or empty ID_Sped leaves the shipping combo as it is; otherwise the text is
            ' parsed as a Guid.
            If Not DocumentoTBindingSource.Current.row.item("ID_Sped") Is DBNull.Value Then
                If DocumentoTBindingSource.Current.row.item("ID_Sped") <> "" Then
                    mccSpedizione.Value = New Guid(DocumentoTBindingSource.Current.row.item("ID_Sped").ToString)
                End If
            End If
        End If

        GridEXDocAperti.DataSource = documentiInevasiBindindSource
        ' The grid's source is always set, but it is filled only when loading succeeded and a type
        ' is known.
        If bLoaded Then
            If Not tipoDocumentoRow Is Nothing Then
                ' "ORD" switches the grid to the order layout and OrdineD lines; any other value
                ' is passed as the type argument of the DocumentoD query.
                If tipoDocumentoRow.FiltroAltriDocumenti = "ORD" Then 'Ordini da evadere
                    GridEXDocAperti.CurrentLayout = GridEXDocAperti.Layouts("ordini")
                    documentiInevasiBindindSource.DataSource = documentiEvasiDS
                    documentiInevasiBindindSource.DataMember = "OrdineD"
                    OrdineDTableAdapter.FillByAnagraficaAndDaEvadere(documentiEvasiDS.OrdineD, DocumentoTBindingSource.Current.row.IDAnagrafica)
                Else
                    GridEXDocAperti.CurrentLayout = GridEXDocAperti.Layouts("documenti")
                    documentiInevasiBindindSource.DataSource = documentiEvasiDS
                    documentiInevasiBindindSource.DataMember = "DocumentoD"
                    DocumentoDTableAdapter.FillByAnagraficaAndDaFatturareAndTipoAndNoArchiviato(documentiEvasiDS.DocumentoD, DocumentoTBindingSource.Current.row.IDAnagrafica, tipoDocumentoRow.FiltroAltriDocumenti)
                End If
                If Not GridEXDocAperti.CurrentLayout Is Nothing Then
                    GridEXDocAperti.CurrentLayout.DataSource = documentiInevasiBindindSource
                End If
            End If
        End If
        ' The handler is run once by hand with Nothing arguments to apply its list-changed logic
        ' after loading.
        DocumentoDBindingSource_ListChanged(Nothing, Nothing)
    End Sub
    Private Sub viewDocumento_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Each combo gets its list from a lookup key and binds to a header or customer column.
        SetComboValueList(DescrizioneVarieManager.getDescrizioneByChiave("LISTINO"), "Descrizione", "Codice", Me.cmbListino, DocumentoTBindingSource, "IDListino")
        SetComboValueList(DescrizioneVarieManager.getDescrizioneByChiave("PAGAMENTO"), "Descrizione", "Codice", Me.cmbPagamento, DocumentoTBindingSource, "Pagamento")
        SetComboValueList(DescrizioneVarieManager.getDescrizioneByChiave("PROFILO"), "Descrizione", "Codice", Me.cmbProfilo, Me.AnagraficaBindingSource, "Profilo")
        SetComboValueList(DocumentoManager.getCausaliMagazzino, "Descrizione", "Codice", Me.cmbCausale, Me.DocumentoTBindingSource, "Causale")
        SetComboValueList(DescrizioneVarieManager.getDescrizioneByChiave("SCONTO"), "Descrizione", "Codice", Me.cmbSconto1, Me.DocumentoTBindingSource, "CodiceSconto1")
        SetComboValueList(DescrizioneVarieManager.getDescrizioneByChiave("SCONTO"), "Descrizione", "Codice", Me.cmbSconto2, Me.DocumentoTBindingSource, "CodiceSconto2")
        SetComboValueList(DescrizioneVarieManager.getDescrizioneByChiave("SCONTO"), "Descrizione", "Codice", Me.cmbSconto3, Me.DocumentoTBindingSource, "CodiceSconto3")
        SetComboValueList(DescrizioneVarieManager.getDescrizioneByChiave("SCONTO"), "Descrizione", "Codice", Me.cmbSconto4, Me.DocumentoTBindingSource, "CodiceSconto4")

        ' The status combos use Descrizione as both display and value, so the column stores the
        ' text itself.
        SetComboValueList(DescrizioneVarieManager.getDescrizioneByChiave("STATO_DOCUMENTO"), "Descrizione", "Descrizione", Me.cmbStato, Me.DocumentoTBindingSource, "Stato")
        SetComboValueList(DescrizioneVarieManager.getDescrizioneByChiave("STATO_EVASIONE_DOCUMENTO"), "Descrizione", "Descrizione", Me.cmbStatoEvasione, Me.DocumentoTBindingSource, "StatoEvasione")
        SetComboValueList(DescrizioneVarieManager.getDescrizioneByChiave("AGENTE"), "Descrizione", "Codice", Me.cmbAgente, Me.DocumentoTBindingSource, "Agente")
    End Sub


    Private Sub CodiceAnagraficaEditBox_ButtonClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles CodiceAnagraficaEditBox.ButtonClick
        Dim dlg As New frmDialogSceltaClienteStagione
        Dim result As DataRow
        ' Only the chosen customer is used; any season picked in the dialog is ignored.
        result = dlg.seleziona(AnnoStagioneEditBox.Text).Cliente
        settaCampiAnagrafica(result, True)
    End Sub

    Private Sub AnnoStagioneEditBox_ButtonClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles AnnoStagioneEditBox.ButtonClick
        Dim dialogAnn As New frmAnnoStagioneDialog

        Dim annoStagione As String

        annoStagione = dialogAnn.getAnnoStagione(True)
        settaAnnnoStagione(annoStagione)
    End Sub


    Private Sub GridEXListino_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridEXListino.DoubleClick
        ' Nothing happens when no row is selected.
        If GridEXListino.CurrentRow Is Nothing Then Exit Sub
        Dim row As DataRow
        row = GridEXListino.CurrentRow.DataRow.row

        Me.aggiungiArticolo(row.Item("Codice"), row.Item("linea"))
    End Sub


    Public Sub aggiungiArticolo(ByVal codiceArticolo As String, ByVal lineaArticolo As String)

        ' The article row is looked up before the dialog and later passed to preparaRigaDocumento.
        Dim articolo As ContactNetDS.Articoli_CampionarioRow = ArticoloManager.findCampionarioByPK(codiceArticolo, lineaArticolo)

        Dim dlgArt As New frmDialogSceltaArticoloDocumento
        Dim taglieResult As ContactNetDS.DocumentoD_TagliaColoreDataTable

        ' The dialog is given the line number rigaMax + 10, the same number the new line gets
        ' below.
        taglieResult = dlgArt.seleziona(codiceArticolo, lineaArticolo, NumeroDocumentoTTextBox.Text, Me.rigaMax + 10, AnnoStagioneEditBox.Text, DataDateTimePicker.Value, Me.dtpConsegna.Value, Nothing, Nothing, False, False, False)

        If Not taglieResult Is Nothing AndAlso taglieResult.Rows.Count > 0 Then
            ' With OrElse the confirmation appears only when the first row's quantity is not
            ' positive.
            If taglieResult.Rows(0).Item("qta") > 0 OrElse frmMsgBox.MostraMessaggio("Attenzione riga con nessuna quantità, Continuare?", frmMsgBox.tipoFinestra.SiNo, frmMsgBox.defaultposition.Si) Then

                ' The new line becomes the current one, which the lines below fill in.
                DocumentoDBindingSource.Position = DocumentoDBindingSource.IndexOf(DocumentoDBindingSource.AddNew())

                Dim row As ContactNetDS.DocumentoDRow

                row = DocumentoDBindingSource.Current.row

                row.ID = System.Guid.NewGuid
                row.NumeroDocumentoT = NumeroDocumentoTTextBox.Text
                ' With rigaMax 30 the line becomes 40 and rigaMax moves to 40, so the next article
                ' gets 50.
                row.Riga = Me.rigaMax + 10
                rigaMax = rigaMax + 10

                preparaRigaDocumento(row, articolo)
                ' Quantity and gross value are zeroed after preparaRigaDocumento, then
                ' aggiornaRigaDaTaglie fills the line from the size table.
                row.Qta = 0
                row.ValoreLordo = 0
                row.GroupIns = 0
                row.UserIns = frmMain.utenteCorrente.Nome
                row.DtaIns = Now
                aggiornaRigaDaTaglie(row, taglieResult)

            End If
        End If
        ' The dialog is disposed whether or not a line was added.
        dlgArt.Dispose()
    End Sub
End Class
End Namespace
