' Drives the document header, its save and delete cycle, and the commands of the document view.
' Choosing a customer fills the header from the customer's data and loads that customer's shipping
' sites. The chosen site is copied into the header when the choice changes and again in salva.
' Line edits work on copies of each line's size/colour rows, which aggiornaRigaDaTaglie merges
' back. The bLoadListino flag is raised while the price-list grid is rebound, so its filter
' handler does not reload articles partway through. salva and elimina write header, lines and
' size/colour rows together through DocumentoManager.salva, and accept changes only after it
' returns.
Imports Janus.Windows.GridEX
Imports Janus.Windows.GridEX.EditControls
Imports Janus.Windows
Imports System.Drawing.Printing
Imports System.Data.SqlClient
Imports System.Data.Common

Namespace ContactNet
Partial Public Class viewDocumento
    Inherits viewBase

    ''' <summary>
    ''' Binds the customer to the header panel and, when bSettaDatiSconto is True, copies the
    ''' customer's ID and price list into the current header row. A Nothing row does nothing at all.
    ''' </summary>
    Protected Sub settaCampiAnagrafica(ByVal anagraficaRow As ContactNetDS.AnagraficaRow, Optional ByVal bSettaDatiSconto As Boolean = True)
        If anagraficaRow IsNot Nothing Then
            Me.AnagraficaBindingSource.DataSource = anagraficaRow
            If bSettaDatiSconto Then
                Me.DocumentoTBindingSource.Current.row.IDAnagrafica = anagraficaRow!ID
                Me.DocumentoTBindingSource.Current.row.IDListino = anagraficaRow!IDListino

                ' For a season other than "/CAMP", the customer's four discount codes and
                ' percentages are copied, with DBNull becoming 0. Payment, courier and agent are
                ' copied too, with DBNull becoming an empty string. A "/CAMP" header keeps its own
                ' discount terms.
                If Me.DocumentoTBindingSource.Current.row.AnnoStagione <> "/CAMP" Then
                    Me.DocumentoTBindingSource.Current.row.CodiceSconto1 = IIf(IsDBNull(anagraficaRow!CodiceSconto1), 0, anagraficaRow!CodiceSconto1)
                    Me.DocumentoTBindingSource.Current.row.CodiceSconto2 = IIf(IsDBNull(anagraficaRow!CodiceSconto2), 0, anagraficaRow!CodiceSconto2)
                    Me.DocumentoTBindingSource.Current.row.CodiceSconto3 = IIf(IsDBNull(anagraficaRow!CodiceSconto3), 0, anagraficaRow!CodiceSconto3)
                    Me.DocumentoTBindingSource.Current.row.CodiceSconto4 = IIf(IsDBNull(anagraficaRow!CodiceSconto4), 0, anagraficaRow!CodiceSconto4)

                    Me.DocumentoTBindingSource.Current.row.Sconto1 = IIf(IsDBNull(anagraficaRow!Sconto1), 0, anagraficaRow!Sconto1)
                    Me.DocumentoTBindingSource.Current.row.Sconto2 = IIf(IsDBNull(anagraficaRow!Sconto2), 0, anagraficaRow!Sconto2)
                    Me.DocumentoTBindingSource.Current.row.Sconto3 = IIf(IsDBNull(anagraficaRow!Sconto3), 0, anagraficaRow!Sconto3)
                    Me.DocumentoTBindingSource.Current.row.Sconto4 = IIf(IsDBNull(anagraficaRow!Sconto4), 0, anagraficaRow!Sconto4)

                    If Not IsDBNull(anagraficaRow!Pagamento) Then
                        Me.DocumentoTBindingSource.Current.row.Pagamento = anagraficaRow!Pagamento
                    Else
                        Me.DocumentoTBindingSource.Current.row.Pagamento = ""
                    End If
                    If Not IsDBNull(anagraficaRow!Corriere) Then
                        Me.DocumentoTBindingSource.Current.row.Corriere = anagraficaRow!Corriere
                    Else
                        Me.DocumentoTBindingSource.Current.row.Corriere = ""
                    End If
                    If Not IsDBNull(anagraficaRow!Agente) Then
                        Me.DocumentoTBindingSource.Current.row.Agente = anagraficaRow!Agente
                    Else
                        Me.DocumentoTBindingSource.Current.row.Agente = ""
                    End If
                Else
                    'campionario
                End If
            End If
            ' The legal-status warning is shown even when bSettaDatiSconto is False, so reloading
            ' an existing document's customer also raises it.
            If anagraficaRow!stato = "PRATICA LEGALE" Then
                frmMsgBox.MostraMessaggio("Attenzione il cliente si trova nello status <PRATICA LEGALE>", frmMsgBox.tipoFinestra.Ok, frmMsgBox.defaultposition.Si)
            End If
            Dim row As ContactNetDS.Sk_RisposteRow = Nothing
            ' The shipping-site picker is refilled for this customer before both bindings are
            ' reset, so the header and customer panels show the values just written.
            Me.mccSpedizione.DataSource = AnagraficaManager.getSediAnagrafica(anagraficaRow.Item("ID").ToString)
            Me.DocumentoTBindingSource.ResetBindings(False)
            Me.AnagraficaBindingSource.ResetBindings(False)
        End If
    End Sub

    ''' <summary>
    ''' Writes the season into the header and rebinds the price-list grid to the sample-article
    ''' table under the "Articoli" layout. An empty season leaves everything as it was.
    ''' </summary>
    Protected Sub settaAnnnoStagione(ByVal annoStagione As String)
        Try
            If annoStagione <> "" Then
                ' Raised before rebinding so that any FilterApplied event fired by the rebind
                ' returns at once instead of querying articles. The Finally block always lowers
                ' it, even when a step throws.
                bLoadListino = True
                Me.DocumentoTBindingSource.Current.row.AnnoStagione = annoStagione
                grigliaListinoBindindSource.DataMember = "Articoli_Campionario"
                grigliaListinoBindindSource.DataSource = Me.ContactNetDS
                Me.GridEXListino.CurrentLayout = Me.GridEXListino.Layouts("Articoli")
                ' The layout is rebound only when the grid has a layout named "Articoli";
                ' otherwise the grid keeps its current data source.
                If Me.GridEXListino.CurrentLayout IsNot Nothing Then
                    Me.GridEXListino.CurrentLayout.DataSource = grigliaListinoBindindSource
                End If
                grigliaListinoBindindSource.ResetBindings(False)
                Me.DocumentoTBindingSource.ResetBindings(False)
            End If
        Catch ex As Exception
        Finally
            bLoadListino = False
        End Try
    End Sub

    Private Sub GridEXRigheOrdine_RecordsDeleted(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridEXRigheDocumento.RecordsDeleted
        ' A deleted line's size/colour rows go with it, so the save deletes them too; then the
        ' totals are recomputed.
        For Each rigaTaglia As ContactNetDS.DocumentoD_TagliaColoreRow In Me.ContactNetDS.DocumentoD_TagliaColore.Select()
            ' Select() returns an array, so deleting rows inside the loop does not disturb the
            ' enumeration. Rows are matched by a missing DocumentoD parent, not by any key.
            If rigaTaglia.DocumentoDRowParent Is Nothing Then rigaTaglia.Delete()
        Next
        calcolaTotaliDocumento()
    End Sub

    ''' <summary>
    ''' Reloads the document numbered numero from the database and marks its size/colour rows, lines
    ''' and header for deletion, in that order. It then sends the deletions through
    ''' DocumentoManager.salva. Returns False and shows the error if any step throws.
    ''' </summary>
    Public Function elimina() As Boolean
        Try
            Me.DocumentoTBindingSource.EndEdit()
            Me.DocumentoDBindingSource.EndEdit()
            ' The three Fill calls make sure every stored row of the document is in the data set,
            ' so the deletion covers rows the view never loaded.
            Me.DocumentoTTableAdapter.FillByPK(Me.ContactNetDS.DocumentoT, numero)
            Me.DocumentoDTableAdapter.FillByNumeroDocumentoT(Me.ContactNetDS.DocumentoD, numero)
            Me.DocumentoD_TagliaColoreTA.FillByNumeroDocumentoT(Me.ContactNetDS.DocumentoD_TagliaColore, numero)

            For Each rowDocumentoD_TagliaColore As System.Data.DataRow In Me.ContactNetDS.DocumentoD_TagliaColore.Rows
                rowDocumentoD_TagliaColore.Delete()
            Next
            For Each row As System.Data.DataRow In Me.ContactNetDS.DocumentoD.Rows
                row.Delete()
            Next
            For Each row As System.Data.DataRow In Me.ContactNetDS.DocumentoT.Rows
                row.Delete()
            Next
            ' Nothing is passed in place of the fulfilled-documents data set, so a deletion sends
            ' no fulfilment changes. AcceptChanges runs only if the call returns, which clears the
            ' deleted rows from the tables.
            DocumentoManager.salva(Me.ContactNetDS.DocumentoT, Me.ContactNetDS.DocumentoD, Me.ContactNetDS.DocumentoD_TagliaColore, Nothing)
            Me.ContactNetDS.AcceptChanges()
            Return True
        Catch ex As Exception
            frmMsgBox.MostraMessaggio("Errore elimina doc.." & ex.Message, frmMsgBox.tipoFinestra.Ok, frmMsgBox.defaultposition.Si)
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Commits pending control edits, copies the selected shipping site into the header, and saves
    ''' all three tables plus documentiEvasiDS. Returns True only when the save completes.
    ''' </summary>
    Public Function salva() As Boolean
        Try
            Me.DocumentoTBindingSource.EndEdit()
            Me.DocumentoDBindingSource.EndEdit()
            ' EndEdit and ValidateChildren run first so values still sitting in bound controls
            ' reach the rows before they are saved.
            Me.ValidateChildren()
            If Me.mccSpedizione.SelectedItem Is Nothing = False Then
                copiaSpedizione(Me.mccSpedizione.SelectedItem.row, Me.DocumentoTBindingSource.Current.row)
            End If


            DocumentoManager.salva(Me.ContactNetDS.DocumentoT, Me.ContactNetDS.DocumentoD, Me.ContactNetDS.DocumentoD_TagliaColore, Me.documentiEvasiDS)
            ' Both data sets are accepted only after a successful save. On any exception they keep
            ' their pending changes, so a later salva sends them again.
            Me.ContactNetDS.AcceptChanges()
            Me.documentiEvasiDS.AcceptChanges()
            Return True
        Catch ex As DocumentoManager.DocumentoUniqueRifException
            ' A duplicate reference is reported with the number of the document that already holds
            ' it; any other error shows its message. Either way the result is False.
            frmMsgBox.MostraMessaggio("Attenzione il numero riferimento inserito è già utilizzato in questo documento:" & ex.documentoPresentRow.NumeroDocumentoT, frmMsgBox.tipoFinestra.Ok, frmMsgBox.defaultposition.Si)
        Catch ex As Exception
            frmMsgBox.MostraMessaggio("Errore salva documento.." & ex.Message, frmMsgBox.tipoFinestra.Ok, frmMsgBox.defaultposition.Si)
        End Try
        Return False
    End Function

    Public Sub chiudi()
        frmMain.objCurrentView.UnloadObjectView()
    End Sub

    ''' <summary>
    ''' Shared by all four discount boxes. EndEdit pushes the edited percentage into the header row
    ''' before the net total is rebuilt from the gross total through calcolaSconto. A header whose
    ''' gross total is DBNull is left untouched.
    ''' </summary>
    Private Sub ScontoTextBox_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sconto1TextBox.ValueChanged, Sconto2TextBox.ValueChanged, Sconto3TextBox.ValueChanged, Sconto4TextBox.ValueChanged
        Me.DocumentoTBindingSource.EndEdit()
        If Not IsDBNull(Me.DocumentoTBindingSource.Current.row("totaleValoreLordo")) Then
            Me.DocumentoTBindingSource.Current.row.item("TotaleValoreNetto") = calcolaSconto(Me.DocumentoTBindingSource.Current.row("totaleValoreLordo"))
            Me.DocumentoTBindingSource.ResetBindings(False)
        End If
    End Sub

    Private Sub GridEXRigheDocumento_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridEXRigheDocumento.DoubleClick
        modificaRiga(False)
    End Sub

    ''' <summary>
    ''' Opens the current line's sizes and colours in the size dialog (its invoiced quantities
    ''' when fatturazione is True) and updates the line and the totals from what the dialog
    ''' returns; a cancelled dialog changes nothing.
    ''' </summary>
    Public Sub modificaRiga(ByVal fatturazione As Boolean)
        If DocumentoDBindingSource.Current Is Nothing Then
            Exit Sub
        End If
        Dim riga As ContactNetDS.DocumentoDRow = DocumentoDBindingSource.Current.row

        Dim dlgArt As New frmDialogSceltaArticoloDocumento
        Dim taglieResult As ContactNetDS.DocumentoD_TagliaColoreDataTable
        ' The dialog receives a copy from copiaTaglieRiga, so the line's own size/colour rows
        ' change only through aggiornaRigaDaTaglie afterwards.
        taglieResult = dlgArt.seleziona(riga.CodiceArticolo, riga.LineaArticolo, riga.NumeroDocumentoT, riga.Riga, AnnoStagioneEditBox.Text, DataDateTimePicker.Value, Me.dtpConsegna.Value, copiaTaglieRiga(riga), Nothing, False, fatturazione, False)
        aggiornaRigaDaTaglie(riga, taglieResult)
        dlgArt.Dispose()
    End Sub

    ''' <summary>
    ''' A copy of the line's size/colour rows; aggiornaRigaDaTaglie merges it back by key.
    ''' </summary>
    Private Function copiaTaglieRiga(ByVal riga As ContactNetDS.DocumentoDRow) As ContactNetDS.DocumentoD_TagliaColoreDataTable
        ' ImportRow copies each row's values and row state into a new, unattached table, so edits
        ' to the copy leave the dataset rows unchanged.
        Dim taglie As New ContactNetDS.DocumentoD_TagliaColoreDataTable
        For Each t As ContactNetDS.DocumentoD_TagliaColoreRow In riga.GetDocumentoD_TagliaColoreRows
            taglie.ImportRow(t)
        Next
        Return taglie
    End Function

    ''' <summary>
    ''' Reprices every line's sizes from the price list of the document's season.
    ''' </summary>
    Public Sub ricalcolaValori()
        ' Lines whose article is not found among the sample articles are skipped and keep their
        ' prices. The season comes from the text currently in AnnoStagioneEditBox, not from the
        ' header row.
        For Each riga As ContactNetDS.DocumentoDRow In Me.ContactNetDS.DocumentoD.Select()
            Dim articolo As ContactNetDS.Articoli_CampionarioRow = ArticoloManager.findCampionarioByPK(riga.CodiceArticolo, riga.LineaArticolo)
            If Not articolo Is Nothing Then
                Dim listino As ContactNetDS.Ar_ListiniRow = ArticoloManager.getArticoloListino(riga.CodiceArticolo, riga.LineaArticolo, AnnoStagioneEditBox.Text)
                Dim taglie As ContactNetDS.DocumentoD_TagliaColoreDataTable = copiaTaglieRiga(riga)
                For Each t As ContactNetDS.DocumentoD_TagliaColoreRow In taglie.Rows
                    ' Prices are set on the copied rows; aggiornaRigaDaTaglie then carries them
                    ' back into the line.
                    DocumentoManager.settaPrezziXTaglia(articolo, listino, t, True)
                Next
                aggiornaRigaDaTaglie(riga, taglie)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Sets every line's invoiced quantities to its quantities, size by size.
    ''' </summary>
    Public Sub ricalcolaQtaFattura()
        For Each riga As ContactNetDS.DocumentoDRow In Me.ContactNetDS.DocumentoD.Select()
            Dim taglie As ContactNetDS.DocumentoD_TagliaColoreDataTable = copiaTaglieRiga(riga)
            For Each t As ContactNetDS.DocumentoD_TagliaColoreRow In taglie.Rows
                Dim qtaFattura As Decimal = 0
                Dim valoreNetto As Decimal = 0
                ' Size columns 1 to 30 are each copied from Qta to QtaFattura, with DBNull
                ' becoming 0. Their sum becomes QtaFattura, and the value adds price times
                ' quantity only where the price is not DBNull. For example, Qta1=2, Qta2=3,
                ' Prezzo1=10 and Prezzo2 null give QtaFattura 5 and ValoreNetto 20.
                For i As Integer = 1 To 30
                    t("QtaFattura" & i) = fendalia.common.DbUtil.noNull(t("Qta" & i), 0)
                    qtaFattura += t("QtaFattura" & i)
                    If Not IsDBNull(t("Prezzo" & i)) Then
                        valoreNetto += t("Prezzo" & i) * t("QtaFattura" & i)
                    End If
                Next
                t.QtaFattura = qtaFattura
                t.ValoreNetto = valoreNetto
            Next
            aggiornaRigaDaTaglie(riga, taglie)
        Next
    End Sub

    Private Sub cmdViewManager_CommandClick(ByVal sender As Object, ByVal e As Janus.Windows.UI.CommandBars.CommandEventArgs) Handles cmdViewManager.CommandClick
        Select Case e.Command.Key
            Case cmdSalva.Key
                salva()
            Case cmdSalvaChiudi.Key
                ' Save and close closes the view only when salva returns True, so a failed save
                ' keeps the document open with its edits.
                If salva() Then
                    chiudi()
                End If
            Case cmdChiudi.Key
                chiudi()
            Case cmdEsporta.Key
                Dim dlg As New SaveFileDialog
                dlg.DefaultExt = "XLS"
                dlg.FileName = "Documento"
                dlg.Filter = "File XLS|*.XLS"
                ' A cancelled file dialog exports nothing. The dialog is disposed in both cases.
                If dlg.ShowDialog = DialogResult.OK Then
                    exportExcel(dlg.FileName)
                End If
                dlg.Dispose()
        End Select
    End Sub

    Private Sub UiContextMenu1_CommandClick(ByVal sender As Object, ByVal e As Janus.Windows.UI.CommandBars.CommandEventArgs) Handles UiContextMenu1.CommandClick
        Select Case e.Command.Key
            Case cmdEditFattura.Key
                modificaRiga(True)
            Case cmdRicalcolaValori.Key
                ricalcolaValori()
            Case cmdRicalcolaQtaFattura.Key
                ricalcolaQtaFattura()
        End Select
    End Sub

    Private Sub UiContextMenu2_CommandClick(ByVal sender As Object, ByVal e As Janus.Windows.UI.CommandBars.CommandEventArgs) Handles UiContextMenu2.CommandClick
        Select Case e.Command.Key
            Case cmdEvadiDocumento.Key
                evadiDocumento()
        End Select
    End Sub

    ''' <summary>
    ''' Takes, line by line, every open line (not EVASO) of the order or document that the
    ''' current row of the open-lines grid belongs to.
    ''' </summary>
    Public Sub evadiDocumento()
        If GridEXDocAperti.CurrentRow Is Nothing Then
            Exit Sub
        End If
        ' Rows of the open-lines grid can be order lines or document lines, so the column that
        ' groups them is chosen from the row's type: NumeroOrdineT for OrdineDRow,
        ' NumeroDocumentoT otherwise.
        Dim corrente As DataRow = GridEXDocAperti.CurrentRow.DataRow.row
        Dim colonnaNumero As String = "NumeroDocumentoT"
        If TypeOf corrente Is ContactNetDS.OrdineDRow Then
            colonnaNumero = "NumeroOrdineT"
        End If
        Dim numeroOrigine As String = corrente(colonnaNumero)
        ' Every row of that table is scanned in Riga order, so matching lines are added in their
        ' original sequence. A null StatoEvasione counts as open. For example, rows 1, 2 and 3 of
        ' order 10 with row 2 EVASO add rows 1 and 3.
        For Each r As DataRow In corrente.Table.Select("", "Riga")
            If r(colonnaNumero) = numeroOrigine AndAlso fendalia.common.DbUtil.noNull(r("StatoEvasione"), "") <> "EVASO" Then
                aggiungiRigaInevasa(r)
            End If
        Next
    End Sub

    Private Sub GridEXDocAperti_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridEXDocAperti.DoubleClick
        If Not GridEXDocAperti.CurrentRow Is Nothing Then
            ' A double-click adds only the clicked line, whatever its status, unlike
            ' evadiDocumento, which adds every open line of the same order or document.
            aggiungiRigaInevasa(GridEXDocAperti.CurrentRow.DataRow.row)
        End If
    End Sub

    ''' <summary>
    ''' The price-list grid starts with the document's own articles; applying a filter loads the
    ''' sample articles whose code and description contain the filter row's texts, as the
    ''' grid's own filter compares.
    ''' </summary>
    Private Sub GridEXListino_FilterApplied(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridEXListino.FilterApplied
        ' Returns at once while settaAnnnoStagione or this handler is rebinding, since
        ' ResetBindings can raise FilterApplied again.
        If bLoadListino Then
            Exit Sub
        End If
        Try
            bLoadListino = True
            Dim codice As String = GridUtil.valoreFiltro(GridEXListino.RootTable.FilterApplied, "Codice")
            Dim descrizione As String = GridUtil.valoreFiltro(GridEXListino.RootTable.FilterApplied, "Descrizione")
            ' The filter texts are wrapped in % so the query matches them anywhere in code and
            ' description, refilling Articoli_Campionario with the result.
            ArticoloManager.findByCodiceDescrizioneCampionario(Me.ContactNetDS.Articoli_Campionario, "%" & codice & "%", "%" & descrizione & "%")
            grigliaListinoBindindSource.ResetBindings(False)
        Finally
            bLoadListino = False
        End Try
    End Sub

    ''' <summary>
    ''' The chosen shipping site's fields go into the document header, as salva does.
    ''' </summary>
    Private Sub mccSpedizione_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles mccSpedizione.ValueChanged
        ' Nothing is copied while the picker holds no row view, such as during rebinding or with
        ' no selection, or when there is no current header.
        If Not TypeOf Me.mccSpedizione.SelectedItem Is DataRowView OrElse Me.DocumentoTBindingSource.Current Is Nothing Then
            Exit Sub
        End If
        copiaSpedizione(Me.mccSpedizione.SelectedItem.row, Me.DocumentoTBindingSource.Current.row)
    End Sub
End Class
End Namespace
