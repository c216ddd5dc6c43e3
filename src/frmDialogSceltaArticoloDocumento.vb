' Implements a modal dialog for entering quantities per size and colour for one article on a
' document line. `seleziona` stores its arguments in the form's fields and loads the article and
' its price list. It then calls `loadGridTagliaColore` to build the grid columns and rows, and
' blocks on `ShowDialog`. After the dialog closes it aligns and totals the invoice quantities, and
' it returns the form's own `DocumentoD_TagliaColore` table only when the user pressed OK. While
' the dialog is open, cell edits, the copy/paste buttons and the show-all-sizes command work on
' the grid's current row and rely on the fields that `seleziona` set before showing.
Imports ContactNet.fendalia.common

Namespace ContactNet
Public Class frmDialogSceltaArticoloDocumento

    ''' <summary>
    ''' Arguments of `seleziona`, kept as fields because the grid loader, the row preparation and
    ''' the event handlers read them after `seleziona` has passed control to `ShowDialog`.
    ''' </summary>
    Dim codiceArticolo As String
    Dim lineaArticolo As String
    Dim numeroDocumentoT As String
    Dim riga As Integer
    Dim data As Date
    Dim dataConsegnaOrdine As Date
    Dim annoStagione As String
    ''' <summary>
    ''' Rows supplied by the caller; when it holds rows they replace the grid contents instead of
    ''' rows read from the database.
    ''' </summary>
    Dim tagliaColoreDt As ContactNetDS.DocumentoD_TagliaColoreDataTable
    ''' <summary>
    ''' When set, the size columns get `EditType` 0 and the multiplier column becomes editable and
    ''' yellow; `applicaMoltiplicatore` reads `QtaTaglia1` to `QtaTaglia30` from it.
    ''' </summary>
    Dim package As ContactNetDS.PackageRow
    ''' <summary>
    ''' True means the `QtaFattura` columns are edited directly and are never overwritten from
    ''' `Qta`.
    ''' </summary>
    Dim bModificaQtaFattura As Boolean
    ''' <summary>
    ''' Kept so the show-all-sizes command can call `loadGridTagliaColore` again with the same
    ''' quantities.
    ''' </summary>
    Dim qtaarray() As Decimal
    ''' <summary>
    ''' Clipboard for copy/paste: 30 elements, where index i holds size i+1.
    ''' </summary>
    Dim qtaClip(29) As Decimal
    ''' <summary>
    ''' Set by `seleziona` from the first row found for the code and line; every grid and row
    ''' routine reads its size limits.
    ''' </summary>
    Dim articolo As ContactNetDS.Articoli_CampionarioRow
    Dim articoloCampionarioTA As New ContactNetDSTableAdapters.Articoli_CampionarioTableAdapter
    ''' <summary>
    ''' Stays Nothing when no single price list row is found and none is picked, in which case
    ''' prices show and store as 0.
    ''' </summary>
    Dim articoloListino As ContactNetDS.Ar_ListiniRow
    Dim articoloListinoTA As New ContactNetDSTableAdapters.Ar_ListiniTableAdapter

    Private Sub OK_Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click

        'verifico che almeno una qta sia diversa da null  
        If Not gridScelta.CurrentRow Is Nothing AndAlso Not IsDBNull(gridScelta.CurrentRow.Cells("Qta").Value) Then
            ' Only the current row's total `Qta` cell is tested, so OK is accepted whenever that
            ' cell is not null.
            Me.DialogResult = Windows.Forms.DialogResult.OK
            ' Commits the pending edit to the data table before closing, so the loop after
            ' `ShowDialog` in `seleziona` sees the final values.
            DocumentoD_TagliaColoreBindingSource.EndEdit()
            gridScelta.UpdateData()
            Me.Close()
        Else
            frmMsgBox.MostraMessaggio("Attenzione selezionare almeno una quantità!", frmMsgBox.tipoFinestra.Ok, frmMsgBox.defaultposition.Si)
        End If

    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Any result other than OK makes `seleziona` return Nothing.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Public Function seleziona(ByVal codiceArticolo As String, ByVal lineaArticolo As String, ByVal numeroOrdine As String, ByVal riga As Integer, _
                                 ByVal annoStagione As String, ByVal data As Date, ByVal dataConsegna As Date, Optional ByVal rigaTG As ContactNetDS.DocumentoD_TagliaColoreDataTable = Nothing, Optional ByVal qtaArray() As Decimal = Nothing, Optional ByVal bReadOnly As Boolean = False, Optional ByVal bModificaQtaFattura As Boolean = False, Optional ByVal bPrezzoObbligatorio As Boolean = False) As ContactNetDS.DocumentoD_TagliaColoreDataTable
        ' These must be set before `loadGridTagliaColore` runs, because it and
        ' `preparaRigaTagliaColore` read the fields rather than parameters.
        Me.codiceArticolo = codiceArticolo
        Me.lineaArticolo = lineaArticolo
        Me.numeroDocumentoT = numeroOrdine
        Me.riga = riga
        Me.data = data
        Me.dataConsegnaOrdine = dataConsegna
        Me.annoStagione = annoStagione
        Me.tagliaColoreDt = rigaTG
        Me.bModificaQtaFattura = bModificaQtaFattura
        Me.qtaarray = qtaArray

        Dim articoloDT = New ContactNetDS.Articoli_CampionarioDataTable
        articoloCampionarioTA.FillByCodiceLinea(articoloDT, codiceArticolo, lineaArticolo)
        ' Read-only mode disables the whole grid, so none of the edit handlers can fire.
        gridScelta.Enabled = Not bReadOnly
        If bReadOnly Then
            Me.Text = "RIGA IN SOLA LETTURA"
        End If
        If articoloDT.Rows.Count > 0 Then
            articolo = articoloDT.Rows(0)
            Dim articoloLisitnoDT = New ContactNetDS.Ar_ListiniDataTable
            articoloListinoTA.FillByCodiceLineaAnnoStagione(articoloLisitnoDT, codiceArticolo, lineaArticolo, annoStagione)
            ' A price list row is used directly only when exactly one row exists for the season;
            ' zero or several rows fall through to the temporary price list lookup.
            If articoloLisitnoDT.Rows.Count = 1 Then
                articoloListino = articoloLisitnoDT.Rows(0)
            Else
                ' The temporary row is only tested, not used: when it is missing and a price is
                ' mandatory, the user picks a price list in another dialog, and otherwise
                ' `articoloListino` is left as it was.
                Dim TMPListinoRow As ContactNetDS.Ar_Listini_tmpRow = ArticoloManager.getArticoloListinoTMP(codiceArticolo, lineaArticolo, annoStagione)
                If TMPListinoRow Is Nothing And bPrezzoObbligatorio Then
                    articoloListino = frmDialogSceltaListinoArticolo.seleziona(articolo)
                End If

            End If

            loadGridTagliaColore(bModificaQtaFattura, qtaArray)

            ' Blocks until OK or Cancel closes the form; the code below then runs whatever the
            ' result.
            Me.ShowDialog()
        Else
            frmMsgBox.MostraMessaggio("Attenzione articolo non trovato..", frmMsgBox.tipoFinestra.Ok, frmMsgBox.defaultposition.Si)
            ' When the article is not found the dialog is never shown.
            Return Nothing
        End If

        Dim rigaDoc As ContactNetDS.DocumentoD_TagliaColoreRow
        ' Each row is processed even after Cancel. Example outside invoice mode: Qta3=5 and
        ' QtaFattura3 null gives QtaFattura3=5. In invoice mode the stored `QtaFattura` values are
        ' kept, and nulls count as 0 in the total.
        For Each rigaDoc In Me.ContactNetDS.DocumentoD_TagliaColore.Rows
            Dim qtaT, qtaCT As Decimal
            qtaT = 0
            For i As Integer = 1 To 30

                'nel caso di un D.d.T (bModificaQtaFattura = True) la qta fattura corretta è gia memorizzata nel DB 
                If DbUtil.noNull(rigaDoc("Qta" & i), 0) <> DbUtil.noNull(rigaDoc("QtaFattura" & i), 0) Then
                    If Not bModificaQtaFattura Then
                        rigaDoc("QtaFattura" & i) = DbUtil.noNull(rigaDoc("Qta" & i), 0)
                    End If
                End If
                qtaT += DbUtil.noNull(rigaDoc("QtaFattura" & i), 0)
            Next
            ' The row's `QtaFattura` total is rebuilt from the 30 per-size values, so it matches
            ' them even for rows the user never touched.
            rigaDoc.QtaFattura = qtaT

        Next

        If Me.DialogResult = Windows.Forms.DialogResult.OK Then

            ' This is the form's own dataset table, holding every row shown, not only the edited
            ' ones.
            Return Me.ContactNetDS.DocumentoD_TagliaColore
        Else
            Return Nothing
        End If


    End Function

    ''' <summary>
    ''' The current row's totals are refreshed when shown and on each activation, so rows loaded
    ''' or merged before ShowDialog show consistent totals.
    ''' </summary>
    Private Sub frmDialogSceltaArticoloDocumento_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated, MyBase.Shown
        calcolaQtaTotale()
    End Sub

    ''' <summary>
    ''' Builds the size columns from the article's size set, then, unless all sizes are requested,
    ''' fills the rows and the colour list. It can run again from the show-all command.
    ''' </summary>
    Private Sub loadGridTagliaColore(ByVal bModificaQtaFattura As Boolean, Optional ByVal qtaArray() As Decimal = Nothing, Optional ByVal bMostraTutteLeTaglie As Boolean = False)

        Dim quantita As String = "Qta"

        ' Invoice mode formats the `QtaFattura` column family instead of `Qta`; the other family
        ' keeps its designer settings.
        If bModificaQtaFattura Then
            quantita = "QtaFattura"
        End If

        ' Every row of the size table rewrites all 30 captions, so with several rows the last
        ' one's captions remain.
        Dim tagliaDt = ArticoloManager.getTaglieArticolo(articolo.Taglie)
        For Each rigaT As ContactNetDS.TaglieRow In tagliaDt.Rows
            For i As Integer = 1 To 30
                ' All size columns are hidden and their captions reset first; the range loop below
                ' shows the wanted ones. The reset also stops the price suffixes from being
                ' appended twice on a repeated call.
                gridScelta.RootTable.Columns(quantita & i).Visible = False
                gridScelta.RootTable.Columns(quantita & i).Caption = rigaT("Taglia" & i)
                gridScelta.RootTable.Columns(quantita & i).WordWrap = True
                gridScelta.RootTable.Columns(quantita & i).MaxLines = 2
                gridScelta.RootTable.Columns(quantita & i).HeaderAlignment = 2
                gridScelta.RootTable.Columns(quantita & i).TextAlignment = 2
                gridScelta.RootTable.Columns(quantita & i).HeaderStyle.FontSize = 7
                gridScelta.RootTable.Columns(quantita & i).FormatMode = 1
                gridScelta.RootTable.Columns(quantita & i).FormatString = "n1"
                If Not (package Is Nothing) Then
                    gridScelta.RootTable.Columns(quantita & i).EditType = 0
                End If

            Next
        Next

        ' The multiplier column is read-only and white unless `package` is set.
        gridScelta.RootTable.Columns("moltiplicatore").Width = 55
        gridScelta.RootTable.Columns("moltiplicatore").FormatString = ""
        gridScelta.RootTable.Columns("moltiplicatore").HeaderAlignment = 2
        gridScelta.RootTable.Columns("moltiplicatore").HeaderStyle.FontSize = 7
        gridScelta.RootTable.Columns("moltiplicatore").EditType = 0
        gridScelta.RootTable.Columns("moltiplicatore").CellStyle.BackColor = Color.White
        gridScelta.RootTable.Columns("moltiplicatore").HeaderAlignment = 2
        gridScelta.RootTable.Columns("moltiplicatore").TextAlignment = 2
        gridScelta.RootTable.Columns("moltiplicatore").FormatString = "n1"
        If Not (package Is Nothing) Then
            gridScelta.RootTable.Columns("moltiplicatore").EditType = 1
            gridScelta.RootTable.Columns("moltiplicatore").CellStyle.BackColor = Color.Yellow
        End If

        gridScelta.RootTable.Columns(quantita).Width = 55
        gridScelta.RootTable.Columns(quantita).FormatString = ""
        gridScelta.RootTable.Columns(quantita).HeaderAlignment = 2
        gridScelta.RootTable.Columns(quantita).TextAlignment = 2
        gridScelta.RootTable.Columns(quantita).HeaderStyle.FontSize = 7
        gridScelta.RootTable.Columns(quantita).FormatString = "n1"

        ' The colour codes display through a value list that is filled at the end of this method.
        gridScelta.RootTable.Columns("colore").HasValueList = True

        'carreco le taglie del singolo articolo fra TaglieMin e TagliaMax
        ' Normally only sizes TagliaMin to TagliaMax are shown, while "show all sizes" shows 1 to
        ' 30. The check below skips limits that fall outside the 30 size columns.
        For i As Integer = IIf(bMostraTutteLeTaglie, 1, articolo.TagliaMin) To IIf(bMostraTutteLeTaglie, 30, articolo.TagliaMax)
            If i >= 1 And i <= 30 Then
                gridScelta.RootTable.Columns(quantita & i).Visible = True
                gridScelta.RootTable.Columns(quantita & i).Width = 55

                ' Price bands: TagliaMin to TagliaMaxPrezzo1 is band 1, then up to
                ' TagliaMaxPrezzo2 is band 2, then up to TagliaMaxPrezzo3 is band 3. Example: Min
                ' 1, limits 4, 6 and 8 put size 5 in band 2, and its caption gets band 2's price
                ' appended as " (price)".
                If i >= articolo.TagliaMin And i <= articolo.TagliaMaxPrezzo1 Then

                    'visualizzo il prezzo se esiste
                    If Not articoloListino Is Nothing Then
                        ' Band 1 treats a null `PrezzoFascia1` as 0; bands 2 and 3 read the typed
                        ' properties directly.
                        gridScelta.RootTable.Columns(quantita & i).Caption &= "  (" & Format(IIf(IsDBNull(articoloListino("PrezzoFascia1")), 0, articoloListino("PrezzoFascia1")), "Standard") & ")"

                    End If
                    ' In invoice mode every band gets the same `FormatFattura` style instead of
                    ' its band colour.
                    If Not bModificaQtaFattura Then
                        gridScelta.RootTable.Columns(quantita & i).CellStyle = gridScelta.FormatStyles.Item("FasciaPrezzo1")
                    Else

                        gridScelta.RootTable.Columns(quantita & i).CellStyle = gridScelta.FormatStyles.Item("FormatFattura")
                    End If

                End If
                If i > articolo.TagliaMaxPrezzo1 And i <= articolo.TagliaMaxPrezzo2 Then

                    If Not articoloListino Is Nothing Then
                        gridScelta.RootTable.Columns(quantita & i).Caption &= "  (" & Format(articoloListino.PrezzoFascia2, "Standard") & ")"

                    End If
                    If Not bModificaQtaFattura Then
                        gridScelta.RootTable.Columns(quantita & i).CellStyle = gridScelta.FormatStyles.Item("FasciaPrezzo2")
                    Else

                        gridScelta.RootTable.Columns(quantita & i).CellStyle = gridScelta.FormatStyles.Item("FormatFattura")
                    End If

                End If
                If i > articolo.TagliaMaxPrezzo2 And i <= articolo.TagliaMaxPrezzo3 Then

                    If Not articoloListino Is Nothing Then
                        gridScelta.RootTable.Columns(quantita & i).Caption &= "  (" & Format(articoloListino.PrezzoFascia3, "Standard") & ")"

                    End If
                    If Not bModificaQtaFattura Then
                        gridScelta.RootTable.Columns(quantita & i).CellStyle = gridScelta.FormatStyles.Item("FasciaPrezzo3")
                    Else

                        gridScelta.RootTable.Columns(quantita & i).CellStyle = gridScelta.FormatStyles.Item("FormatFattura")
                    End If

                End If
            End If
            ' Sizes above TagliaMax are reached only in show-all mode, and they get `FontItalic`
            ' set to mark them as outside the article's range.
            If i > articolo.TagliaMax Then
                gridScelta.RootTable.Columns(quantita & i).CellStyle.FontItalic = 2
            End If

        Next

        ' Showing all sizes changes only the columns: the rows, their typed quantities and the
        ' colour list stay as loaded.
        If bMostraTutteLeTaglie Then
            Return
        End If

        ' Because show-all mode returns above, the colour list is filled once per dialog and gets
        ' no duplicate entries.
        Dim IValuelistColore As Janus.Windows.GridEX.GridEXValueListItemCollection
        IValuelistColore = gridScelta.RootTable.Columns("colore").ValueList


        ' Caller rows take priority: the table is cleared, then merged, so nothing stays from an
        ' earlier load. Otherwise the rows are read by document number and line.
        If tagliaColoreDt Is Nothing OrElse tagliaColoreDt.Rows.Count = 0 Then
            DocumentoD_TagliaColoreTableAdapter.FillByPK(Me.ContactNetDS.DocumentoD_TagliaColore, numeroDocumentoT, riga)

        Else
            Me.ContactNetDS.DocumentoD_TagliaColore.Clear()
            Me.ContactNetDS.DocumentoD_TagliaColore.Merge(tagliaColoreDt)
        End If

        Dim newRiga As ContactNetDS.DocumentoD_TagliaColoreRow

        ' A line with no stored rows gets one new row per article colour, with Sequenza 10, 20, 30
        ' and so on.
        If Me.ContactNetDS.DocumentoD_TagliaColore.Rows.Count = 0 Then
            Dim colori As ContactNetDS.Ar_Colori_CampionarioDataTable = ArticoloManager.getColoriArticoloCampionario(codiceArticolo)
            Dim sequenza As Integer = 10
            For Each ricoloRW As ContactNetDS.Ar_Colori_CampionarioRow In colori.Rows
                newRiga = Me.ContactNetDS.DocumentoD_TagliaColore.NewDocumentoD_TagliaColoreRow
                newRiga.ID = Guid.NewGuid
                newRiga.NumeroDocumentoT = numeroDocumentoT
                newRiga.Riga = riga
                newRiga.Sequenza = sequenza
                newRiga.DataConsegna = dataConsegnaOrdine
                newRiga.Colore = ricoloRW.CodiceColore
                newRiga.DtaIns = Now
                ' Size limits, band prices and any passed quantities are copied onto the row
                ' before the prices per size are set.
                preparaRigaTagliaColore(newRiga, qtaArray)
                ' il true setta i prezzi master
                DocumentoManager.settaPrezziXTaglia(articolo, articoloListino, newRiga, False)
                Me.ContactNetDS.DocumentoD_TagliaColore.Rows.Add(newRiga)
                IValuelistColore.Add(ricoloRW.CodiceColore, ricoloRW.Descrizione)
                sequenza = sequenza + 10
            Next
        Else
            ' Existing rows still need the colour list so their codes display with descriptions.
            Dim colori As ContactNetDS.Ar_Colori_CampionarioDataTable = ArticoloManager.getColoriArticoloCampionario(codiceArticolo)
            For Each colore As ContactNetDS.Ar_Colori_CampionarioRow In colori.Rows
                IValuelistColore.Add(colore.CodiceColore, colore.Descrizione)
            Next
        End If

    End Sub

    ''' <summary>
    ''' Copies the article's size limits and band prices onto a row. When `qtaArray` is given, Qta1
    ''' to Qta30 come from qtaArray(1) to qtaArray(30); index 0 is not read, so the array needs at
    ''' least 31 elements.
    ''' </summary>
    Public Sub preparaRigaTagliaColore(ByVal riga As ContactNetDS.DocumentoD_TagliaColoreRow, Optional ByVal qtaArray() As Decimal = Nothing)

        riga.TaglieArticolo = articolo.Taglie

        riga.TagliaMinArticolo = articolo.TagliaMin
        riga.TagliaMaxArticolo = articolo.TagliaMax
        riga.TagliaMaxPrezzo1Articolo = articolo.TagliaMaxPrezzo1
        riga.TagliaMaxPrezzo2Articolo = articolo.TagliaMaxPrezzo2
        riga.TagliaMaxPrezzo3Articolo = articolo.TagliaMaxPrezzo3


        ' Without a price list row all three band prices are stored as 0.
        If articoloListino Is Nothing Then
            riga.PrezzoFascia1 = 0
            riga.PrezzoFascia2 = 0
            riga.PrezzoFascia3 = 0
        Else
            riga.PrezzoFascia1 = articoloListino.PrezzoFascia1
            riga.PrezzoFascia2 = articoloListino.PrezzoFascia2
            riga.PrezzoFascia3 = articoloListino.PrezzoFascia3
        End If
        riga.DataConsegna = dataConsegnaOrdine

        Dim qtaT, ValoreLordo As Decimal
        qtaT = 0
        ValoreLordo = 0
        If Not qtaArray Is Nothing Then
            For i As Integer = 1 To 30
                riga("Qta" & i) = qtaArray(i)
                qtaT += qtaArray(i)
                ValoreLordo += 0
            Next
            riga.Qta = qtaT
            ' `ValoreLordo` is written as 0 here; priced values are computed only by
            ' `calcolaQtaTotale` on the current row.
            riga.ValoreLordo = ValoreLordo

        End If

    End Sub

    Private Sub gridScelta_CellUpdated(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.ColumnActionEventArgs) Handles gridScelta.CellUpdated
        ' The `Qta` prefix matches the per-size `Qta`, the per-size `QtaFattura` and the total
        ' columns alike, so any quantity edit recalculates the row.
        If e.Column.DataMember.StartsWith("Qta") Then
            calcolaQtaTotale()
        End If
        If e.Column.DataMember.StartsWith("DataConsegna") Then
            validaDataConsegna()
        End If

        If e.Column.Key.StartsWith("Moltiplicatore") Then
            applicaMoltiplicatore()
        End If

    End Sub

    ''' <summary>
    ''' Sets each size on the current row to the package quantity times the multiplier, then
    ''' recalculates. Example: QtaTaglia3=2 and multiplier 5 give Qta3=10. Sizes whose package value
    ''' is null keep their quantity. This needs `package` to be set.
    ''' </summary>
    Public Sub applicaMoltiplicatore()
        Dim moltiplicatore As Decimal = gridScelta.CurrentRow.Cells("Moltiplicatore").Value
        For i As Integer = 1 To 30
            If Not IsDBNull(package("QtaTaglia" & i)) Then
                gridScelta.CurrentRow.Cells("Qta" & i).Value = package("QtaTaglia" & i) * moltiplicatore
            End If
        Next
        'applico la moltilicazione alle qta taglia in riga ordine
        calcolaQtaTotale()
    End Sub

    Public Sub validaDataConsegna()
        ' Every season value except "/CAMP" is checked; the part after the first "/" is passed as
        ' the season, so the value must contain a slash.
        If annoStagione <> "/CAMP" Then
            Dim dataConsegnaValida As Date
            dataConsegnaValida = OrdineManager.ValidaDataConsegna(data, annoStagione.Split("/")(1))

            ' An entered date earlier than the earliest valid date is replaced by that date after
            ' a warning.
            If dataConsegnaValida > gridScelta.CurrentRow.Cells("DataConsegna").Value Then
                frmMsgBox.MostraMessaggio("Attenzione data consegna errata!", frmMsgBox.tipoFinestra.Ok, frmMsgBox.defaultposition.Si)
                gridScelta.CurrentRow.Cells("DataConsegna").Value = dataConsegnaValida
            End If
        End If

    End Sub

    ''' <summary>
    ''' Totals for the current row only. `Qta` is the sum of sizes. `ValoreLordo` is the sum of
    ''' Prezzo×Qta. `ValoreNetto` is the sum of Prezzo×QtaFattura, falling back to Qta when
    ''' QtaFattura is null. Sizes with a null price are left out of both values. Example in invoice
    ''' mode: Prezzo2=10, Qta2=3, QtaFattura2=2 give ValoreLordo 30 and ValoreNetto 20.
    ''' </summary>
    Public Sub calcolaQtaTotale()
        Dim qta, valoreLordo, qtafatt, sommaPrezziXqta As Decimal
        qta = 0
        valoreLordo = 0
        qtafatt = 0
        sommaPrezziXqta = 0
        For i As Integer = 1 To 30
            qta = qta + DbUtil.noNull(gridScelta.CurrentRow.Cells("Qta" & i).Value, 0)
            ' Outside invoice mode the invoice quantity of each size always mirrors the ordered
            ' quantity.
            If Not bModificaQtaFattura Then
                gridScelta.CurrentRow.Cells("QtaFattura" & i).Value = DbUtil.noNull(gridScelta.CurrentRow.Cells("Qta" & i).Value, 0)
            End If

            qtafatt = qtafatt + DbUtil.noNull(gridScelta.CurrentRow.Cells("QtaFattura" & i).Value, DbUtil.noNull(gridScelta.CurrentRow.Cells("Qta" & i).Value, 0))
            If Not IsDBNull(gridScelta.CurrentRow.Cells("Prezzo" & i).Value) Then
                valoreLordo += gridScelta.CurrentRow.Cells("Prezzo" & i).Value * DbUtil.noNull(gridScelta.CurrentRow.Cells("Qta" & i).Value, 0)
                sommaPrezziXqta += gridScelta.CurrentRow.Cells("Prezzo" & i).Value * DbUtil.noNull(gridScelta.CurrentRow.Cells("QtaFattura" & i).Value, DbUtil.noNull(gridScelta.CurrentRow.Cells("Qta" & i).Value, 0))
            End If

        Next
        gridScelta.CurrentRow.Cells("Qta").Value = qta
        gridScelta.CurrentRow.Cells("ValoreLordo").Value = valoreLordo
        gridScelta.CurrentRow.Cells("QtaFattura").Value = qtafatt
        gridScelta.CurrentRow.Cells("ValoreNetto").Value = sommaPrezziXqta

    End Sub

    Private Sub btCopia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCopia.Click
        If Not gridScelta.CurrentRow Is Nothing Then

            ' Copies all 30 sizes of the current row and stores nulls as 0, so a paste always
            ' writes numbers.
            For i As Integer = 0 To qtaClip.Length - 1
                qtaClip(i) = 0
                If Not IsDBNull(gridScelta.CurrentRow.Cells("Qta" & i + 1).Value) Then
                    qtaClip(i) = gridScelta.CurrentRow.Cells("Qta" & i + 1).Value
                End If

            Next
        End If
    End Sub

    Private Sub btIncolla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btIncolla.Click
        If Not gridScelta.CurrentRow Is Nothing Then
            Dim bErrore As Boolean = False
            ' Values are pasted only into visible size columns. A non-zero value for a hidden size
            ' triggers the warning, while zeros for hidden sizes are dropped without one.
            For i As Integer = 0 To qtaClip.Length - 1
                If gridScelta.CurrentRow.Cells("Qta" & i + 1).Column.Visible Then
                    gridScelta.CurrentRow.Cells("Qta" & i + 1).Value = qtaClip(i)
                Else
                    If qtaClip(i) > 0 Then
                        bErrore = True
                    End If
                End If

            Next
            ' Totals are recalculated once after the whole paste rather than once per cell.
            calcolaQtaTotale()
            If bErrore Then
                frmMsgBox.MostraMessaggio("Attenzione alcuni valori non sono stati incollati perchè le taglie non corrispondono", frmMsgBox.tipoFinestra.Ok, frmMsgBox.defaultposition.Si)

            End If

        End If

    End Sub

    Private Sub cmdDialogManager_CommandClick(ByVal sender As Object, ByVal e As Janus.Windows.UI.CommandBars.CommandEventArgs) Handles cmdDialogManager.CommandClick


        ' Only the show-all-sizes command is handled; any other command key does nothing here.
        Select Case e.Command.Key
            Case cmdMostraTutteTaglia.Key
                ' This rebuilds the grid's columns with sizes 1 to 30 shown.
                loadGridTagliaColore(bModificaQtaFattura, qtaarray, True)

        End Select
    End Sub

End Class
End Namespace
