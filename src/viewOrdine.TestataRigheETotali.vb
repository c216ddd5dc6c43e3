' Keeps an order form's header row in step with its lines, its customer and its season. Line
' values reach the header totals through calcolaTotaliDocumento, and the net total is derived from
' the gross by calcolaSconto using the four header discounts, so discount edits and line deletions
' run that path again. Choosing a customer copies its defaults into the header, and choosing a
' season switches the price-list grid between the seasonal list and the sample catalogue
' ("/CAMP"). The shared flag bLoadListino is raised while the list grid is refilled, so its
' selection handler skips rows in transit. Header edits go through OrdineTBindingSource.Current,
' so a current header row is needed.
Imports Janus.Windows.GridEX
Imports log4net


Namespace ContactNet
Partial Public Class viewOrdine
    Inherits viewBase

    ''' <summary>
    ''' Sums gross value and quantity over the order lines, skipping rows marked deleted because
    ''' reading their fields would throw. For example, lines worth 100 and 50 with 3 and 2 pieces
    ''' give 150 and 5, and the net is then derived from 150.
    ''' </summary>
    Public Sub calcolaTotaliDocumento()
        Dim totale As Decimal = 0
        Dim totalePezzi As Decimal = 0
        Dim righe As ContactNetDS.OrdineDRow
        For Each righe In ContactNetDS.OrdineD.Rows
            If righe.RowState <> DataRowState.Deleted Then
               totale += righe.ValoreLordo
               totalePezzi += righe.Qta
            End If
        Next
        ' Commits any pending edit through the binding source before the totals are written
        ' straight into its row.
        Me.OrdineTBindingSource.EndEdit()
        Me.OrdineTBindingSource.Current.row.item("TotalePezzi") = totalePezzi
        Me.OrdineTBindingSource.Current.row.item("TotaleValoreLordo") = totale
        Me.OrdineTBindingSource.Current.row.item("TotaleValoreNetto") = calcolaSconto(totale)
        ' The row was written through row.item, outside the binding source, so bound controls are
        ' refreshed here. False refreshes values only, not the schema.
        OrdineTBindingSource.ResetBindings(False)
    End Sub

    ''' <summary>
    ''' Replaces a null Sconto1 to Sconto4 on the header with 0. calcolaSconto depends on this,
    ''' since it converts each column to Decimal and DBNull cannot be converted.
    ''' </summary>
    Public Sub azzeraSconto()
        For i As Integer = 1 To 4
            If IsDBNull(Me.OrdineTBindingSource.Current.row.item("Sconto" & i)) Then
                Me.OrdineTBindingSource.Current.row.item("Sconto" & i) = 0
            End If
        Next
    End Sub

    ''' <summary>
    ''' Reads the four header discounts after nulls have been set to 0, and passes them with the
    ''' gross value to OrdineManager.calcolaSconto, whose result is the net. Calling it writes those
    ''' zeros into the header as a side effect.
    ''' </summary>
    Public Function calcolaSconto(ByVal valore As Decimal) As Decimal
        azzeraSconto()
        Dim valoreNetto As Decimal = valore
        Dim s1 As Decimal = Me.OrdineTBindingSource.Current.row.item("Sconto1")
        Dim s2 As Decimal = Me.OrdineTBindingSource.Current.row.item("Sconto2")
        Dim s3 As Decimal = Me.OrdineTBindingSource.Current.row.item("Sconto3")
        Dim s4 As Decimal = Me.OrdineTBindingSource.Current.row.item("Sconto4")
        Return OrdineManager.calcolaSconto(valore, s1, s2, s3, s4)
    End Function

    ''' <summary>
    ''' Copies only the article's code, line and description into an order line; other line fields
    ''' are left as they are.
    ''' </summary>
    Public Sub preparaRigaOrdine(ByVal riga As ContactNetDS.OrdineDRow, ByVal articolo As ContactNetDS.Articoli_CampionarioRow)
        riga.CodiceArticolo = articolo.Codice
        riga.LineaArticolo = articolo.Linea
        riga.DescrizioneArticolo = articolo.Descrizione
    End Sub

    ''' <summary>
    ''' Binds the customer and, when bSettaDatiSconto is True, copies its ID, price list and
    ''' commercial defaults into the header. A Nothing row changes nothing.
    ''' </summary>
    Protected Sub settaCampiAnagrafica(ByVal anagraficaRow As ContactNetDS.AnagraficaRow, Optional ByVal bSettaDatiSconto As Boolean = True)
        Dim risposta As ContactNetDS.Sk_RisposteRow
        If Not anagraficaRow Is Nothing Then
            Me.AnagraficaBindingSource.DataSource = anagraficaRow
            If bSettaDatiSconto Then
                Me.OrdineTBindingSource.Current.row.IDAnagrafica = anagraficaRow("ID")
                Me.OrdineTBindingSource.Current.row.IDListino = anagraficaRow("IDListino")
                ' AnnoStagione is read from the header here, so the season must already be set
                ' (settaAnnnoStagione) for the sample-catalogue branch to apply.
                If Me.OrdineTBindingSource.Current.row.AnnoStagione <> "/CAMP" Then
                    ' Null customer values become 0, so in this branch the header never gets
                    ' DBNull for discount codes or rates; text fields below get an empty string
                    ' instead.
                    Me.OrdineTBindingSource.Current.row.CodiceSconto1 = IIf(IsDBNull(anagraficaRow("CodiceSconto1")), 0, anagraficaRow("CodiceSconto1"))
                    Me.OrdineTBindingSource.Current.row.CodiceSconto2 = IIf(IsDBNull(anagraficaRow("CodiceSconto2")), 0, anagraficaRow("CodiceSconto2"))
                    Me.OrdineTBindingSource.Current.row.CodiceSconto3 = IIf(IsDBNull(anagraficaRow("CodiceSconto3")), 0, anagraficaRow("CodiceSconto3"))
                    Me.OrdineTBindingSource.Current.row.CodiceSconto4 = IIf(IsDBNull(anagraficaRow("CodiceSconto4")), 0, anagraficaRow("CodiceSconto4"))
                    Me.OrdineTBindingSource.Current.row.Sconto1 = IIf(IsDBNull(anagraficaRow("Sconto1")), 0, anagraficaRow("Sconto1"))
                    Me.OrdineTBindingSource.Current.row.Sconto2 = IIf(IsDBNull(anagraficaRow("Sconto2")), 0, anagraficaRow("Sconto2"))
                    Me.OrdineTBindingSource.Current.row.Sconto3 = IIf(IsDBNull(anagraficaRow("Sconto3")), 0, anagraficaRow("Sconto3"))
                    Me.OrdineTBindingSource.Current.row.Sconto4 = IIf(IsDBNull(anagraficaRow("Sconto4")), 0, anagraficaRow("Sconto4"))
                    If Not IsDBNull(anagraficaRow("Pagamento")) Then
                        Me.OrdineTBindingSource.Current.row.Pagamento = anagraficaRow("Pagamento")
                    Else
                        Me.OrdineTBindingSource.Current.row.Pagamento = ""
                    End If
                    If Not IsDBNull(anagraficaRow("Corriere")) Then
                        Me.OrdineTBindingSource.Current.row.Corriere = anagraficaRow("Corriere")
                    Else
                        Me.OrdineTBindingSource.Current.row.Corriere = ""
                    End If
                    If Not IsDBNull(anagraficaRow("Causale")) Then
                        Me.OrdineTBindingSource.Current.row.Causale = anagraficaRow("Causale")
                    Else
                        Me.OrdineTBindingSource.Current.row.Causale = ""
                    End If
                    If Not IsDBNull(anagraficaRow("Agente")) Then
                        Me.OrdineTBindingSource.Current.row.Agente = anagraficaRow("Agente")
                    Else
                        Me.OrdineTBindingSource.Current.row.Agente = ""
                    End If
                Else
                    ' In the sample catalogue, payment and the first discount come from the
                    ' current user's settings, with defaults "" and "0". The customer's own
                    ' discounts are ignored and the other three are set to 0.
                    Me.OrdineTBindingSource.Current.row.Pagamento = SettingsManager.ReadSetting("SETTINGS", "PagamentoCampionario", "", frmMain.utenteCorrente.Nome)
                    Me.OrdineTBindingSource.Current.row.Sconto1 = SettingsManager.ReadSetting("SETTINGS", "ScontoCampionario", "0", frmMain.utenteCorrente.Nome)
                    Me.OrdineTBindingSource.Current.row.Sconto2 = 0
                    Me.OrdineTBindingSource.Current.row.Sconto3 = 0
                    Me.OrdineTBindingSource.Current.row.Sconto4 = 0
                End If
            End If
            ' The warning is shown whether or not discount data were copied.
            If anagraficaRow("stato") = "PRATICA LEGALE" Then
                frmMsgBox.MostraMessaggio("Attenzione il cliente si trova nello status <PRATICA LEGALE>", frmMsgBox.tipoFinestra.Ok, frmMsgBox.defaultposition.Si)
            End If

            risposta = Nothing
            ' Refills the shipping-site picker with this customer's sites, looked up by its ID as
            ' text. A site chosen later is copied into the header by mccSpedizione_ValueChanged.
            mccSpedizione.DataSource = AnagraficaManager.getSediAnagrafica(anagraficaRow("ID").ToString)
            OrdineTBindingSource.ResetBindings(False)
            AnagraficaBindingSource.ResetBindings(False)
        End If
    End Sub

    ''' <summary>
    ''' Writes the season into the header and points the list grid at the matching table and layout.
    ''' A normal season uses ListinoOrdine, reloaded from ListinoManager with "EUI"; "/CAMP" uses
    ''' Articoli_Campionario, which GridEXListino_FilterApplied fills later. An empty season changes
    ''' nothing. Errors are logged and shown, and Finally clears bLoadListino in every case.
    ''' </summary>
    Protected Sub settaAnnnoStagione(ByVal annoStagione As String)
        Try
            If annoStagione <> "" Then
                bLoadListino = True
                Me.OrdineTBindingSource.Current.row.AnnoStagione = annoStagione
                If annoStagione <> "/CAMP" Then
                    grigliaListinoBindindSource.DataMember = "ListinoOrdine"
                    grigliaListinoBindindSource.DataSource = Me.ContactNetDS
                    GridEXListino.CurrentLayout = GridEXListino.Layouts("Listino")
                    ' If the named layout is not found, only the binding source is rebound.
                    If Not GridEXListino.CurrentLayout Is Nothing Then
                        GridEXListino.CurrentLayout.DataSource = grigliaListinoBindindSource
                    End If
                    ' Cleared before loading so that a change of season does not mix rows from two
                    ' lists.
                    Me.ContactNetDS.ListinoOrdine.Clear()
                    ListinoManager.getInstance.getListino("EUI", annoStagione, Me.ContactNetDS.ListinoOrdine)
                Else
                    grigliaListinoBindindSource.DataMember = "Articoli_Campionario"
                    grigliaListinoBindindSource.DataSource = Me.ContactNetDS
                    GridEXListino.CurrentLayout = GridEXListino.Layouts("Articoli")
                    If Not GridEXListino.CurrentLayout Is Nothing Then
                        GridEXListino.CurrentLayout.DataSource = grigliaListinoBindindSource
                    End If
                End If
                grigliaListinoBindindSource.ResetBindings(False)
                OrdineTBindingSource.ResetBindings(False)

            End If
        Catch ex As Exception
            fendalia.common.MyLog.SystemError(Me.GetType.Name, "Errore caricamento listino", ex)
            frmMsgBox.MostraMessaggio("Errore caricamento listino: " & ex.Message, frmMsgBox.tipoFinestra.Ok, frmMsgBox.defaultposition.Si)
        Finally
            bLoadListino = False
        End Try
    End Sub

