Namespace ContactNet.Tests
    ''' <summary>
    ''' Articles, price lists, lookup descriptions and counters read through the program's managers
    ''' and table adapters. Each test seeds its own rows under keys no other test uses.
    ''' </summary>
    Public Class AdapterTests




        ''' <summary>
        ''' Inserts an article into the named table, which must have Articoli's columns, with
        ''' GroupIns 0 and UserIns 'test'; the ID is a fresh Guid, so the same code and line can be
        ''' inserted twice, as the first test needs.
        ''' </summary>
        Private Shared Sub Articolo(ByVal tabella As String, ByVal codice As String, ByVal linea As String, ByVal descrizione As String)
            Esegui("INSERT INTO " & tabella & " (ID, Codice, Linea, Descrizione, GroupIns, UserIns, DtaIns) VALUES (@p0, @p1, @p2, @p3, 0, 'test', @p4)", _
                   Guid.NewGuid, codice, linea, descrizione, Now)
        End Sub

        ''' <summary>
        ''' Seeds a price-list row for line L1 with the price in PrezzoFascia1 and zero in the other
        ''' two bands; code, list and season are the keys the managers are queried by.
        ''' </summary>
        Private Shared Sub Listino(ByVal codice As String, ByVal listino As String, ByVal stagione As String, ByVal prezzo As Double)
            Esegui("INSERT INTO Ar_Listini (ID, AnnoStagione, CodiceListino, Linea, CodiceArticolo, PrezzoFascia1, PrezzoFascia2, PrezzoFascia3, DtaIns) " & _
                   "VALUES (@p0, @p1, @p2, 'L1', @p3, @p4, 0, 0, @p5)", Guid.NewGuid, stagione, listino, codice, prezzo, Now)
        End Sub

        Private Shared Sub Desvar(ByVal chiave As String, ByVal sequenza As Integer, ByVal codice As String, ByVal descrizione As String)
            Esegui("INSERT INTO Desvar (ID, Chiave, Sequenza, Codice, Descrizione, Tag, DtaIns) VALUES (@p0, @p1, @p2, @p3, @p4, @p3, @p5)", _
                   Guid.NewGuid, chiave, sequenza, codice, descrizione, Now)
        End Sub

        ''' <summary>
        ''' Copies one column of all rows, in row order, into an array Assert.Equal can compare; an
        ''' empty table gives an empty array because the upper bound is -1, and CStr throws on a
        ''' DBNull value.
        ''' </summary>
        Private Shared Function Colonna(ByVal righe As DataTable, ByVal nome As String) As String()
            Dim valori(righe.Rows.Count - 1) As String
            For i As Integer = 0 To righe.Rows.Count - 1
                valori(i) = CStr(righe.Rows(i)(nome))
            Next
            Return valori
        End Function

        <Fact>
        Public Sub FindByPK_SoloSeUnArticoloCorrisponde()
            Dim codice As String = Chiave()
            Articolo("Articoli", codice, "L1", "Maglia")
            Assert.Equal("Maglia", ArticoloManager.findByPK(codice, "L1").Descrizione)
            Assert.Null(ArticoloManager.findByPK(codice, "L2"))
            ' A second row with the same code and line makes the lookup return Nothing again, so
            ' findByPK answers only when exactly one article matches.
            Articolo("Articoli", codice, "L1", "Copia")
            Assert.Null(ArticoloManager.findByPK(codice, "L1"))
        End Sub

        <Fact>
        Public Sub ArticoloListino_StagioneSceltaOppureQualsiasi()
            Dim codice As String = Chiave()
            Listino(codice, "EUI", "2030/PE", 10)
            Listino(codice, "EUI", "2031/AI", 20)
            Assert.Equal(20.0, ArticoloManager.getArticoloListino(codice, "L1", "2031/AI").PrezzoFascia1)
            Assert.Null(ArticoloManager.getArticoloListino(codice, "L1", "2032/PE"))
            ' An empty season matches any season, so one of the two rows comes back; the overload
            ' without a season returns every row for the code and line, here 2.
            Assert.NotNull(ArticoloManager.getArticoloListino(codice, "L1", ""))
            Assert.Equal(2, ArticoloManager.getArticoloListino(codice, "L1").Count)
        End Sub

        <Fact>
        Public Sub ListinoTmp_SalvaModificaECancella()
            Dim codice As String = Chiave()
            Dim ta As New ContactNetDSTableAdapters.Ar_Listini_tmpTableAdapter
            Dim dt As New ContactNetDS.Ar_Listini_tmpDataTable
            dt.AddAr_Listini_tmpRow(Guid.NewGuid, "2030/PE", "EUI", "L1", codice, 5, 0, 0, Now, Now)
            ' The three Update calls send the added, then modified, then deleted row, so the
            ' adapter's insert, update and delete commands each run once.
            ta.Update(dt)
            dt(0).PrezzoFascia1 = 6
            ta.Update(dt)
            Assert.Equal(6.0, ArticoloManager.getArticoloListinoTMP(codice, "L1", "2030/PE").PrezzoFascia1)
            dt(0).Delete()
            ta.Update(dt)
            Assert.Equal(0, ArticoloManager.getArticoloListinoTMP(codice, "L1").Count)
        End Sub

        <Fact>
        Public Sub Campionario_SoloGliArticoliDelDocumento()
            Dim a As String = Chiave(), b As String = Chiave(), numero As String = Chiave()
            Articolo("Articoli_Campionario", a, "L1", "Nel documento")
            Articolo("Articoli_Campionario", b, "L1", "Fuori")
            ' Only article a has a line in this document, so FillByNumeroDocumento must return a
            ' alone and leave b out.
            Esegui("INSERT INTO DocumentoD (ID, NumeroDocumentoT, Riga, CodiceArticolo, LineaArticolo, GroupIns, UserIns, DtaIns) VALUES (@p0, @p1, 10, @p2, 'L1', 0, 'test', @p3)", _
                   Guid.NewGuid, numero, a, Now)
            Dim dt As New ContactNetDS.Articoli_CampionarioDataTable
            ' Call is needed because a VB statement cannot begin with New.
            Call New ContactNetDSTableAdapters.Articoli_CampionarioTableAdapter().FillByNumeroDocumento(dt, numero)
            Assert.Equal({a}, Colonna(dt, "Codice"))
        End Sub

        <Fact>
        Public Sub ListinoOrdine_UnaRigaPerColoreDelListinoEStagione()
            Dim codice As String = Chiave(), stagione As String = Chiave()
            Articolo("Articoli", codice, "L1", "Gonna")
            Listino(codice, "EUI", stagione, 30)
            Listino(codice, "ALTRO", stagione, 40)
            ' The ALTRO row shares code and season, so getting exactly 01 and 02 shows that only
            ' the EUI list is joined to the colours, one row per colour.
            For Each colore As String In {"01", "02"}
                Esegui("INSERT INTO Ar_Colori (ID, Linea, CodiceArticolo, CodiceColore, DtaIns) VALUES (@p0, 'L1', @p1, @p2, @p3)", Guid.NewGuid, codice, colore, Now)
            Next
            Dim dt As New ContactNetDS.ListinoOrdineDataTable
            ListinoManager.getInstance.getListino("EUI", stagione, dt)
            ' Sorting through a DataView keeps the check independent of the order getListino fills
            ' the table.
            Assert.Equal({"01", "02"}, Colonna(New DataView(dt, "", "CodiceColore", DataViewRowState.CurrentRows).ToTable(), "CodiceColore"))
            Assert.Equal("Gonna", dt(0).Descrizione)
        End Sub

        <Fact>
        Public Sub DescrizioniPerChiave_InOrdineDiSequenza()
            Dim k As String = Chiave()
            Desvar(k, 2, "B", "Seconda")
            Desvar(k, 1, "A", "Prima")
            Dim dt As ContactNetDS.DesvarDataTable = DescrizioneVarieManager.getDescrizioneByChiave(k)
            Assert.Equal({"Prima", "Seconda"}, Colonna(dt, "Descrizione"))
        End Sub

        <Fact>
        Public Sub AnnoStagioneCorrente_PrimoAnnoEPrimaStagione()
            ' Sequence -1000000 puts these rows ahead of other ANNO and STAGIONE entries, so the
            ' first year and first season give 2031/PE.
            Desvar("ANNO", -1000000, "2031", "2031")
            Desvar("STAGIONE", -1000000, "PE", "Primavera Estate")
            Assert.Equal("2031/PE", DescrizioneVarieManager.getAnnoStagioneCorrente())
            Dim stagioni As ContactNetDS.DesvarDataTable = DescrizioneVarieManager.getStagione(True)
            ' getStagione(True) ends with a CAMP entry, and without the flag the list is exactly
            ' one row shorter.
            Assert.Equal("CAMP", stagioni(stagioni.Count - 1).Codice)
            Assert.Equal(stagioni.Count - 1, DescrizioneVarieManager.getStagione().Count)
        End Sub

        <Fact>
        Public Sub GetContatore_NumeroFormattatoPoiAvanza()
            Dim tipo As String = Chiave()
            ' Counter 7, step 5, format 00000: in the prefix YYYY becomes the four-digit year and
            ' YY its last two digits, the first call returns ...-00007 and the counter advances to
            ' 12 for the second call.
            Esegui("INSERT INTO Contatore (Tipo, Prefisso, Contatore, Incremento, Formato) VALUES (@p0, 'B-YYYY-YY-', 7, 5, '00000')", tipo)
            Dim anno As String = CStr(Now.Year)
            Assert.Equal("B-" & anno & "-" & anno.Substring(2) & "-00007", ContatoreManager.GetContatore(tipo))
            Assert.Equal("B-" & anno & "-" & anno.Substring(2) & "-00012", ContatoreManager.GetContatore(tipo))
        End Sub

        <Fact>
        Public Sub GetContatore_TipoSconosciuto_Vuoto()
            ' An unknown type gives an empty string, not an exception.
            Assert.Equal("", ContatoreManager.GetContatore(Chiave()))
        End Sub

        <Fact>
        Public Sub ReadSetting_ValoreUtentePrimaDelDefault()
            Dim sezione As String = Chiave()
            Esegui("INSERT INTO Settings (ID, Utente, Sezione, Chiave, Valore, DtaIns) VALUES (@p0, 'Default', @p1, 'k', 'comune', @p2)", Guid.NewGuid, sezione, Now)
            Esegui("INSERT INTO Settings (ID, Utente, Sezione, Chiave, Valore, DtaIns) VALUES (@p0, 'mario', @p1, 'k', 'suo', @p2)", Guid.NewGuid, sezione, Now)
            ' The user's own row beats the Default row for the same section and key; another user
            ' gets the Default value, and a missing key or a stored NULL gives the passed default
            ' x.
            Assert.Equal("suo", SettingsManager.ReadSetting(sezione, "k", "x", "mario"))
            Assert.Equal("comune", SettingsManager.ReadSetting(sezione, "k", "x", "anna"))
            Assert.Equal("x", SettingsManager.ReadSetting(sezione, "assente", "x", "mario"))
            Esegui("INSERT INTO Settings (ID, Utente, Sezione, Chiave, Valore, DtaIns) VALUES (@p0, 'mario', @p1, 'nullo', NULL, @p2)", Guid.NewGuid, sezione, Now)
            Assert.Equal("x", SettingsManager.ReadSetting(sezione, "nullo", "x", "mario"))
        End Sub

    End Class
End Namespace
