' Builds document lines from unfulfilled order or document lines and keeps the document's quantity
' and value totals in step. aggiungiRigaInevasa works out the residual quantity for each of 30
' size slots of a source line and lets the user confirm it in a selection dialog. It then adds a
' new document line, fills it through aggiornaRigaDaTaglie and writes the fulfilled quantity back
' to the source. aggiornaRigaDaTaglie re-sums the line and calls calcolaTotaliDocumento, which
' totals every live line into the current header and applies the discounts through calcolaSconto.
Namespace ContactNet
Partial Public Class viewDocumento
    Inherits viewBase

    ''' <summary>
    ''' Accepts either an order line (OrdineDRow) or a document line; any other row type is treated
    ''' as a document line and read through the numeroDocumentoT column.
    ''' </summary>
    Public Sub aggiungiRigaInevasa(ByVal dataRow As System.Data.DataRow)
        Dim dettaglioTaglia As New ContactNetDS.DocumentoD_TagliaColoreDataTable
        Dim dettaglioRow As System.Data.DataRow = Nothing
        Dim numeroTO As String = ""
        Dim rigaOrigine As Integer = 0
        Dim isDocumento As Boolean = False
        Try
            'conrollo se ordine o documento per sapere cosa fare
            If TypeOf (dataRow) Is ContactNetDS.OrdineDRow Then
                Dim TagliaColoreTA As New ContactNetDSTableAdapters.OrdineD_TagliaColoreTableAdapter
                ' The size/colour detail is looked up first in documentiEvasiDS, so a source line
                ' handled before is not reloaded from the database.
                dettaglioRow = documentiEvasiDS.OrdineD_TagliaColore.FindByNumeroOrdineTRiga(dataRow("numeroOrdineT"), dataRow("riga"))
                If dettaglioRow Is Nothing Then
                    ' ClearBeforeFill is set to False so the fill adds this one row and keeps the
                    ' details already held in the table.
                    TagliaColoreTA.ClearBeforeFill = False
                    TagliaColoreTA.FillByRigaPK(documentiEvasiDS.OrdineD_TagliaColore, dataRow("numeroOrdineT"), dataRow("riga"))
                    dettaglioRow = documentiEvasiDS.OrdineD_TagliaColore.FindByNumeroOrdineTRiga(dataRow("numeroOrdineT"), dataRow("riga"))
                End If
                numeroTO = dataRow("numeroOrdineT")

                isDocumento = False
            Else
                Dim TagliaColoreTA As New ContactNetDSTableAdapters.DocumentoD_TagliaColoreTableAdapter
                dettaglioRow = documentiEvasiDS.DocumentoD_TagliaColore.FindByNumeroDocumentoTRiga(dataRow("numeroDocumentoT"), dataRow("riga"))
                If dettaglioRow Is Nothing Then
                    TagliaColoreTA.ClearBeforeFill = False
                    TagliaColoreTA.FillByPK(documentiEvasiDS.DocumentoD_TagliaColore, dataRow("numeroDocumentoT"), dataRow("riga"))
                    dettaglioRow = documentiEvasiDS.DocumentoD_TagliaColore.FindByNumeroDocumentoTRiga(dataRow("numeroDocumentoT"), dataRow("riga"))
                End If
                numeroTO = dataRow("numeroDocumentoT")

                isDocumento = True
            End If


            rigaOrigine = dataRow("riga")
        Catch ex As System.Exception
            ' A failure here only shows a message; dettaglioRow may still be Nothing, and the
            ' check below then skips the rest of the method.
            frmMsgBox.mostraMessaggio("Attenzione riga origine  non trovata...:" & ex.Message, frmMsgBox.tipoFinestra.Ok, frmMsgBox.defaultposition.Si)
        End Try


        If dettaglioRow Is Nothing Then
            GoTo Errore
        End If

        ' Indexes 1 to 30 match the size columns Qta1..Qta30; index 0 is not used.
        Dim qtaResiduo(30) As Decimal
        ' For an invoice ("FAT" prefix) the residual starts from the invoiced quantity instead of
        ' the ordered one. For example, Qta3 = 10 and QtaEvasa3 = 4 leave 6 in slot 3.
        If Not NumeroDocumentoTTextBox.Text.StartsWith("FAT") Then
            For i = 1 To 30
                qtaResiduo(i) = fendalia.common.DbUtil.noNull(dettaglioRow("Qta" & i), 0) - fendalia.common.DbUtil.noNull(dettaglioRow("QtaEvasa" & i), 0)
            Next
        Else
            For i = 1 To 30
                qtaResiduo(i) = fendalia.common.DbUtil.noNull(dettaglioRow("QtaFattura" & i), 0) - fendalia.common.DbUtil.noNull(dettaglioRow("QtaEvasa" & i), 0)
            Next
        End If

        Dim DocumentoTC As New ContactNetDS.DocumentoD_TagliaColoreDataTable
        Dim dRow As ContactNetDS.DocumentoD_TagliaColoreRow = DocumentoTC.NewDocumentoD_TagliaColoreRow

        ' Copies every non-quantity column by name; a column the source row lacks throws, and the
        ' empty Catch skips just that column.
        For Each col As System.Data.DataColumn In Me.ContactNetDS.DocumentoD_TagliaColore.Columns
            Try
                If Not col.ColumnName.StartsWith("Qta") Then
                    dRow(col.ColumnName) = dettaglioRow(col.ColumnName)
                End If
            Catch ex As Exception

            End Try

        Next

        ' Only the residuals are carried over, so the dialog opens with what is still to be
        ' fulfilled rather than the original quantities.
        For i = 1 To 30
            dRow("Qta" & i) = qtaResiduo(i)
        Next

        dRow.ID = Guid.NewGuid
        ' The new line number is 10 above rigaMax; rigaMax itself only advances once the user
        ' confirms a quantity below.
        dRow.Riga = rigaMax + 10
        dRow.NumeroDocumentoT = NumeroDocumentoTTextBox.Text
        dRow.DataConsegna = dtpConsegna.Value
        ' Only for invoices whose source line has no gross value (a missing value counts as 0)
        ' does the code offer to price the sizes from the current season's price list.
        If NumeroDocumentoTTextBox.Text.StartsWith("FAT") AndAlso _
                fendalia.common.DbUtil.noNull(dataRow("ValoreLordo"), 0) = 0 Then
            If frmMsgBox.mostraMessaggio("Attenzione riga con valore 0, utilizzare i prezzi del listino attuale?", _
                                         frmMsgBox.tipoFinestra.SiNo, _
                                         frmMsgBox.defaultposition.Si) Then
                Dim articoloRow As ContactNetDS.Ar_ListiniRow = ArticoloManager.getArticoloListino(dataRow("codiceArticolo"), _
                                                                                                    dataRow("lineaArticolo"), _
                                                                                                    DescrizioneVarieManager.getAnnoStagioneCorrente())
                If Not articoloRow Is Nothing Then
                    Dim campRow As ContactNetDS.Articoli_CampionarioRow = ArticoloManager.findCampionarioByPK(dataRow("codiceArticolo"), _
                                                                                                               dataRow("lineaArticolo"))
                    Dim prezzo As Double = DocumentoManager.settaPrezziXTaglia(campRow, articoloRow, dRow, False)
                    dRow("valoreLordo") = prezzo
                Else
                    If Not frmMsgBox.mostraMessaggio("Attenzione l'articolo selezionato non ha un listino associato continuare?", _
                                                     frmMsgBox.tipoFinestra.SiNo, _
                                                     frmMsgBox.defaultposition.Si) Then
                        ' Returning here adds no line and leaves the source row untouched; the
                        ' dialog has not been created yet.
                        Return
                    End If

                End If

            End If
        End If
        DocumentoTC.Rows.Add(dRow)
        Dim dialogo As New frmDialogSceltaArticoloDocumento

        ' The dialog receives the prefilled residual row and returns the sizes the user confirmed,
        ' or Nothing.
        Dim DocumentoTaglia As ContactNetDS.DocumentoD_TagliaColoreDataTable = _
                dialogo.seleziona(dataRow("codiceArticolo"), _
                                    dataRow("lineaArticolo"), _
                                    NumeroDocumentoTTextBox.Text, _
                                    rigaMax + 10, _
                                    AnnoStagioneEditBox.Text, _
                                    DataDateTimePicker.Value, _
                                    dtpConsegna.Value, _
                                    DocumentoTC, _
                                    Nothing, _
                                    False, _
                                    False, _
                                    False)

        ' Only the first returned row's qta is checked; a zero quantity means nothing is added or
        ' fulfilled.
        If Not DocumentoTaglia Is Nothing AndAlso _
            DocumentoTaglia.Rows.Count > 0 AndAlso _
            DocumentoTaglia.Rows(0)("qta") > 0 Then
            ' The new line becomes the current one, which the lines below fill in.
            DocumentoDBindingSource.Position = DocumentoDBindingSource.IndexOf(DocumentoDBindingSource.AddNew())
            Dim row As ContactNetDS.DocumentoDRow = DocumentoDBindingSource.Current.row
            row.ID = Guid.NewGuid
            row.NumeroDocumentoT = NumeroDocumentoTTextBox.Text
            row.NumeroTOrigine = numeroTO
            row.RigaOrigine = rigaOrigine
            row.Riga = rigaMax + 10
            rigaMax += 10
            row.CodiceArticolo = dataRow("CodiceArticolo")
            row.LineaArticolo = dataRow("LineaArticolo")
            row.DescrizioneArticolo = dataRow("DescrizioneArticolo")
            ' Quantity and value start at 0 because aggiornaRigaDaTaglie re-sums them from the
            ' size rows.
            row.Qta = 0
            row.ValoreLordo = 0
            row.GroupIns = 0
            row.UserIns = frmMain.utenteCorrente.Nome
            row.DtaIns = Now


            aggiornaRigaDaTaglie(row, DocumentoTaglia)

            ' The quantity returned for the source detail and the chosen sizes becomes the source
            ' line's QtaEvasa.
            dataRow("QtaEvasa") = DocumentoManager.evadiRigaTagliaOrigine(dettaglioRow, DocumentoTaglia.Rows(0), False)
            ' A missing Qta is compared as 1, so such a line is marked EVASO only when exactly 1
            ' piece has been fulfilled.
            If fendalia.common.DbUtil.noNull(dataRow("QtaEvasa"), 0) = fendalia.common.DbUtil.noNull(dataRow("Qta"), 1) Then
                dataRow("StatoEvasione") = "EVASO"
            End If

        End If

        dialogo.Dispose()
