Imports Janus.Windows.GridEX
Imports Janus.Windows.GridEX.EditControls
Imports Janus.Windows
Imports System.Drawing.Printing
Imports System.Data.SqlClient
Imports System.Data.Common

Namespace ContactNet
Partial Public Class viewDocumento
    Inherits viewBase

    Protected Sub settaCampiAnagrafica(ByVal anagraficaRow As ContactNetDS.AnagraficaRow, Optional ByVal bSettaDatiSconto As Boolean = True)
        If anagraficaRow IsNot Nothing Then
            Me.AnagraficaBindingSource.DataSource = anagraficaRow
            If bSettaDatiSconto Then
                Me.DocumentoTBindingSource.Current.row.IDAnagrafica = anagraficaRow!ID
                Me.DocumentoTBindingSource.Current.row.IDListino = anagraficaRow!IDListino

                ' For a "/CAMP" season, discounts, payment, carrier and agent are not copied from
                ' the customer; only the customer and price list are set.
                If Me.DocumentoTBindingSource.Current.row.AnnoStagione <> "/CAMP" Then
                    ' Missing discount codes and percentages become 0, and missing text fields
                    ' below become an empty string, so the document never inherits nulls.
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
            ' The legal-proceedings warning is shown even when discount data is not copied; it
            ' does not stop the selection.
            If anagraficaRow!stato = "PRATICA LEGALE" Then
                frmMsgBox.MostraMessaggio("Attenzione il cliente si trova nello status <PRATICA LEGALE>", frmMsgBox.tipoFinestra.Ok, frmMsgBox.defaultposition.Si)
            End If
            Dim row As ContactNetDS.Sk_RisposteRow = Nothing
            Me.mccSpedizione.DataSource = AnagraficaManager.getSediAnagrafica(anagraficaRow.Item("ID").ToString)
            ' The fields were set on the row directly, so the bindings are reset to show them in
            ' the controls.
            Me.DocumentoTBindingSource.ResetBindings(False)
            Me.AnagraficaBindingSource.ResetBindings(False)
        End If
    End Sub

    Protected Sub settaAnnnoStagione(ByVal annoStagione As String)
        Try
            ' An empty season changes nothing.
            If annoStagione <> "" Then
                ' The flag stays set while the price-list grid is rebound and is cleared in
                ' Finally even if an exception occurs; exceptions here are not reported.
                bLoadListino = True
                Me.DocumentoTBindingSource.Current.row.AnnoStagione = annoStagione
                grigliaListinoBindindSource.DataMember = "Articoli"
                grigliaListinoBindindSource.DataSource = Me.ContactNetDS
                Me.GridEXListino.CurrentLayout = Me.GridEXListino.Layouts("Articoli")
                ' The grid may have no layout named "Articoli", in which case no layout data
                ' source is assigned.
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
        ' Totals are recomputed after rows are removed from the grid.
        calcolaTotaliDocumento()
    End Sub

    Public Function elimina() As Boolean
        Try
            Me.DocumentoTBindingSource.EndEdit()
            Me.DocumentoDBindingSource.EndEdit()
            ' Reloads the stored rows for this number, so the delete applies to what is in the
            ' database and any unsaved edits on screen are discarded.
            Me.DocumentoTTableAdapter.FillByPK(Me.ContactNetDS.DocumentoT, numero)
            Me.DocumentoDTableAdapter.FillByNumeroDocumentoT(Me.ContactNetDS.DocumentoD, numero)
            Me.DocumentoD_TagliaColoreTA.FillByNumeroDocumentoT(Me.ContactNetDS.DocumentoD_TagliaColore, numero)

            ' Deletes children before parents: size/colour details, then lines, then the header,
            ' so no detail row is left pointing at a removed line or header.
            For Each rowDocumentoD_TagliaColore As System.Data.DataRow In Me.ContactNetDS.DocumentoD_TagliaColore.Rows
                rowDocumentoD_TagliaColore.Delete()
            Next
            For Each row As System.Data.DataRow In Me.ContactNetDS.DocumentoD.Rows
                row.Delete()
            Next
            For Each row As System.Data.DataRow In Me.ContactNetDS.DocumentoT.Rows
                row.Delete()
            Next
            DocumentoManager.salva(Me.ContactNetDS.DocumentoT, Me.ContactNetDS.DocumentoD, Me.ContactNetDS.DocumentoD_TagliaColore, Nothing)
            Me.ContactNetDS.AcceptChanges()
            Return True
        Catch ex As Exception
            frmMsgBox.MostraMessaggio("Errore elimina doc.." & ex.Message, frmMsgBox.tipoFinestra.Ok, frmMsgBox.defaultposition.Si)
        End Try
        Return False
    End Function

    Public Function salva() As Boolean
        Try
            ' Pushes pending edits from the bound controls into the rows before the delivery
            ' address is copied and the data is saved.
            Me.DocumentoTBindingSource.EndEdit()
            Me.DocumentoDBindingSource.EndEdit()
            Me.Validate()
            ' The delivery fields are copied only when a site is selected; otherwise the document
            ' keeps whatever delivery data it already has.
            If Me.mccSpedizione.SelectedItem Is Nothing = False Then
                Me.DocumentoTBindingSource.Current.row.item("ID_Sped") = Me.mccSpedizione.SelectedItem.row.item("ID")
                ' Keeps the code from its seventh character onward; for "ABCDEF123" this stores
                ' "123".
                Me.DocumentoTBindingSource.Current.row.item("Codice_Sped") = Mid(Me.mccSpedizione.SelectedItem.row.item("Codice"), 7)
                Me.DocumentoTBindingSource.Current.row.item("RagioneSociale_Sped") = Me.mccSpedizione.SelectedItem.row.item("RagioneSociale")
                Me.DocumentoTBindingSource.Current.row.item("RagioneSociale2_Sped") = Me.mccSpedizione.SelectedItem.row.item("RagioneSociale2")
                Me.DocumentoTBindingSource.Current.row.item("Indirizzo_Sped") = Me.mccSpedizione.SelectedItem.row.item("Indirizzo")
                Me.DocumentoTBindingSource.Current.row.item("Cap_Sped") = Me.mccSpedizione.SelectedItem.row.item("Cap")
                Me.DocumentoTBindingSource.Current.row.item("Localita_Sped") = Me.mccSpedizione.SelectedItem.row.item("Localita")
                Me.DocumentoTBindingSource.Current.row.item("Provincia_Sped") = Me.mccSpedizione.SelectedItem.row.item("Provincia")
            End If


            DocumentoManager.salva(Me.ContactNetDS.DocumentoT, Me.ContactNetDS.DocumentoD, Me.ContactNetDS.DocumentoD_TagliaColore, Me.documentiEvasiDS)
            ' AcceptChanges runs only after a successful save, so after an error the changes stay
            ' pending and a new save retries them.
            Me.ContactNetDS.AcceptChanges()
            Me.documentiEvasiDS.AcceptChanges()
            Return True
        Catch ex As DocumentoManager.DocumentoUniqueRifException
            frmMsgBox.MostraMessaggio("Attenzione il numero riferimento inserito è già utilizzato in questo documento:" & ex.documentoPresentRow.NumeroDocumentoT, frmMsgBox.tipoFinestra.Ok, frmMsgBox.defaultposition.Si)
        Catch ex As Exception
            frmMsgBox.MostraMessaggio("Errore salva documento.." & ex.Message, frmMsgBox.tipoFinestra.Ok, frmMsgBox.defaultposition.Si)
        End Try
        Return False
    End Function

    Public Sub chiudi()
        frmMain.objCurrentView.UnloadObjectView()
    End Sub

    Private Sub ScontoTextBox_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sconto1TextBox.ValueChanged, Sconto2TextBox.ValueChanged, Sconto3TextBox.ValueChanged, Sconto4TextBox.ValueChanged
        ' Commits the edited discount to the row before the net total is recomputed.
        Me.DocumentoTBindingSource.EndEdit()
        ' With no gross total the net total is left unchanged.
        If Not IsDBNull(Me.DocumentoTBindingSource.Current.row("totaleValoreLordo")) Then
            Me.DocumentoTBindingSource.Current.row.item("TotaleValoreNetto") = calcolaSconto(Me.DocumentoTBindingSource.Current.row("totaleValoreLordo"))
            Me.DocumentoTBindingSource.ResetBindings(False)
        End If
    End Sub

    Private Sub GridEXRigheDocumento_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridEXRigheDocumento.DoubleClick
        modificaRiga(False)
    End Sub
End Class
End Namespace
