Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms

Namespace ContactNet.Tests
    ''' <summary>
    ''' Documents (delivery notes and invoices): prices by size, fulfilment of origin lines, saving
    ''' and the transfer file. Each test uses document numbers no other test uses.
    ''' </summary>
    Public Class DocumentoTests




        ''' <summary>Sizes 2-4 band 1, 5-6 band 2, 7-8 band 3, 9 in no band.</summary>
        Private Shared Function Articolo() As ContactNetDS.Articoli_CampionarioRow
            Dim a As ContactNetDS.Articoli_CampionarioRow = New ContactNetDS.Articoli_CampionarioDataTable().NewArticoli_CampionarioRow
            ' Sizes outside TagliaMin to TagliaMax get no price; each TagliaMaxPrezzo is the last
            ' size of its band, so each band starts at the size after the previous band's last.
            a.TagliaMin = 2 : a.TagliaMax = 9
            a.TagliaMaxPrezzo1 = 4 : a.TagliaMaxPrezzo2 = 6 : a.TagliaMaxPrezzo3 = 8
            Return a
        End Function

        Private Shared Function Documento(ByVal ds As ContactNetDS, ByVal numero As String, ByVal tipo As String, ByVal rif As String) As ContactNetDS.DocumentoTRow
            ' Only in-memory rows, nothing is written here; header, line and size row share the
            ' number and Riga 10, which is what ties them together when saved.
            Dim t As ContactNetDS.DocumentoTRow = ds.DocumentoT.NewDocumentoTRow
            t.NumeroDocumentoT = numero : t.Tipo = tipo : t.NumeroRiferimento = rif : t.Data = Today
            ds.DocumentoT.Rows.Add(t)
            Dim d As ContactNetDS.DocumentoDRow = ds.DocumentoD.NewDocumentoDRow
            d.ID = Guid.NewGuid : d.NumeroDocumentoT = numero : d.Riga = 10 : d.CodiceArticolo = "A1"
            d.Qta = 3 : d.GroupIns = 0 : d.UserIns = "test" : d.DtaIns = Now
            ds.DocumentoD.Rows.Add(d)
            Dim tc As ContactNetDS.DocumentoD_TagliaColoreRow = ds.DocumentoD_TagliaColore.NewDocumentoD_TagliaColoreRow
            tc.ID = Guid.NewGuid : tc.NumeroDocumentoT = numero : tc.Riga = 10 : tc.Sequenza = 10 : tc.Colore = "01"
            ' Qta3 matches the line's Qta of 3; the save test reads it back from the database.
            tc.Qta3 = 3 : tc.DtaIns = Now
            ds.DocumentoD_TagliaColore.Rows.Add(tc)
            Return t
        End Function



        ''' <summary>
        ''' A customer with an order line still to deliver (5 pieces of size 1, article in sizes 1-3 at
        ''' 10 each) and a saved header of the given type for the customer; returns the header's number.
        ''' </summary>
        Private Shared Function Scenario(ByVal tipo As String, ByRef ordine As String, ByRef articolo As String) As String
            ' Every key is a fresh Chiave, so each call seeds a separate customer, order, article
            ' and header; ordine and articolo are returned ByRef.
            Dim cliente As Guid = Guid.NewGuid, numero As String = Chiave()
            ordine = Chiave() : articolo = Chiave()
            Esegui("INSERT INTO Anagrafica (ID, Codice, RagioneSociale, Stato, Corriere, Profilo, GroupIns, UserIns, DtaIns) VALUES (@p0, @p1, 'Cliente', 'ATTIVO', '', '', 0, 'test', @p2)", cliente, Chiave(), Now)
            ' Sizes 1 to 3 with every band ending at 3, so all sizes take PrezzoFascia1, which is
            ' 10 in the price list below.
            Esegui("INSERT INTO Articoli_Campionario (ID, Codice, Linea, Descrizione, Taglie, TagliaMin, TagliaMax, TagliaMaxPrezzo1, TagliaMaxPrezzo2, TagliaMaxPrezzo3, GroupIns, UserIns, DtaIns) " & _
                   "VALUES (@p0, @p1, 'L1', 'Scarpa', 'T1', 1, 3, 3, 3, 3, 0, 'test', @p2)", Guid.NewGuid, articolo, Now)
            Esegui("INSERT INTO Ar_Listini (ID, AnnoStagione, CodiceListino, Linea, CodiceArticolo, PrezzoFascia1, PrezzoFascia2, PrezzoFascia3, DtaIns) VALUES (@p0, '2030/PE', 'EUI', 'L1', @p1, 10, 0, 0, @p2)", Guid.NewGuid, articolo, Now)
            Esegui("INSERT INTO OrdineT (NumeroOrdineT, IDAnagrafica, AnnoStagione) VALUES (@p0, @p1, '2030/PE')", ordine, cliente)
            ' The order line's ValoreLordo of 50 is its 5 pieces at 10.
            Esegui("INSERT INTO OrdineD (ID, NumeroOrdineT, Riga, CodiceArticolo, LineaArticolo, DescrizioneArticolo, Qta, ValoreLordo, UserIns, DtaIns) VALUES (@p0, @p1, 10, @p2, 'L1', 'Scarpa', 5, 50, 'test', @p3)", Guid.NewGuid, ordine, articolo, Now)
            ' All five pieces are in size 1 of colour 01, priced 10.
            Esegui("INSERT INTO OrdineD_TagliaColore (ID, NumeroOrdineT, Riga, Sequenza, Colore, Qta, Qta1, Prezzo1, DtaIns) VALUES (@p0, @p1, 10, 10, '01', 5, 5, 10, @p2)", Guid.NewGuid, ordine, Now)
            ' Document date and delivery date are both today through @p3; totals start at zero, so
            ' any total asserted later comes from the editor's save.
            Esegui("INSERT INTO DocumentoT (NumeroDocumentoT, Tipo, IDAnagrafica, AnnoStagione, Data, DataConsegna, Resa, Sconto1, Sconto2, Sconto3, Sconto4, TotalePezzi, TotalePezziFattura, TotaleValoreLordo, TotaleValoreNetto) " & _
                   "VALUES (@p0, @p1, @p2, '2030/PE', @p3, @p3, 0, 0, 0, 0, 0, 0, 0, 0, 0)", numero, tipo, cliente, Today)
            Return numero
        End Function

        ''' <summary>
        ''' The document editor as the program hosts it: signed in, in a shown window, on a saved
        ''' document.
        ''' </summary>
        Private Shared Function ApriDocumento(ByVal numero As String) As viewDocumento
            ' Called for its side effect: it signs in the main window's default instance, which
            ' the editor reads.
            Principale()
            Dim view As New viewDocumento
            Dim finestra As New Form
            finestra.Controls.Add(view)
            Dim params As New Hashtable
            params.Add("numero", numero)
            ' start runs before the window is shown; DoEvents then lets the messages queued by
            ' showing it run before the test goes on.
            view.start(params)
            finestra.Show()
            Application.DoEvents()
            Return view
        End Function

        ''' <summary>Confirms the size dialog as soon as it shows, with the quantities it offers.</summary>
        Private Shared Sub ConfermaTaglie()
            ' A one-shot timer: it stops at the first visible size dialog, totals its quantities
            ' and sets DialogResult OK, which closes the modal dialog. It must be armed before the
            ' call that opens the dialog, since that call blocks until the dialog closes.
            Dim timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick, Sub()
                                       For Each f As Form In Application.OpenForms
                                           Dim dlg As frmDialogSceltaArticoloDocumento = TryCast(f, frmDialogSceltaArticoloDocumento)
                                           If dlg IsNot Nothing AndAlso dlg.Visible Then
                                               timer.Stop()
                                               dlg.calcolaQtaTotale()
                                               dlg.DialogResult = DialogResult.OK
                                               Return
                                           End If
                                       Next
                                   End Sub
            timer.Start()
        End Sub

        ''' <summary>
        ''' Taking a whole open order line into a delivery note links the new line to its origin and
        ''' marks the order line as fully delivered.
        ''' </summary>
        <Fact>
        Public Sub Documento_DaRigaOrdineAperta_EvadeLOrdine()
            Dim ordine As String = Nothing, articolo As String = Nothing
            Dim numero As String = Scenario("VIS", ordine, articolo)
            Dim view As viewDocumento = ApriDocumento(numero)
            ' documentiEvasiDS holds the open lines the editor offers for taking; the scenario's
            ' order line is found there by its number.
            Dim aperte As ContactNetDS = Membro(view, "documentiEvasiDS")
            Dim riga As DataRow = aperte.OrdineD.Select("NumeroOrdineT = '" & ordine & "'")(0)

            ' Armed first, because aggiungiRigaInevasa shows the size dialog modally and returns
            ' only once it closes.
            ConfermaTaglie()
            view.aggiungiRigaInevasa(riga)
            Assert.True(view.salva())

            Dim righe As New ContactNetDS.DocumentoDDataTable
            Call New ContactNetDSTableAdapters.DocumentoDTableAdapter().FillByNumeroDocumentoT(righe, numero)
            ' The document line records the origin order and Riga 10 and takes all 5 offered
            ' pieces.
            Assert.Equal({ordine, "10", "5"}, {righe(0).NumeroTOrigine, CStr(righe(0).RigaOrigine), CStr(CInt(righe(0).Qta))})
            Assert.Equal("EVASO", CStr(Esegui("SELECT StatoEvasione FROM OrdineD WHERE NumeroOrdineT = @p0", ordine)))
            ' Size 1's delivered quantity on the order reaches the full 5, and the header total
            ' goes from 0 to 5 on save.
            Assert.Equal(5, CInt(Esegui("SELECT QtaEvasa1 FROM OrdineD_TagliaColore WHERE NumeroOrdineT = @p0", ordine)))
            Assert.Equal(5, CInt(Esegui("SELECT TotalePezzi FROM DocumentoT WHERE NumeroDocumentoT = @p0", numero)))
        End Sub

        ''' <summary>
        ''' In the size dialog, showing all sizes keeps a quantity already typed and offers the
        ''' article's colours.
        ''' </summary>
        <Fact>
        Public Sub MostraTutteLeTaglie_TieneLeQuantitaScritteEIColori()
            Dim ordine As String = Nothing, articolo As String = Nothing
            Dim view As viewDocumento = ApriDocumento(Scenario("VIS", ordine, articolo))
            ' Added after the editor has opened; this is the single colour the dialog must list.
            Esegui("INSERT INTO Ar_Colori_Campionario (ID, Linea, CodiceArticolo, CodiceColore, Descrizione, DtaIns) VALUES (@p0, 'L1', @p1, '01', 'Nero', @p2)", Guid.NewGuid, articolo, Now)
            Dim riga As DataRow = CType(Membro(view, "documentiEvasiDS"), ContactNetDS).OrdineD.Select("NumeroOrdineT = '" & ordine & "'")(0)
            AlDialogo(Of frmDialogSceltaArticoloDocumento)(Sub() view.aggiungiRigaInevasa(riga), Sub(d)
                                                                                                 Dim griglia As Janus.Windows.GridEX.GridEX = Membro(d, "gridScelta")
                                                                                                 Dim comandi As Object = Membro(d, "cmdDialogManager")
                                                                                                 ' The 4 typed in size 2 must survive the command,
                                                                                                 ' which is run through the command manager's
                                                                                                 ' protected OnCommandClick as a click would run it.
                                                                                                 griglia.CurrentRow.Cells("Qta2").Value = 4
                                                                                                 comandi.GetType.GetMethod("OnCommandClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(comandi, {Membro(d, "cmdMostraTutteTaglia")})
                                                                                                 Assert.Equal("4", griglia.CurrentRow.Cells("Qta2").Value.ToString)
                                                                                                 Assert.Equal(1, griglia.RootTable.Columns("colore").ValueList.Count)
                                                                                                 ' Closing the dialog lets aggiungiRigaInevasa
                                                                                                 ' return, and with it AlDialogo.
                                                                                                 d.Close()
                                                                                             End Sub)
        End Sub

        ''' <summary>
        ''' A new delivery note from the ribbon: once the customer chooser is answered, the header's
        ''' delivery date is the one ValidaDataConsegna gives, on screen and after saving.
        ''' </summary>
        <Fact>
        Public Sub NuovaBolla_IlSelettoreELaTestataHannoLaConsegnaValida()
            Dim cliente As Guid = Guid.NewGuid
            Esegui("INSERT INTO Anagrafica (ID, Codice, RagioneSociale, Stato, IDListino, Corriere, Profilo, GroupIns, UserIns, DtaIns) VALUES (@p0, @p1, 'Cliente', 'ATTIVO', 'EUI', '', '', 0, 'test', @p2)", cliente, Chiave(), Now)
            Esegui("INSERT INTO Desvar (ID, Chiave, Sequenza, Descrizione, Tag, DtaIns) VALUES (@p0, 'ANNO', 1, '2030', '2030', @p1)", Guid.NewGuid, Now)
            Dim view As viewDocumento = Nothing
            ' The ribbon command opens the modal chooser, so it runs as AlDialogo's command; the
            ' new editor is kept through the lambda's assignment.
            AlDialogo(Of frmDialogSceltaClienteStagione)(Sub() view = Comando("rcmdNuovaBolla"), Sub(d)
                                                                                                  Dim clienti As DataTable = CType(Membro(d, "gridScelta"), Janus.Windows.GridEX.GridEX).DataSource
                                                                                                  ' Narrowing the chooser's rows to this customer
                                                                                                  ' leaves it as the row OK picks; DoEvents lets the
                                                                                                  ' grid follow the filter first.
                                                                                                  clienti.DefaultView.RowFilter = "ID = '" & cliente.ToString & "'"
                                                                                                  Application.DoEvents()
                                                                                                  CType(Membro(d, "btnOK"), Button).PerformClick()
                                                                                              End Sub)
            ' Computed with ValidaDataConsegna from now and an empty string.
            Dim consegna As Date = OrdineManager.ValidaDataConsegna(Now, "")
            Assert.Equal(consegna, CType(Membro(view, "dtpConsegna"), DateTimePicker).Value)
            Assert.True(view.salva())
            Assert.Equal(consegna, Esegui("SELECT DataConsegna FROM DocumentoT WHERE IDAnagrafica = @p0", cliente))
        End Sub

        ''' <summary>
        ''' Invoicing two open lines of one delivery note makes two invoice lines, and both origin
        ''' lines record what was taken from them.
        ''' </summary>
        <Fact>
        Public Sub Fattura_DueRigheAperteDiUnaBolla_DueRigheEEntrambeEvase()
            Dim ordine As String = Nothing, articolo As String = Nothing
            Dim fattura As String = Scenario("FAT", ordine, articolo), bolla As String = Chiave()
            ' The delivery note copies IDAnagrafica from the invoice's header, so both belong to
            ' the same customer.
            Esegui("INSERT INTO DocumentoT (NumeroDocumentoT, Tipo, IDAnagrafica) SELECT @p0, 'VIS', IDAnagrafica FROM DocumentoT WHERE NumeroDocumentoT = @p1", bolla, fattura)
            For riga As Integer = 10 To 20 Step 10
                Esegui("INSERT INTO DocumentoD (ID, NumeroDocumentoT, Riga, CodiceArticolo, LineaArticolo, DescrizioneArticolo, Qta, ValoreLordo, GroupIns, UserIns, DtaIns) VALUES (@p0, @p1, @p2, @p3, 'L1', 'Scarpa', 2, 20, 0, 'test', @p4)", Guid.NewGuid, bolla, riga, articolo, Now)
                Esegui("INSERT INTO DocumentoD_TagliaColore (ID, NumeroDocumentoT, Riga, Sequenza, Colore, Qta, Qta1, QtaFattura1, Prezzo1, DtaIns) VALUES (@p0, @p1, @p2, 10, '01', 2, 2, 2, 10, @p3)", Guid.NewGuid, bolla, riga, Now)
            Next
            Dim view As viewDocumento = ApriDocumento(fattura)
            Dim aperte As ContactNetDS = Membro(view, "documentiEvasiDS")
            ' Taken in Riga order, with the dialog handler armed anew for each line, since
            ' ConfermaTaglie stops after one dialog.
            For Each r As DataRow In aperte.DocumentoD.Select("NumeroDocumentoT = '" & bolla & "'", "Riga")
                ConfermaTaglie()
                view.aggiungiRigaInevasa(r)
            Next
            Assert.True(view.salva())

            ' Each taken line is a line of its own, and each origin line keeps what was taken from it.
            Assert.Equal(2, CInt(Esegui("SELECT COUNT(*) FROM DocumentoD WHERE NumeroDocumentoT = @p0 AND NumeroTOrigine = @p1", fattura, bolla)))
            ' 4 is the 2 pieces of each of the two lines.
            Assert.Equal(4, CInt(Esegui("SELECT SUM(QtaEvasa1) FROM DocumentoD_TagliaColore WHERE NumeroDocumentoT = @p0", bolla)))
        End Sub

        ''' <summary>
        ''' stampa writes the transfer file and sets the state: a delivery note needs a reference
        ''' number and becomes STAMPATO, a second print asks before going on, and an invoice becomes
        ''' INVIATO/AS400.
        ''' </summary>
        <Fact>
        Public Sub Stampa_ScriveIlFileAS400EImpostaLoStato()
            ' The two document states, with Codice S and I, which the assertions below read back
            ' by Descrizione.
            Esegui("INSERT INTO Desvar (ID, Chiave, Sequenza, Codice, Descrizione, DtaIns) VALUES (@p0, 'STATO_DOCUMENTO', 1, 'S', 'STAMPATO', @p1)", Guid.NewGuid, Now)
            Esegui("INSERT INTO Desvar (ID, Chiave, Sequenza, Codice, Descrizione, DtaIns) VALUES (@p0, 'STATO_DOCUMENTO', 2, 'I', 'INVIATO/AS400', @p1)", Guid.NewGuid, Now)
            Dim ordine As String = Nothing, articolo As String = Nothing
            Dim bolla As String = Scenario("VIS", ordine, articolo)
            ' One line, so the file holds one header record and one detail record.
            Esegui("INSERT INTO DocumentoD (ID, NumeroDocumentoT, Riga, CodiceArticolo, Qta, GroupIns, UserIns, DtaIns) VALUES (@p0, @p1, 10, @p2, 2, 0, 'test', @p3)", Guid.NewGuid, bolla, articolo, Now)
            ' A second scenario for the invoice with its own customer, order and article; ordine
            ' is overwritten and no article number is kept.
            Dim fattura As String = Scenario("FAT", ordine, Nothing)

            ' A delivery note needs its reference number before it is sent.
            Dim view As viewDocumento = ApriDocumento(bolla)
            ' With no reference number typed, stampa refuses and returns False.
            Assert.False(view.stampa())
            CType(Membro(view, "NumeroRifTextBox"), TextBox).Text = Chiave()
            Assert.True(view.stampa())
            ' The file goes to an AS400 folder under the current directory, named by document kind
            ' and number.
            Dim righe() As String = File.ReadAllLines(Path.Combine("AS400", "BOLLA_" & bolla & ".txt"))
            ' Records are tab-separated: first T and the document number, then D with the article
            ' code as field 11 counting from 0.
            Assert.StartsWith("T" & vbTab & bolla & vbTab, righe(0))
            Assert.Equal({"D", articolo}, {righe(1).Split(vbTab)(0), righe(1).Split(vbTab)(11)})
            Assert.Equal(2, righe.Length)
            Assert.Equal("STAMPATO", CType(Membro(view, "cmbStato"), ComboBox).SelectedValue)
            Assert.Equal("STAMPATO", Esegui("SELECT Stato FROM DocumentoT WHERE NumeroDocumentoT = @p0", bolla))
            ' The same editor still saves and, once the user goes on, sends again.
            Dim riferimento As String = Chiave()
            CType(Membro(view, "NumeroRifTextBox"), TextBox).Text = riferimento
            ' The document is already printed, so stampa first asks through frmMsgBox; Yes lets it
            ' save the new reference and send again.
            AlDialogo(Of frmMsgBox)(Sub() Assert.True(view.stampa()), Sub(d)
                                                                          Assert.Contains("stampato", Membro(d, "lblMessaggio").Text)
                                                                          d.DialogResult = DialogResult.Yes
                                                                      End Sub)
            Assert.Equal("STAMPATO|" & riferimento, Esegui("SELECT Stato + '|' + NumeroRiferimento FROM DocumentoT WHERE NumeroDocumentoT = @p0", bolla))

            ' An invoice needs no reference number and goes straight to INVIATO/AS400 with a
            ' FATTURA file.
            view = ApriDocumento(fattura)
            Assert.True(view.stampa())
            Assert.True(File.Exists(Path.Combine("AS400", "FATTURA_" & fattura & ".txt")))
            Assert.Equal("INVIATO/AS400", CType(Membro(view, "cmbStato"), ComboBox).SelectedValue)
            Assert.Equal("INVIATO/AS400", Esegui("SELECT Stato FROM DocumentoT WHERE NumeroDocumentoT = @p0", fattura))
        End Sub

        ''' <summary>
        ''' Deleting one of two lines in the editor and saving removes that line's size rows along
        ''' with it.
        ''' </summary>
        <Fact>
        Public Sub RigaCancellata_LeSueTaglieLascianoIlDatabase()
            Dim ordine As String = Nothing, articolo As String = Nothing
            Dim numero As String = Scenario("VIS", ordine, articolo)
            For riga As Integer = 10 To 20 Step 10
                Esegui("INSERT INTO DocumentoD (ID, NumeroDocumentoT, Riga, CodiceArticolo, Qta, QtaFattura, ValoreLordo, GroupIns, UserIns, DtaIns) VALUES (@p0, @p1, @p2, @p3, 2, 2, 20, 0, 'test', @p4)", Guid.NewGuid, numero, riga, articolo, Now)
                Esegui("INSERT INTO DocumentoD_TagliaColore (ID, NumeroDocumentoT, Riga, Sequenza, Colore, Qta, Qta1, DtaIns) VALUES (@p0, @p1, @p2, 10, '01', 2, 2, @p3)", Guid.NewGuid, numero, riga, Now)
            Next
            Dim view As viewDocumento = ApriDocumento(numero)
            ' PremiCanc selects the grid's last line, Riga 20, and presses Del.
            PremiCanc(Membro(view, "GridEXRigheDocumento"))
            Assert.True(view.salva())
            RestaUnaRigaConLeSueTaglie("DocumentoD", "NumeroDocumentoT", numero)
        End Sub

        <Fact>
        Public Sub ExportExcel_LeRigheDelDocumento()
            Dim ordine As String = Nothing, articolo As String = Nothing
            Dim numero As String = Scenario("VIS", ordine, articolo)
            Esegui("INSERT INTO DocumentoD (ID, NumeroDocumentoT, Riga, CodiceArticolo, Qta, GroupIns, UserIns, DtaIns) VALUES (@p0, @p1, 10, @p2, 2, 0, 'test', @p3)", Guid.NewGuid, numero, articolo, Now)
            Dim file As String = Path.GetTempFileName()
            ' Exports the opened document to the temporary file; the text must name the
            ' CodiceArticolo column and hold the seeded article.
            ApriDocumento(numero).exportExcel(file)
            Dim testo As String = IO.File.ReadAllText(file)
            Assert.Contains("CodiceArticolo", testo)
            Assert.Contains(articolo, testo)
            IO.File.Delete(file)
        End Sub

        ''' <summary>
        ''' The price list grid starts empty and loads articles only when a filter on Codice is set.
        ''' </summary>
        <Fact>
        Public Sub FiltroListino_CaricaGliArticoliCheContengonoIlTesto()
            Dim ordine As String = Nothing, articolo As String = Nothing
            Dim view As viewDocumento = ApriDocumento(Scenario("VIS", ordine, articolo))
            Dim griglia As Janus.Windows.GridEX.GridEX = Membro(view, "GridEXListino")
            Dim articoli As ContactNetDS.Articoli_CampionarioDataTable = CType(Membro(view, "ContactNetDS"), ContactNetDS).Articoli_Campionario
            Assert.Equal(0, articoli.Count)
            ' Characters 3 to 8 of the article code come from its Guid part, so the Contains
            ' filter matches this article and no other.
            griglia.RootTable.FilterCondition = New Janus.Windows.GridEX.GridEXFilterCondition(griglia.RootTable.Columns("Codice"), Janus.Windows.GridEX.ConditionOperator.Contains, articolo.Substring(3, 6))
            Assert.Equal(articolo, articoli(0).Codice)
            Assert.Equal(1, articoli.Count)
        End Sub

        ''' <summary>
        ''' Prices per size from the bands of Articolo: sizes 2-4 take 10, 5-6 take 20, 7-8 take 30.
        ''' The return is 1×10 + 2×20 + 1×30 = 80; the 4 pieces of size 9, in no band, add nothing
        ''' and leave its price unset.
        ''' </summary>
        <Fact>
        Public Sub SettaPrezziXTaglia_PrezzoDellaFasciaDiOgniTaglia()
            Dim listino As ContactNetDS.Ar_ListiniRow = New ContactNetDS.Ar_ListiniDataTable().NewAr_ListiniRow
            listino.PrezzoFascia1 = 10 : listino.PrezzoFascia2 = 20 : listino.PrezzoFascia3 = 30
            Dim tc As ContactNetDS.DocumentoD_TagliaColoreRow = New ContactNetDS.DocumentoD_TagliaColoreDataTable().NewDocumentoD_TagliaColoreRow
            tc.Qta2 = 1 : tc.Qta5 = 2 : tc.Qta8 = 1 : tc.Qta9 = 4 : tc.QtaFattura5 = 1

            Assert.Equal(80.0, DocumentoManager.settaPrezziXTaglia(Articolo(), listino, tc, False))
            Assert.Equal({10D, 10D, 10D, 20D, 20D, 30D, 30D}, {tc.Prezzo2, tc.Prezzo3, tc.Prezzo4, tc.Prezzo5, tc.Prezzo6, tc.Prezzo7, tc.Prezzo8})
            Assert.True(tc.IsPrezzo1Null AndAlso tc.IsPrezzo9Null)
            ' Net value on invoiced quantities, the quantity where none is given.
            Assert.Equal(60D, tc.ValoreNetto)
            ' The 60 above is 1×10 for size 2, the one invoiced piece of size 5 at 20 and 1×30 for
            ' size 8; with a price list given, PrezzoFascia1 stays unset.
            Assert.True(tc.IsPrezzoFascia1Null)

            ' With no price list and True, the call returns 0 and sets the prices and
            ' PrezzoFascia1 to 0 instead of leaving them unset.
            Assert.Equal(0.0, DocumentoManager.settaPrezziXTaglia(Articolo(), Nothing, tc, True))
            Assert.Equal({0D, 0D}, {tc.Prezzo2, tc.PrezzoFascia1})
        End Sub

        ''' <summary>
        ''' evadiRigaTagliaOrigine adds the taken quantities to the origin's evaded ones, size by
        ''' size, and returns the origin's total evaded.
        ''' </summary>
        <Fact>
        Public Sub EvadiRigaTagliaOrigine_SommaLePresePerTaglia()
            Dim origine As ContactNetDS.OrdineD_TagliaColoreRow = New ContactNetDS.OrdineD_TagliaColoreDataTable().NewOrdineD_TagliaColoreRow
            origine.Qta1 = 5 : origine.QtaEvasa1 = 1 : origine.Qta2 = 3
            Dim presa As ContactNetDS.DocumentoD_TagliaColoreRow = New ContactNetDS.DocumentoD_TagliaColoreDataTable().NewDocumentoD_TagliaColoreRow
            presa.Qta1 = 2 : presa.Qta2 = 3 : presa.QtaFattura1 = 1

            ' QtaEvasa1 becomes 1 + 2 = 3 and QtaEvasa2 0 + 3 = 3, so the total is 6; the second
            ' call adds only QtaFattura1's 1, giving 7.
            Assert.Equal(6D, DocumentoManager.evadiRigaTagliaOrigine(origine, presa, False))
            Assert.Equal({3D, 3D}, {origine.QtaEvasa1, origine.QtaEvasa2})
            ' With the invoiced quantities only QtaFattura1 is taken.
            Assert.Equal(7D, DocumentoManager.evadiRigaTagliaOrigine(origine, presa, True))
        End Sub

        ''' <summary>
        ''' DocumentoManager.salva writes a header with its lines and size rows, rejects a second
        ''' delivery note with the same reference number without writing anything, and deletes
        ''' everything when all three are deleted.
        ''' </summary>
        <Fact>
        Public Sub Salva_ScriveRilegge_RiferimentoDoppioAnnullaTutto()
            Dim primo As String = Chiave(), secondo As String = Chiave(), rif As String = Chiave()
            Dim ds As New ContactNetDS
            Documento(ds, primo, "VIS", rif)
            DocumentoManager.salva(ds.DocumentoT, ds.DocumentoD, ds.DocumentoD_TagliaColore, Nothing)
            Dim letto As New ContactNetDS.DocumentoD_TagliaColoreDataTable
            ' Read back through the table adapter, so the value comes from the database and not
            ' from ds.
            Call New ContactNetDSTableAdapters.DocumentoD_TagliaColoreTableAdapter().FillByNumeroDocumentoT(letto, primo)
            Assert.Equal(3D, letto(0).Qta3)
            Assert.Equal(rif, CStr(Esegui("SELECT NumeroRiferimento FROM DocumentoT WHERE NumeroDocumentoT = @p0", primo)))

            ' The same reference on an invoice is allowed; on another delivery note it is not.
            Dim altro As New ContactNetDS
            Documento(altro, Chiave(), "FAT", rif)
            DocumentoManager.salva(altro.DocumentoT, altro.DocumentoD, altro.DocumentoD_TagliaColore, Nothing)
            Dim doppio As New ContactNetDS
            Documento(doppio, secondo, "VIS", rif)
            ' The exception carries the already saved document that holds the reference, here the
            ' first one.
            Dim ex As DocumentoManager.DocumentoUniqueRifException = Assert.Throws(Of DocumentoManager.DocumentoUniqueRifException)( _
                Sub() DocumentoManager.salva(doppio.DocumentoT, doppio.DocumentoD, doppio.DocumentoD_TagliaColore, Nothing))
            Assert.Equal(primo, ex.documentoPresentRow.NumeroDocumentoT)
            ' None of the rejected document's lines reach the database.
            Assert.Equal(0, CInt(Esegui("SELECT COUNT(*) FROM DocumentoD WHERE NumeroDocumentoT = @p0", secondo)))
            ' Its header is still Added, so the rejected DataSet is not marked as saved.
            Assert.Equal(DataRowState.Added, doppio.DocumentoT(0).RowState)

            ' Deleting children and header in one save leaves nothing behind.
            ds.AcceptChanges()
            ' After AcceptChanges the rows are Unchanged, so Delete marks them Deleted and the
            ' save issues deletes; size rows, line and header are deleted in that order.
            ds.DocumentoD_TagliaColore(0).Delete() : ds.DocumentoD(0).Delete() : ds.DocumentoT(0).Delete()
            DocumentoManager.salva(ds.DocumentoT, ds.DocumentoD, ds.DocumentoD_TagliaColore, Nothing)
            Assert.Equal(0, CInt(Esegui("SELECT COUNT(*) FROM DocumentoD_TagliaColore WHERE NumeroDocumentoT = @p0", primo)))
            Assert.Equal(0, CInt(Esegui("SELECT COUNT(*) FROM DocumentoT WHERE NumeroDocumentoT = @p0", primo)))
        End Sub

    End Class
End Namespace
