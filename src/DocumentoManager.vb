Imports System.Data.SqlClient
Imports System.IO
Imports ContactNet.fendalia.common

Namespace ContactNet
    ''' <summary>
    ''' Document types, warehouse reasons, size prices, fulfilment of origin lines, saving of
    ''' documents (delivery notes VIS and invoices FAT) and their transfer to the AS/400.
    ''' </summary>
    Public Class DocumentoManager

        Private Shared tipoDocumentoTA As New ContactNetDSTableAdapters.TipoDocumentoTableAdapter

        ''' <summary>
        ''' Raised by salva when another document of the same type already carries the reference
        ''' number being saved; documentoPresentRow is that other document's header.
        ''' </summary>
        Public Class DocumentoUniqueRifException
            Inherits System.Exception

            Public documentoPresentRow As ContactNetDS.DocumentoTRow

            Public Sub New(ByVal documentoPresentRow As ContactNetDS.DocumentoTRow)
                MyBase.New("Numero riferimento già utilizzato nel documento " & documentoPresentRow.NumeroDocumentoT)
                Me.documentoPresentRow = documentoPresentRow
            End Sub
        End Class

        ''' <summary>
        ''' Nothing when no type has this code.
        ''' </summary>
        Public Shared Function getTipoDocumentoByPK(ByVal codice As String) As ContactNetDS.TipoDocumentoRow
            Dim tab As ContactNetDS.TipoDocumentoDataTable = tipoDocumentoTA.GetDataByCodice(codice)
            If tab.Rows.Count > 0 Then
                Return tab(0)
            End If
            Return Nothing
        End Function

        Public Shared Function getCausaliMagazzino() As DataTable
            Dim tab As New DataTable
            Dim conn As New SqlConnection(My.Settings.ContactNet_ConnectionString)
            Dim cmd As New SqlCommand("SELECT Codice, Descrizione FROM CausaleMagazzino ORDER BY Descrizione", conn)
            Dim da As New SqlDataAdapter(cmd)
            da.Fill(tab)
            Return tab
        End Function

        ''' <summary>
        ''' Prices each size of the row from the price list's band it falls in: sizes TagliaMin to
        ''' TagliaMaxPrezzo1 take PrezzoFascia1, up to TagliaMaxPrezzo2 PrezzoFascia2, up to
        ''' TagliaMaxPrezzo3 PrezzoFascia3; without a price list the price is 0. With
        ''' bPrezziMaster the row's own band prices are taken from the price list too. The row's
        ''' values are recomputed (gross on Qta, net on QtaFattura, or Qta where that is null) and
        ''' the gross value is returned.
        ''' </summary>
        Public Shared Function settaPrezziXTaglia(ByVal articolo As ContactNetDS.Articoli_CampionarioRow, ByVal listino As ContactNetDS.Ar_ListiniRow, ByVal rigaTaglie As ContactNetDS.DocumentoD_TagliaColoreRow, ByVal bPrezziMaster As Boolean) As Double
            Dim prezzoFascia(3) As Decimal
            For f As Integer = 1 To 3
                If Not listino Is Nothing Then
                    prezzoFascia(f) = DbUtil.noNull(listino("PrezzoFascia" & f), 0)
                End If
                If bPrezziMaster Then
                    rigaTaglie("PrezzoFascia" & f) = prezzoFascia(f)
                End If
            Next

            For i As Integer = articolo.TagliaMin To articolo.TagliaMax
                If i >= 1 And i <= 30 Then
                    If i >= articolo.TagliaMin And i <= articolo.TagliaMaxPrezzo1 Then
                        rigaTaglie("Prezzo" & i) = prezzoFascia(1)
                    End If
                    If i > articolo.TagliaMaxPrezzo1 And i <= articolo.TagliaMaxPrezzo2 Then
                        rigaTaglie("Prezzo" & i) = prezzoFascia(2)
                    End If
                    If i > articolo.TagliaMaxPrezzo2 And i <= articolo.TagliaMaxPrezzo3 Then
                        rigaTaglie("Prezzo" & i) = prezzoFascia(3)
                    End If
                End If
            Next

            Dim valoreLordo As Decimal = 0
            Dim valoreNetto As Decimal = 0
            For i As Integer = 1 To 30
                If Not IsDBNull(rigaTaglie("Prezzo" & i)) Then
                    Dim qta As Decimal = DbUtil.noNull(rigaTaglie("Qta" & i), 0)
                    valoreLordo += rigaTaglie("Prezzo" & i) * qta
                    valoreNetto += rigaTaglie("Prezzo" & i) * DbUtil.noNull(rigaTaglie("QtaFattura" & i), qta)
                End If
            Next
            rigaTaglie.ValoreLordo = valoreLordo
            rigaTaglie.ValoreNetto = valoreNetto
            Return valoreLordo
        End Function

        ''' <summary>
        ''' Adds what the new size/colour row takes (its quantities, or its invoiced quantities with
        ''' bEvadiQtaFattura) to the fulfilled quantities QtaEvasa1..30 of the origin order or
        ''' document row, and returns the origin's new fulfilled total.
        ''' </summary>
        Public Shared Function evadiRigaTagliaOrigine(ByVal rigaOrigine As DataRow, ByVal riga As DataRow, ByVal bEvadiQtaFattura As Boolean) As Decimal
            Dim quantita As String = "Qta"
            If bEvadiQtaFattura Then
                quantita = "QtaFattura"
            End If
            Dim totEvasa As Decimal = 0
            For i As Integer = 1 To 30
                Dim qta As Decimal = DbUtil.noNull(riga(quantita & i), 0)
                If qta <> 0 Then
                    rigaOrigine("QtaEvasa" & i) = DbUtil.noNull(rigaOrigine("QtaEvasa" & i), 0) + qta
                End If
                totEvasa += DbUtil.noNull(rigaOrigine("QtaEvasa" & i), 0)
            Next
            Return totEvasa
        End Function

        ''' <summary>
        ''' Saves header, lines and size/colour lines, and the origin lines of documentiOrigine
        ''' (orders or documents whose quantities were fulfilled), in one transaction. The tables
        ''' passed in keep their pending changes: the caller accepts them after success.
        ''' </summary>
        Public Shared Sub salva(ByVal documentoT As ContactNetDS.DocumentoTDataTable, ByVal documentoD As ContactNetDS.DocumentoDDataTable, ByVal documentoTC As ContactNetDS.DocumentoD_TagliaColoreDataTable, ByVal documentiOrigine As ContactNetDS)
            Dim documentoTTA As New ContactNetDSTableAdapters.DocumentoTTableAdapter
            Dim documentoDTA As New ContactNetDSTableAdapters.DocumentoDTableAdapter
            Dim documentoTCTA As New ContactNetDSTableAdapters.DocumentoD_TagliaColoreTableAdapter
            Dim ordineDTA As New ContactNetDSTableAdapters.OrdineDTableAdapter
            Dim ordineTCTA As New ContactNetDSTableAdapters.OrdineD_TagliaColoreTableAdapter

            Dim tran As SqlTransaction = TableAdapterHelper.BeginTransaction(documentoTTA)
            Dim conn As SqlConnection = tran.Connection
            Try
                TableAdapterHelper.SetTransaction(documentoDTA, tran)
                TableAdapterHelper.SetTransaction(documentoTCTA, tran)
                TableAdapterHelper.SetTransaction(ordineDTA, tran)
                TableAdapterHelper.SetTransaction(ordineTCTA, tran)

                For Each t As ContactNetDS.DocumentoTRow In documentoT.Rows
                    If t.RowState = DataRowState.Added OrElse t.RowState = DataRowState.Modified Then
                        controllaRiferimento(t, tran)
                    End If
                Next

                ' Deleted size/colour lines and lines go first, then the header, then the new and
                ' changed lines and size/colour lines.
                Dim tutte As DataRowState = DataRowState.Added Or DataRowState.Modified Or DataRowState.Deleted
                TableAdapterHelper.UpdateChanges(documentoTCTA, documentoTC, DataRowState.Deleted)
                TableAdapterHelper.UpdateChanges(documentoDTA, documentoD, DataRowState.Deleted)
                TableAdapterHelper.UpdateChanges(documentoTTA, documentoT, tutte)
                TableAdapterHelper.UpdateChanges(documentoDTA, documentoD, DataRowState.Added Or DataRowState.Modified)
                TableAdapterHelper.UpdateChanges(documentoTCTA, documentoTC, DataRowState.Added Or DataRowState.Modified)

                If Not documentiOrigine Is Nothing Then
                    TableAdapterHelper.UpdateChanges(ordineDTA, documentiOrigine.OrdineD, tutte)
                    TableAdapterHelper.UpdateChanges(ordineTCTA, documentiOrigine.OrdineD_TagliaColore, tutte)
                    TableAdapterHelper.UpdateChanges(documentoDTA, documentiOrigine.DocumentoD, tutte)
                    TableAdapterHelper.UpdateChanges(documentoTCTA, documentiOrigine.DocumentoD_TagliaColore, tutte)
                End If

                tran.Commit()
            Catch ex As Exception
                tran.Rollback()
                Throw
            Finally
                conn.Close()
            End Try
        End Sub

        ''' <summary>
        ''' An empty reference number is not checked; otherwise no other document of the same type
        ''' may carry it.
        ''' </summary>
        Private Shared Sub controllaRiferimento(ByVal documento As ContactNetDS.DocumentoTRow, ByVal tran As SqlTransaction)
            If documento.IsNumeroRiferimentoNull OrElse documento.NumeroRiferimento = "" Then
                Return
            End If
            Dim cmd As New SqlCommand("SELECT * FROM DocumentoT WHERE NumeroRiferimento = @rif AND Tipo = @tipo AND NumeroDocumentoT <> @numero", tran.Connection, tran)
            cmd.Parameters.Add("@rif", SqlDbType.NVarChar).Value = documento.NumeroRiferimento
            cmd.Parameters.Add("@tipo", SqlDbType.NVarChar).Value = DbUtil.noNull(documento("Tipo"), "")
            cmd.Parameters.Add("@numero", SqlDbType.NVarChar).Value = documento.NumeroDocumentoT
            Dim presenti As New ContactNetDS.DocumentoTDataTable
            presenti.Load(cmd.ExecuteReader())
            If presenti.Rows.Count > 0 Then
                Throw New DocumentoUniqueRifException(presenti(0))
            End If
        End Sub

        Public Shared Sub sendAS400Bolla(ByVal numero As String)
            scriviFileAS400("BOLLA", numero)
        End Sub

        Public Shared Sub sendAS400Fattura(ByVal numero As String)
            scriviFileAS400("FATTURA", numero)
        End Sub

        ''' <summary>
        ''' Writes the saved document into BOLLA_numero.txt or FATTURA_numero.txt in the transfer
        ''' folder (setting cartellaAS400, created when missing; a file sent again is replaced):
        ''' one record "T" for the header, then one record "D" per line in line order, each
        ''' followed by the table's column values in column order, separated by tabs (dates as
        ''' yyyy-MM-dd HH:mm:ss, numbers with a point, null as empty).
        ''' </summary>
        Private Shared Sub scriviFileAS400(ByVal tipo As String, ByVal numero As String)
            Dim documentoTTA As New ContactNetDSTableAdapters.DocumentoTTableAdapter
            Dim documentoDTA As New ContactNetDSTableAdapters.DocumentoDTableAdapter
            Dim testata As New ContactNetDS.DocumentoTDataTable
            Dim righe As New ContactNetDS.DocumentoDDataTable
            documentoTTA.FillByPK(testata, numero)
            documentoDTA.FillByNumeroDocumentoT(righe, numero)
            If testata.Rows.Count = 0 Then
                Throw New ApplicationException("Documento " & numero & " non trovato")
            End If

            Dim cartella As String = My.Settings.cartellaAS400
            Directory.CreateDirectory(cartella)
            Dim file As String = Path.Combine(cartella, tipo & "_" & numero & ".txt")
            Dim writer As New StreamWriter(file, False, New System.Text.UTF8Encoding(False))
            Try
                writer.WriteLine(recordAS400("T", testata(0)))
                For Each riga As DataRow In righe.Select("", "Riga")
                    writer.WriteLine(recordAS400("D", riga))
                Next
            Finally
                writer.Close()
            End Try
        End Sub

        Private Shared Function recordAS400(ByVal tipoRecord As String, ByVal row As DataRow) As String
            Dim campi As New List(Of String)
            campi.Add(tipoRecord)
            For Each col As DataColumn In row.Table.Columns
                Dim valore As Object = row(col)
                Dim testo As String
                If IsDBNull(valore) Then
                    testo = ""
                ElseIf TypeOf valore Is Date Then
                    testo = CDate(valore).ToString("yyyy-MM-dd HH:mm:ss", Globalization.CultureInfo.InvariantCulture)
                ElseIf TypeOf valore Is IFormattable Then
                    testo = CType(valore, IFormattable).ToString(Nothing, Globalization.CultureInfo.InvariantCulture)
                Else
                    testo = valore.ToString
                End If
                ' A tab or a line break inside a text would split the record.
                campi.Add(testo.Replace(vbTab, " ").Replace(vbCr, " ").Replace(vbLf, " "))
            Next
            Return String.Join(vbTab, campi.ToArray)
        End Function

    End Class
End Namespace