Errore:

    End Sub


    ''' <summary>
    ''' Returns False and changes nothing when the size table is Nothing or empty; otherwise it
    ''' rebuilds the line and the document totals and returns True.
    ''' </summary>
    Public Function aggiornaRigaDaTaglie(ByVal riga As ContactNetDS.DocumentoDRow, ByVal tagliaColore As ContactNetDS.DocumentoD_TagliaColoreDataTable) As Boolean
        If Not tagliaColore Is Nothing AndAlso tagliaColore.Rows.Count > 0 Then
            ' Merging puts the size rows into the form's own table, which is where they are kept
            ' with the document.
            Me.ContactNetDS.DocumentoD_TagliaColore.Merge(tagliaColore)


            riga.Qta = 0
            riga.QtaFattura = 0
            riga.ValoreLordo = 0
            For Each t As ContactNetDS.DocumentoD_TagliaColoreRow In tagliaColore
                riga.Qta += fendalia.common.DbUtil.noNull(t.Qta, 0)
                riga.QtaFattura += fendalia.common.DbUtil.noNull(t.QtaFattura, 0)
                ' Invoices add up the net values of the sizes, while other document types add up
                ' the gross values. For example, sizes with net values 40 and 60 give an invoice
                ' line worth 100.
                If Me.tipoDocumentoRow.Codice = "FAT" Then
                    riga.ValoreLordo += fendalia.common.DbUtil.noNull(t.ValoreNetto, 0)
                Else
                    riga.ValoreLordo += fendalia.common.DbUtil.noNull(t.ValoreLordo, 0)
                End If
                ' When several sizes carry a delivery date, the last non-null one in the loop
                ' becomes the line's date.
                If Not t.IsDataConsegnaNull Then
                    riga.DataConsegna = t.DataConsegna
                End If
            Next

            ' Edits are committed before the totals are recomputed, so the new line values are
            ' included in the sums.
            Me.DocumentoDBindingSource.EndEdit()
            DocumentoDBindingSource.ResetBindings(False)
            calcolaTotaliDocumento()
        Else
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Recomputes the header totals from scratch on each call, so repeated calls give the same
    ''' result.
    ''' </summary>
    Public Sub calcolaTotaliDocumento()

        Dim totQta As Decimal = 0
        Dim totLordo As Decimal = 0
        Dim totQtaFattura As Decimal = 0

        For Each r As ContactNetDS.DocumentoDRow In Me.ContactNetDS.DocumentoD.Rows
            ' Deleted rows are skipped because reading their current values throws; they would
            ' also inflate the totals.
            If r.RowState <> DataRowState.Deleted Then
                totLordo += r.ValoreLordo
                totQta += r.Qta
                totQtaFattura += r.QtaFattura
            End If
        Next
        DocumentoTBindingSource.EndEdit()

        ' The totals are written to whichever header row is current in DocumentoTBindingSource.
        DocumentoTBindingSource.Current.row.item("TotalePezzi") = totQta
        DocumentoTBindingSource.Current.row.item("TotalePezziFattura") = totQtaFattura
        DocumentoTBindingSource.Current.row.item("TotaleValoreLordo") = totLordo
        DocumentoTBindingSource.Current.row.item("TotaleValoreNetto") = calcolaSconto(totLordo)


        DocumentoTBindingSource.ResetBindings(False)
    End Sub

    ''' <summary>
    ''' Replaces a null discount Sconto1..Sconto4 with 0 on the current header, so the calculation
    ''' always receives four numbers.
    ''' </summary>
    Public Sub azzeraSconto()
        For i As Integer = 1 To 4
            If IsDBNull(DocumentoTBindingSource.Current.row.item("Sconto" & i)) Then
                DocumentoTBindingSource.Current.row.item("Sconto" & i) = 0
            End If

        Next
    End Sub

    ''' <summary>
    ''' Normalises the discounts first, then applies all four to valore through
    ''' OrdineManager.calcolaSconto.
    ''' </summary>
    Public Function calcolaSconto(ByVal valore As Decimal) As Decimal
        azzeraSconto()
        Return OrdineManager.calcolaSconto(valore, DocumentoTBindingSource.Current.row.item("Sconto1"), DocumentoTBindingSource.Current.row.item("Sconto2"), DocumentoTBindingSource.Current.row.item("Sconto3"), DocumentoTBindingSource.Current.row.item("Sconto4"))
    End Function
    ''' <summary>
    ''' Copies only the article's code, line and description; quantities and values are left as they
    ''' are.
    ''' </summary>
    Public Sub preparaRigaDocumento(ByVal riga As ContactNetDS.DocumentoDRow, ByVal articolo As ContactNetDS.Articoli_CampionarioRow)
        riga.CodiceArticolo = articolo.Codice
        riga.LineaArticolo = articolo.Linea
        riga.DescrizioneArticolo = articolo.Descrizione

    End Sub

End Class
End Namespace
