Imports ContactNet.ContactNetDSTableAdapters

Namespace ContactNet.Tests
    ''' <summary>
    ''' Customers, orders, documents and their lines saved and read through the table adapters the
    ''' order and document screens use. Each test seeds its own rows under keys no other test uses.
    ''' </summary>
    Public Class OrdiniDocumentiAdapterTests



        ''' <summary>
        ''' Inserts one customer with a fresh Guid, a code from Chiave() and the audit fields filled
        ''' in, then returns the Guid. Tests use it to link their documents and orders to a customer
        ''' that no other test shares.
        ''' </summary>
        Private Shared Function NuovoCliente(ByVal ragioneSociale As String) As Guid
            Dim dt As New ContactNetDS.AnagraficaDataTable
            Dim r As ContactNetDS.AnagraficaRow = dt.NewAnagraficaRow
            r.ID = Guid.NewGuid : r.Codice = Chiave() : r.RagioneSociale = ragioneSociale
            r.GroupIns = 0 : r.UserIns = "test" : r.DtaIns = Now
            dt.AddAnagraficaRow(r)
            Call New AnagraficaTableAdapter().Update(dt)
            Return r.ID
        End Function

        ''' <summary>
        ''' Three document headers of a new type are saved for one customer: one with no Stato, one
        ''' "APERTO", and one archived after the insert. FillByTipoAndNoStato with "ARCHIVIATO" must
        ''' return only the first two, each joined to the customer's name.
        ''' </summary>
        <Fact>
        Public Sub ArchivioDocumenti_DelTipoNonArchiviatiConIlCliente()
            Dim tipo As String = Chiave()
            Dim cliente As Guid = NuovoCliente("Rossi Srl")
            Dim numeri() As String = {Chiave(), Chiave(), Chiave()}
            Dim dt As New ContactNetDS.DocumentoTDataTable
            For i As Integer = 0 To 2
                Dim r As ContactNetDS.DocumentoTRow = dt.NewDocumentoTRow
                r.NumeroDocumentoT = numeri(i) : r.Tipo = tipo : r.IDAnagrafica = cliente
                If i = 1 Then r.Stato = "APERTO"
                dt.AddDocumentoTRow(r)
            Next
            Dim ta As New DocumentoTTableAdapter
            ta.Update(dt)
            ' The state is changed through the adapter's own UpdateStato query after the insert,
            ' so the filter sees a state written to the database and not just a value on the
            ' in-memory row.
            ta.UpdateStato("ARCHIVIATO", numeri(2))

            Dim archivio As New ContactNetDS.ArchivioDocumentiDataTable
            Call New ArchivioDocumentiTableAdapter().FillByTipoAndNoStato(archivio, tipo, "ARCHIVIATO")
            Dim attesi() As String = {numeri(0), numeri(1)}
            ' Both lists are put in order before comparing, so the assertion does not depend on
            ' the order in which the query returns rows.
            Array.Sort(attesi, StringComparer.Ordinal)
            Dim righe() As DataRow = archivio.Select("", "NumeroDocumentoT")
            Assert.Equal(attesi, {CStr(righe(0)("NumeroDocumentoT")), CStr(righe(1)("NumeroDocumentoT"))})
            Assert.Equal(2, righe.Length)
            ' Both returned rows belong to the same customer, so the first row is enough to check
            ' the joined RagioneSociale.
            Assert.Equal("Rossi Srl", archivio(0).RagioneSociale)
        End Sub

        ''' <summary>
        ''' Covers the full life of document lines: insert, update, an update rejected because the
        ''' stored row changed, a reload and a delete of every line.
        ''' </summary>
        <Fact>
        Public Sub RigheDocumento_SalvaModificaCancellaERigaCambiataSotto()
            Dim numero As String = Chiave()
            Dim ta As New DocumentoDTableAdapter
            Dim dt As New ContactNetDS.DocumentoDDataTable
            For Each riga As Integer In {10, 20}
                Dim r As ContactNetDS.DocumentoDRow = dt.NewDocumentoDRow
                r.ID = Guid.NewGuid : r.NumeroDocumentoT = numero : r.Riga = riga : r.Qta = 2.5D
                r.GroupIns = 0 : r.UserIns = "test" : r.DtaIns = Now
                dt.AddDocumentoDRow(r)
            Next
            ta.Update(dt)
            Assert.Equal(20, ta.getMaxRiga(numero))
            dt(0).Qta = 3D
            ta.Update(dt)

            Using con As New SqlConnection(Connessione), cmd As New SqlCommand("UPDATE DocumentoD SET Qta = 9 WHERE NumeroDocumentoT = @numero AND Riga = 20", con)
                cmd.Parameters.AddWithValue("@numero", numero)
                con.Open()
                cmd.ExecuteNonQuery()
            End Using
            dt(1).Qta = 4D
            Assert.Throws(Of DBConcurrencyException)(Function() ta.Update(dt))

            ta.FillByNumeroDocumentoT(dt, numero)
            Assert.Equal({3D, 9D}, {dt(0).Qta, dt(1).Qta})
            ' Select() returns an array, so marking rows deleted inside the loop does not disturb
            ' what is being iterated.
            For Each r As DataRow In dt.Select()
                r.Delete()
            Next
            ta.Update(dt)
            ' Once every line is deleted, getMaxRiga returns 0 for the document.
            Assert.Equal(0, ta.getMaxRiga(numero))
        End Sub

        <Fact>
        Public Sub RigheOrdineDaEvadere_SoloQuelleAperteDelCliente()
            Dim cliente As Guid = NuovoCliente("Bianchi")
            Dim altro As Guid = NuovoCliente("Verdi")
            Dim numero As String = Chiave(), numeroAltro As String = Chiave()
            Dim testate As New ContactNetDS.OrdineTDataTable
            testate.AddOrdineTRow(NuovaTestata(testate, numero, cliente))
            testate.AddOrdineTRow(NuovaTestata(testate, numeroAltro, altro))
            Dim righe As New ContactNetDS.OrdineDDataTable
            For Each r As Object() In {New Object() {numero, 10, "EVASO"}, New Object() {numero, 20, DBNull.Value}, New Object() {numeroAltro, 10, DBNull.Value}}
                Dim riga As ContactNetDS.OrdineDRow = righe.NewOrdineDRow
                ' StatoEvasione is set through the column indexer because the values include
                ' DBNull.Value, which the typed property cannot take.
                riga.ID = Guid.NewGuid : riga.NumeroOrdineT = r(0) : riga.Riga = r(1) : riga("StatoEvasione") = r(2)
                riga.UserIns = "test" : riga.DtaIns = Now
                righe.AddOrdineDRow(riga)
            Next
            ' The headers are saved before the lines, because each line refers to a header by
            ' NumeroOrdineT.
            Call New OrdineTTableAdapter().Update(testate)
            Dim ta As New OrdineDTableAdapter
            ta.Update(righe)

            Dim aperte As New ContactNetDS.OrdineDDataTable
            ta.FillByAnagraficaAndDaEvadere(aperte, cliente)
            Assert.Equal(1, aperte.Count)
            Assert.Equal({numero, "20"}, {aperte(0).NumeroOrdineT, CStr(aperte(0).Riga)})
            ' GetDataByPK returns the order header joined to its customer, so the name comes from
            ' the customer created above.
            Assert.Equal("Bianchi", New ArchivioOrdiniTableAdapter().GetDataByPK(numero)(0).RagioneSociale)
        End Sub

        ''' <summary>
        ''' Only builds the header row; the caller adds it to the same table before saving.
        ''' </summary>
        Private Shared Function NuovaTestata(ByVal dt As ContactNetDS.OrdineTDataTable, ByVal numero As String, ByVal cliente As Guid) As ContactNetDS.OrdineTRow
            Dim r As ContactNetDS.OrdineTRow = dt.NewOrdineTRow
            r.NumeroOrdineT = numero : r.IDAnagrafica = cliente : r.Data = Now
            Return r
        End Function

    End Class
End Namespace