#Region "Data Consegna"

    ''' <summary>
    ''' Each of the three combos runs the same check. SelectionChangeCommitted fires only on a user
    ''' choice, so SettaComboConsegna setting the combos in code does not re-enter the check.
    ''' </summary>
    Private Sub cmbConsegnaAnno_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbConsegnaAnno.SelectionChangeCommitted
        controllaDataConsegna()
    End Sub

    Private Sub cmbConsegnaMese_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbConsegnaMese.SelectionChangeCommitted
        controllaDataConsegna()
    End Sub

    Private Sub cmbConsegnaGiorno_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbConsegnaGiorno.SelectionChangeCommitted
        controllaDataConsegna()
    End Sub

    ''' <summary>
    ''' For a normal season, compares the date from the combos with the earliest date
    ''' OrdineManager.ValidaDataConsegna allows for the order date and the season's second part. For
    ''' "/CAMP" nothing is checked or stored.
    ''' </summary>
    Public Sub controllaDataConsegna()
        Dim dataConsegna As Date
        Dim dataValida As Date
        If AnnoStagioneEditBox.Text <> "/CAMP" Then
            dataConsegna = GetDataConsegna()
            ' Takes the text after the first "/", so "XX/YY" passes "YY". Text without "/" skips
            ' the check.
            Dim partiStagione() As String = Split(AnnoStagioneEditBox.Text, "/")
            If partiStagione.Length < 2 Then Exit Sub
            dataValida = OrdineManager.ValidaDataConsegna(DataDateTimePicker.Value, partiStagione(1))
            ' The header holds the date the combos show. An earlier date is replaced with the
            ' earliest allowed one, and the combos are set again to match.
            If dataConsegna < dataValida Then
                frmMsgBox.MostraMessaggio("Attenzione data consegna non valida! ", frmMsgBox.tipoFinestra.Ok, frmMsgBox.defaultposition.Si)
                Me.OrdineTBindingSource.Current.Row.item("dataConsegna") = dataValida
                SettaComboConsegna()
            Else
                Me.OrdineTBindingSource.Current.Row.item("dataConsegna") = dataConsegna
            End If
        End If
    End Sub

#End Region

    ''' <summary>
    ''' A discount typed in the header recomputes the net total with the new value.
    ''' </summary>
    Private Sub ScontoTextBox_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sconto1TextBox.ValueChanged, Sconto2TextBox.ValueChanged, Sconto3TextBox.ValueChanged, Sconto4TextBox.ValueChanged
        ' Without a current header there is no row to write the discount into.
        If Me.OrdineTBindingSource.Current Is Nothing Then
            Return
        End If
        ' Writes the edited discount into its column of the header row before the net total is
        ' recomputed.
        Dim colonna As String = CType(sender, Control).DataBindings("Value").BindingMemberInfo.BindingField
        ' An empty box stores DBNull, which azzeraSconto turns into 0 when the net is computed.
        Me.OrdineTBindingSource.Current.row.item(colonna) = IIf(sender.Value Is Nothing, DBNull.Value, sender.Value)
        ' The net is only recomputed once a gross total exists; before the first
        ' calcolaTotaliDocumento the discount is just stored.
        If Not IsDBNull(Me.OrdineTBindingSource.Current.row("TotaleValoreLordo")) Then
            Me.OrdineTBindingSource.Current.row.item("TotaleValoreNetto") = calcolaSconto(Me.OrdineTBindingSource.Current.row("TotaleValoreLordo"))
            Me.OrdineTBindingSource.ResetBindings(False)
        End If
    End Sub

    ''' <summary>
    ''' The chosen shipping site (a row of the customer's sites) is copied into the order header.
    ''' </summary>
    Private Sub mccSpedizione_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles mccSpedizione.ValueChanged
        ' Only a selected DataRowView carries a site row to copy; other items, or no header, are
        ' ignored.
        If TypeOf Me.mccSpedizione.SelectedItem Is DataRowView AndAlso Not Me.OrdineTBindingSource.Current Is Nothing Then
            copiaSpedizione(Me.mccSpedizione.SelectedItem.row, Me.OrdineTBindingSource.Current.row)
        End If
    End Sub

    Private Sub GridEXRigheOrdine_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridEXRigheOrdine.DoubleClick
        modificaRiga()
    End Sub

    ''' <summary>
    ''' Opens the current line's sizes and colours in the article dialog; on OK the line's
    ''' quantity, value and totals are rebuilt from them.
    ''' </summary>
    Public Sub modificaRiga()
        ' With no selected line that has data behind it, there is nothing to edit.
        If GridEXRigheOrdine.CurrentRow Is Nothing OrElse GridEXRigheOrdine.CurrentRow.DataRow Is Nothing Then
            Return
        End If
        Dim rigaOrdine As ContactNetDS.OrdineDRow = GridEXRigheOrdine.CurrentRow.DataRow.row
        ' The line's size/colour rows are imported into a separate table, so the dialog works on
        ' copies. The dataset rows are left to aggiornaRigaDaTaglie.
        Dim taglieRiga As New ContactNetDS.OrdineD_TagliaColoreDataTable
        For Each rigaTaglia As ContactNetDS.OrdineD_TagliaColoreRow In rigaOrdine.GetOrdineD_TagliaColoreRows
            taglieRiga.ImportRow(rigaTaglia)
        Next
        Dim taglieColore As ContactNetDS.OrdineD_TagliaColoreDataTable
        ' The dialog gets the article, order number, line number, season, order date and delivery
        ' date from the header and its controls.
        taglieColore = articoloDialog.seleziona(rigaOrdine.CodiceArticolo, rigaOrdine.LineaArticolo, NumeroOrdineTTextBox.Text, rigaOrdine.Riga, AnnoStagioneEditBox.Text, DataDateTimePicker.Value, GetDataConsegna(), taglieRiga)
        aggiornaRigaDaTaglie(rigaOrdine, taglieColore)
    End Sub

    ''' <summary>
    ''' Shows the photo (file Immagine under pathImg) and the stock of the article selected in the
    ''' price list; skipped while settaAnnnoStagione is loading the list.
    ''' </summary>
    Private Sub GridEXListino_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridEXListino.SelectionChanged
        If bLoadListino OrElse GridEXListino.CurrentRow Is Nothing OrElse GridEXListino.CurrentRow.DataRow Is Nothing Then
            Return
        End If
        Dim rigaListino As DataRow = GridEXListino.CurrentRow.DataRow.row

        Dim fileImg As String = ""
        ' A photo is looked up only when there is a base folder and a non-empty Immagine value.
        If pathImg <> "" AndAlso Not IsDBNull(rigaListino.Item("Immagine")) AndAlso rigaListino.Item("Immagine") <> "" Then
            fileImg = System.IO.Path.Combine(pathImg, rigaListino.Item("Immagine"))
        End If
        ' A missing file clears the picture, so the previous article's photo is not left showing.
        If fileImg <> "" AndAlso System.IO.File.Exists(fileImg) Then
            pbArticolo.Image = Image.FromFile(fileImg)
        Else
            pbArticolo.Image = Nothing
        End If

        ' Stock is reloaded on every selection, whether or not a photo was found.
        caricaGiacenza(rigaListino.Item("Codice"), rigaListino.Item("Linea"))
    End Sub

    ''' <summary>
    ''' Replaces the Ar_Disponibilita table with the rows for this article code and line, passed as
    ''' parameters. The adapter opens and closes the connection itself during Fill.
    ''' </summary>
    Private Sub caricaGiacenza(ByVal codiceArticolo As String, ByVal linea As String)
        Dim conn As New SqlClient.SqlConnection(My.Settings.ContactNet_ConnectionString)
        Dim cm As New SqlClient.SqlCommand("SELECT * FROM dbo.Ar_Disponibilita WHERE CodiceArticolo = @codiceArticolo AND Linea = @linea", conn)
        cm.Parameters.Add("@codiceArticolo", SqlDbType.NVarChar).Value = codiceArticolo
        cm.Parameters.Add("@linea", SqlDbType.NVarChar).Value = linea
        ' Cleared first because Fill adds to existing rows, so the previous article's stock would
        ' otherwise remain.
        Me.ContactNetDS.Ar_Disponibilita.Clear()
        Dim da As New SqlClient.SqlDataAdapter(cm)
        da.Fill(Me.ContactNetDS.Ar_Disponibilita)
    End Sub

    ''' <summary>
    ''' In the sample catalogue ("/CAMP") the grid lists Articoli_Campionario, which is loaded here
    ''' from the code and description typed in the filter row (the filter compares with
    ''' Contains). The seasonal price list is loaded whole by settaAnnnoStagione and only filtered.
    ''' </summary>
    Private Sub GridEXListino_FilterApplied(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridEXListino.FilterApplied
        ' Outside the sample catalogue, the grid's own filter on the already-loaded list is
        ' enough.
        If AnnoStagioneEditBox.Text = "/CAMP" Then
            Dim codice As String = GridUtil.valoreFiltro(GridEXListino.RootTable.FilterApplied, "Codice")
            Dim descrizione As String = GridUtil.valoreFiltro(GridEXListino.RootTable.FilterApplied, "Descrizione")
            ' Stops GridEXListino_SelectionChanged from reacting while the table is refilled;
            ' Finally clears it even if the search throws.
            bLoadListino = True
            Try
                ' Both values are wrapped in "%"; for example, code "AB" is sent as "%AB%", and an
                ' empty field is sent as "%%".
                ArticoloManager.findByCodiceDescrizioneCampionario(Me.ContactNetDS.Articoli_Campionario, "%" & codice & "%", "%" & descrizione & "%")
            Finally
                bLoadListino = False
            End Try
        End If
    End Sub

    ''' <summary>
    ''' A deleted line's size/colour rows go with it, so the save deletes them too; then the totals
    ''' are recomputed.
    ''' </summary>
    Private Sub GridEXRigheOrdine_RecordsDeleted(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridEXRigheOrdine.RecordsDeleted
        ' Select() with no filter returns only rows not marked deleted. Each remaining size/colour
        ' row whose parent line can no longer be found is deleted, so the save removes it too.
        For Each rigaTaglia As ContactNetDS.OrdineD_TagliaColoreRow In Me.ContactNetDS.OrdineD_TagliaColore.Select()
            If rigaTaglia.OrdineDRowParent Is Nothing Then rigaTaglia.Delete()
        Next
        ' Totals are recomputed after the orphans are removed, from the lines not marked deleted.
        calcolaTotaliDocumento()
    End Sub

End Class
End Namespace
