Imports System.Windows.Forms

Namespace ContactNet.Tests
    ''' <summary>
    ''' The order editor: the manager's rules, and an order built through viewOrdine's own methods
    ''' in the model procedure (fixed customer 000195, sample season "/CAMP"), which opens no dialog.
    ''' </summary>
    Public Class OrdineTests




        ''' <summary>
        ''' Runs Principale, hosts a new viewOrdine on a form that is shown, and calls start with
        ''' the order number; an empty number also adds the "modello" entry, which opens a new model
        ''' order instead of loading a saved one.
        ''' </summary>
        Private Shared Function ApriOrdine(ByVal numero As String) As viewOrdine
            Principale()
            Dim finestra As New Form
            Dim vista As New viewOrdine
            ' The view is added to a form that is shown before start, so its controls have their
            ' window handles created.
            finestra.Controls.Add(vista)
            finestra.Show()
            Dim params As New Hashtable
            params.Add("numero", numero)
            If numero = "" Then
                params.Add("modello", "modello")
            End If
            vista.start(params)
            Return vista
        End Function

        ''' <summary>
        ''' A new model order with one article of 2 + 3 pieces at 10: what aggiungiArticolo does once
        ''' the article dialog returns its size/colour row.
        ''' </summary>
        Private Shared Function NuovoOrdine() As viewOrdine
            ' The customer row with code 000195 is inserted only when missing, so repeated runs
            ' add no second row with that code.
            If AnagraficaManager.getAnagraficaRowByCodice("000195") Is Nothing Then
                Esegui("INSERT INTO Anagrafica (ID, Codice, RagioneSociale, Stato, IDListino, Corriere, Causale, Profilo, GroupIns, UserIns, DtaIns) VALUES (@p0, '000195', 'Cliente modello', 'ATTIVO', 'EUI', '', '', '', 0, 'test', @p1)", Guid.NewGuid, Now)
            End If
            ' "O" plus 12 hex characters of a new Guid gives each run its own 13-character article
            ' code, so the insert below never meets an existing article.
            Dim codice As String = "O" & Guid.NewGuid.ToString("N").Substring(0, 12)
            Esegui("INSERT INTO Articoli_Campionario (ID, Codice, Linea, Descrizione, GroupIns, UserIns, DtaIns) VALUES (@p0, @p1, 'L1', 'Scarpa', 0, 'test', @p2)", Guid.NewGuid, codice, Now)

            Dim vista As viewOrdine = ApriOrdine("")
            ' Membro reads the view's OrdineDBindingSource, and AddNew adds the line through it,
            ' as the grid does.
            Dim righe As BindingSource = Membro(vista, "OrdineDBindingSource")
            righe.AddNew()
            Dim riga As ContactNetDS.OrdineDRow = righe.Current.Row
            riga.ID = Guid.NewGuid
            ' The line takes the view's key, so it belongs to the new order's header.
            riga.NumeroOrdineT = vista.getKey
            riga.Riga = 10
            ' preparaRigaOrdine fills the line from the sample article found by this code and line
            ' L1; Ordine_SalvatoERiletto later reads back its description "Scarpa".
            vista.preparaRigaOrdine(riga, ArticoloManager.findCampionarioByPK(codice, "L1"))
            ' Quantity and value start at zero; after aggiornaRigaDaTaglie the saved line reads
            ' back with Qta 5.
            riga.Qta = 0
            riga.ValoreLordo = 0
            riga.UserIns = "test"
            riga.DtaIns = Now

            ' The size/colour table holds one row: 2 + 3 = 5 pieces, and 5 pieces at 10 give a
            ' gross value of 50.
            Dim taglie As New ContactNetDS.OrdineD_TagliaColoreDataTable
            Dim taglia As ContactNetDS.OrdineD_TagliaColoreRow = taglie.NewOrdineD_TagliaColoreRow
            taglia.ID = Guid.NewGuid
            taglia.NumeroOrdineT = riga.NumeroOrdineT
            taglia.Riga = 10
            taglia.Sequenza = 10
            taglia.Colore = "NERO"
            taglia.Qta1 = 2
            taglia.Qta2 = 3
            taglia.Qta = 5
            taglia.ValoreLordo = 50
            taglia.DataConsegna = Today
            taglia.DtaIns = Now
            taglie.AddOrdineD_TagliaColoreRow(taglia)
            ' aggiornaRigaDaTaglie must return True for the line to take these size/colour rows.
            Assert.True(vista.aggiornaRigaDaTaglie(riga, taglie))
            Return vista
        End Function

        ''' <summary>
        ''' A saved order of season 2030/PE dated 14/12/2030, delivery on the 15th, with lines 10 and
        ''' 20 of one size/colour row each.
        ''' </summary>
        Private Shared Function OrdineStagionale() As String
            ' Each call inserts a new customer and order number from Chiave, so tests do not share
            ' rows.
            Dim cliente As Guid = Guid.NewGuid, numero As String = Chiave()
            Esegui("INSERT INTO Anagrafica (ID, Codice, RagioneSociale, Stato, IDListino, Corriere, Causale, Profilo, GroupIns, UserIns, DtaIns) VALUES (@p0, @p1, 'Cliente', 'ATTIVO', 'EUI', '', '', '', 0, 'test', @p2)", cliente, Chiave(), Now)
            Esegui("INSERT INTO OrdineT (NumeroOrdineT, Data, AnnoStagione, IDAnagrafica, DataConsegna) VALUES (@p0, @p1, '2030/PE', @p2, @p3)", numero, #12/14/2030#, cliente, #12/15/2030#)
            ' The loop runs with riga 10 and 20, giving two lines of 5 pieces, each with one
            ' size/colour row and no delivery date of its own.
            For riga As Integer = 10 To 20 Step 10
                Esegui("INSERT INTO OrdineD (ID, NumeroOrdineT, Riga, CodiceArticolo, LineaArticolo, DescrizioneArticolo, Qta, ValoreLordo, UserIns, DtaIns) VALUES (@p0, @p1, @p2, 'A1', 'L1', 'Scarpa', 5, 50, 'test', @p3)", Guid.NewGuid, numero, riga, Now)
                Esegui("INSERT INTO OrdineD_TagliaColore (ID, NumeroOrdineT, Riga, Sequenza, Colore, Qta, Qta1, DtaIns) VALUES (@p0, @p1, @p2, 10, '01', 5, 5, @p3)", Guid.NewGuid, numero, riga, Now)
            Next
            Return numero
        End Function

        <Fact>
        Public Sub DateScelte_ConsegnaDeiCombiEDataDellOrdineSalvateERilette()
            Dim numero As String = OrdineStagionale()
            Dim vista As viewOrdine = ApriOrdine(numero)
            ' Dates that move no delivery earlier than the one shown, so no message is shown.
            CType(Membro(vista, "DataDateTimePicker"), DateTimePicker).Value = #12/13/2030#
            ' Index 2 of the day combo is the day that reads back as "20", so the saved delivery
            ' is 20/12/2030.
            CType(Membro(vista, "cmbConsegnaGiorno"), ComboBox).SelectedIndex = 2
            vista.controllaDataConsegna()
            Assert.True(vista.salva())
            Assert.Equal(#12/20/2030#, CDate(Esegui("SELECT DataConsegna FROM OrdineT WHERE NumeroOrdineT = @p0", numero)))
            Assert.Equal(#12/13/2030#, CDate(Esegui("SELECT Data FROM OrdineT WHERE NumeroOrdineT = @p0", numero)))

            ' Reopening the order checks that both dates come back from the database into the
            ' controls.
            Dim riaperto As viewOrdine = ApriOrdine(numero)
            Assert.Equal("20", CType(Membro(riaperto, "cmbConsegnaGiorno"), ComboBox).Text)
            Assert.Equal(#12/13/2030#, CType(Membro(riaperto, "DataDateTimePicker"), DateTimePicker).Value)

            ' A later order date moves the delivery, as its message says, of the lines and of their
            ' size/colour rows, from which an edited line takes its date again.
            AlDialogo(Of frmMsgBox)(Sub() CType(Membro(riaperto, "DataDateTimePicker"), DateTimePicker).Value = #12/22/2030#, Sub(d) d.DialogResult = DialogResult.Yes)
            Assert.True(riaperto.salva())
            ' Both size/colour rows, one per line, now carry 1/1/2031, the same date
            ' ValidaDataConsegna gives for 20/12/2030 with "I".
            Assert.Equal(2, CInt(Esegui("SELECT COUNT(*) FROM OrdineD_TagliaColore WHERE NumeroOrdineT = @p0 AND DataConsegna = @p1", numero, #1/1/2031#)))
        End Sub

        <Fact>
        Public Sub RigaCancellata_LeSueTaglieLascianoIlDatabase()
            Dim numero As String = OrdineStagionale()
            Dim vista As viewOrdine = ApriOrdine(numero)
            ' PremiCanc acts on the lines grid; after saving, the check runs on OrdineD by
            ' NumeroOrdineT for this order.
            PremiCanc(Membro(vista, "GridEXRigheOrdine"))
            Assert.True(vista.salva())
            RestaUnaRigaConLeSueTaglie("OrdineD", "NumeroOrdineT", numero)
        End Sub

        <Fact>
        Public Sub CalcolaSconto_QuattroScontiInCascata()
            ' Discounts apply one after another: 100 less 10% is 90, and 90 less 5% is 85.5.
            Assert.Equal(85.5D, OrdineManager.calcolaSconto(100, 10, 5, 0, 0))
            ' Four discounts of 50% halve 100 four times, giving 6.25.
            Assert.Equal(6.25D, OrdineManager.calcolaSconto(100, 50, 50, 50, 50))
            Assert.Equal(200D, OrdineManager.calcolaSconto(200, 0, 0, 0, 0))
        End Sub

        <Fact>
        Public Sub ValidaDataConsegna_PrimoGiornoDiConsegnaDopoLaData()
            ' With "E", 1/3 moves to 15/3, and 15/3 at 10:30 moves on to 20/3; with "I", 20/12
            ' moves to 1/1 of the next year.
            Assert.Equal(#3/15/2030#, OrdineManager.ValidaDataConsegna(#3/1/2030#, "E"))
            Assert.Equal(#3/20/2030#, OrdineManager.ValidaDataConsegna(#3/15/2030 10:30:00 AM#, "E"))
            Assert.Equal(#1/1/2031#, OrdineManager.ValidaDataConsegna(#12/20/2030#, "I"))
        End Sub

        <Fact>
        Public Sub NuovoNumeroOrdine_AvanzaIlContatore()
            Dim primo As String = OrdineManager.NuovoNumeroOrdine("XXX")
            Dim secondo As String = OrdineManager.NuovoNumeroOrdine("XXX")
            ' Numbers start with "ORD" and the two-digit current year, and each call raises the
            ' five-digit tail by one.
            Assert.StartsWith("ORD" & Format(Now, "yy"), primo)
            Assert.Equal(CInt(Right(primo, 5)) + 1, CInt(Right(secondo, 5)))
        End Sub

        <Fact>
        Public Sub Ordine_SalvatoERiletto()
            Dim vista As viewOrdine = NuovoOrdine()
            Dim numero As String = vista.getKey
            ' A model order's key starts with "MOD".
            Assert.StartsWith("MOD", numero)
            Assert.True(vista.salva())

            Dim riletto As ContactNetDS = Membro(ApriOrdine(numero), "ContactNetDS")
            Assert.Equal("/CAMP", riletto.OrdineT(0).AnnoStagione)
            ' One line of 5 pieces at 10 gives 5 pieces and 50 gross; with no discount, the net
            ' total equals the gross.
            Assert.Equal(5D, riletto.OrdineT(0).TotalePezzi)
            Assert.Equal(50D, riletto.OrdineT(0).TotaleValoreLordo)
            Assert.Equal(50D, riletto.OrdineT(0).TotaleValoreNetto)
            Assert.Equal(1, riletto.OrdineD.Count)
            Assert.Equal("Scarpa", riletto.OrdineD(0).DescrizioneArticolo)
            Assert.Equal(5D, riletto.OrdineD(0).Qta)
            Assert.Equal(3D, riletto.OrdineD_TagliaColore(0).Qta2)
        End Sub

        ''' <summary>Header and size/colour row of another order's key: the save must fail as a whole.</summary>
        <Fact>
        Public Sub Salva_UnErroreAnnullaTuttoLOrdine()
            ' "E" plus 12 hex characters gives an order number that no other run uses.
            Dim numero As String = "E" & Guid.NewGuid.ToString("N").Substring(0, 12)
            Dim primo As New ContactNetDS
            Dim taglia As ContactNetDS.OrdineD_TagliaColoreRow = primo.OrdineD_TagliaColore.NewOrdineD_TagliaColoreRow
            taglia.ID = Guid.NewGuid
            taglia.NumeroOrdineT = numero
            taglia.Riga = 10
            taglia.Sequenza = 10
            taglia.DtaIns = Now
            primo.OrdineD_TagliaColore.AddOrdineD_TagliaColoreRow(taglia)
            ' The first save stores only a size/colour row under this number, with no header or
            ' line.
            OrdineManager.salva(primo.OrdineT, primo.OrdineD, primo.OrdineD_TagliaColore)

            Dim secondo As New ContactNetDS
            Dim testata As ContactNetDS.OrdineTRow = secondo.OrdineT.NewOrdineTRow
            testata.NumeroOrdineT = numero & "B"
            secondo.OrdineT.AddOrdineTRow(testata)
            ' ImportRow copies the same row, ID included, so the second save meets a row that is
            ' already stored.
            secondo.OrdineD_TagliaColore.ImportRow(taglia)
            Assert.ThrowsAny(Of Exception)(Sub() OrdineManager.salva(secondo.OrdineT, secondo.OrdineD, secondo.OrdineD_TagliaColore))
            ' FillByPk finds no header numero & "B", so the header written before the failure was
            ' not kept.
            Assert.Equal(0, New ContactNetDSTableAdapters.OrdineTTableAdapter().FillByPk(New ContactNetDS.OrdineTDataTable, numero & "B"))
            ' The header is still Added after the failed save, so its change was not accepted in
            ' the dataset.
            Assert.Equal(DataRowState.Added, testata.RowState)
        End Sub

        <Fact>
        Public Sub Sconto_RicalcolaIlValoreNetto()
            Dim vista As viewOrdine = NuovoOrdine()
            Dim ordine As ContactNetDS = Membro(vista, "ContactNetDS")
            Assert.Equal(50D, ordine.OrdineT(0).TotaleValoreNetto)
            ' Setting the discount box writes Sconto1 to the header, and the net total is
            ' recalculated: 50 less 10% is 45.
            Membro(vista, "Sconto1TextBox").Value = 10D
            Assert.Equal(10D, ordine.OrdineT(0).Sconto1)
            Assert.Equal(45D, ordine.OrdineT(0).TotaleValoreNetto)
        End Sub

    End Class
End Namespace
