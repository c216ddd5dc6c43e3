Option Strict Off
Option Explicit On

Namespace ContactNet
Partial Public Class ContactNetDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DocumentoD_TagliaColoreDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDocumentoD_TagliaColoreRow( _
                    ByVal ID As System.Guid,  _
                    ByVal IDRif As System.Guid,  _
                    ByVal NumeroDocumentoT As String,  _
                    ByVal Riga As Integer,  _
                    ByVal Sequenza As Integer,  _
                    ByVal Colore As String,  _
                    ByVal DataConsegna As Date,  _
                    ByVal Moltiplicatore As Integer,  _
                    ByVal Qta As Decimal,  _
                    ByVal ValoreLordo As Decimal,  _
                    ByVal ValoreNetto As Decimal,  _
                    ByVal QtaFascia1 As Decimal,  _
                    ByVal QtaFascia2 As Decimal,  _
                    ByVal QtaFascia3 As Decimal,  _
                    ByVal TaglieArticolo As String,  _
                    ByVal TagliaMinArticolo As Integer,  _
                    ByVal TagliaMaxArticolo As Integer,  _
                    ByVal TagliaMaxPrezzo1Articolo As Integer,  _
                    ByVal TagliaMaxPrezzo2Articolo As Integer,  _
                    ByVal TagliaMaxPrezzo3Articolo As Integer,  _
                    ByVal PrezzoFascia1 As Decimal,  _
                    ByVal PrezzoFascia2 As Decimal,  _
                    ByVal PrezzoFascia3 As Decimal,  _
                    ByVal Qta1 As Decimal,  _
                    ByVal Prezzo1 As Decimal,  _
                    ByVal QtaEvasa1 As Decimal,  _
                    ByVal Qta2 As Decimal,  _
                    ByVal Prezzo2 As Decimal,  _
                    ByVal QtaEvasa2 As Decimal,  _
                    ByVal Qta3 As Decimal,  _
                    ByVal Prezzo3 As Decimal,  _
                    ByVal QtaEvasa3 As Decimal,  _
                    ByVal Qta4 As Decimal,  _
                    ByVal Prezzo4 As Decimal,  _
                    ByVal QtaEvasa4 As Decimal,  _
                    ByVal Qta5 As Decimal,  _
                    ByVal Prezzo5 As Decimal,  _
                    ByVal QtaEvasa5 As Decimal,  _
                    ByVal Qta6 As Decimal,  _
                    ByVal Prezzo6 As Decimal,  _
                    ByVal QtaEvasa6 As Decimal,  _
                    ByVal Qta7 As Decimal,  _
                    ByVal Prezzo7 As Decimal,  _
                    ByVal QtaEvasa7 As Decimal,  _
                    ByVal Qta8 As Decimal,  _
                    ByVal Prezzo8 As Decimal,  _
                    ByVal QtaEvasa8 As Decimal,  _
                    ByVal Qta9 As Decimal,  _
                    ByVal Prezzo9 As Decimal,  _
                    ByVal QtaEvasa9 As Decimal,  _
                    ByVal Qta10 As Decimal,  _
                    ByVal Prezzo10 As Decimal,  _
                    ByVal QtaEvasa10 As Decimal,  _
                    ByVal Qta11 As Decimal,  _
                    ByVal Prezzo11 As Decimal,  _
                    ByVal QtaEvasa11 As Decimal,  _
                    ByVal Qta12 As Decimal,  _
                    ByVal Prezzo12 As Decimal,  _
                    ByVal QtaEvasa12 As Decimal,  _
                    ByVal Qta13 As Decimal,  _
                    ByVal Prezzo13 As Decimal,  _
                    ByVal QtaEvasa13 As Decimal,  _
                    ByVal Qta14 As Decimal,  _
                    ByVal Prezzo14 As Decimal,  _
                    ByVal QtaEvasa14 As Decimal,  _
                    ByVal Qta15 As Decimal,  _
                    ByVal Prezzo15 As Decimal,  _
                    ByVal QtaEvasa15 As Decimal,  _
                    ByVal Qta16 As Decimal,  _
                    ByVal Prezzo16 As Decimal,  _
                    ByVal QtaEvasa16 As Decimal,  _
                    ByVal Qta17 As Decimal,  _
                    ByVal Prezzo17 As Decimal,  _
                    ByVal QtaEvasa17 As Decimal,  _
                    ByVal Qta18 As Decimal,  _
                    ByVal Prezzo18 As Decimal,  _
                    ByVal QtaEvasa18 As Decimal,  _
                    ByVal Qta19 As Decimal,  _
                    ByVal Prezzo19 As Decimal,  _
                    ByVal QtaEvasa19 As Decimal,  _
                    ByVal Qta20 As Decimal,  _
                    ByVal Prezzo20 As Decimal,  _
                    ByVal QtaEvasa20 As Decimal,  _
                    ByVal Qta21 As Decimal,  _
                    ByVal Prezzo21 As Decimal,  _
                    ByVal QtaEvasa21 As Decimal,  _
                    ByVal Qta22 As Decimal,  _
                    ByVal Prezzo22 As Decimal,  _
                    ByVal QtaEvasa22 As Decimal,  _
                    ByVal Qta23 As Decimal,  _
                    ByVal Prezzo23 As Decimal,  _
                    ByVal QtaEvasa23 As Decimal,  _
                    ByVal Qta24 As Decimal,  _
                    ByVal Prezzo24 As Decimal,  _
                    ByVal QtaEvasa24 As Decimal,  _
                    ByVal Qta25 As Decimal,  _
                    ByVal Prezzo25 As Decimal,  _
                    ByVal QtaEvasa25 As Decimal,  _
                    ByVal Qta26 As Decimal,  _
                    ByVal Prezzo26 As Decimal,  _
                    ByVal QtaEvasa26 As Decimal,  _
                    ByVal Qta27 As Decimal,  _
                    ByVal Prezzo27 As Decimal,  _
                    ByVal QtaEvasa27 As Decimal,  _
                    ByVal Qta28 As Decimal,  _
                    ByVal Prezzo28 As Decimal,  _
                    ByVal QtaEvasa28 As Decimal,  _
                    ByVal Qta29 As Decimal,  _
                    ByVal Prezzo29 As Decimal,  _
                    ByVal QtaEvasa29 As Decimal,  _
                    ByVal Qta30 As Decimal,  _
                    ByVal Prezzo30 As Decimal,  _
                    ByVal QtaEvasa30 As Decimal,  _
                    ByVal DtaIns As Date,  _
                    ByVal DtaMod As Date,  _
                    ByVal Stato As String,  _
                    ByVal QtaFattura As Decimal,  _
                    ByVal QtaFattura1 As Decimal,  _
                    ByVal QtaFattura2 As Decimal,  _
                    ByVal QtaFattura3 As Decimal,  _
                    ByVal QtaFattura4 As Decimal,  _
                    ByVal QtaFattura5 As Decimal,  _
                    ByVal QtaFattura6 As Decimal,  _
                    ByVal QtaFattura7 As Decimal,  _
                    ByVal QtaFattura8 As Decimal,  _
                    ByVal QtaFattura9 As Decimal,  _
                    ByVal QtaFattura10 As Decimal,  _
                    ByVal QtaFattura11 As Decimal,  _
                    ByVal QtaFattura12 As Decimal,  _
                    ByVal QtaFattura13 As Decimal,  _
                    ByVal QtaFattura14 As Decimal,  _
                    ByVal QtaFattura15 As Decimal,  _
                    ByVal QtaFattura16 As Decimal,  _
                    ByVal QtaFattura17 As Decimal,  _
                    ByVal QtaFattura18 As Decimal,  _
                    ByVal QtaFattura19 As Decimal,  _
                    ByVal QtaFattura20 As Decimal,  _
                    ByVal QtaFattura21 As Decimal,  _
                    ByVal QtaFattura22 As Decimal,  _
                    ByVal QtaFattura23 As Decimal,  _
                    ByVal QtaFattura24 As Decimal,  _
                    ByVal QtaFattura25 As Decimal,  _
                    ByVal QtaFattura26 As Decimal,  _
                    ByVal QtaFattura27 As Decimal,  _
                    ByVal QtaFattura28 As Decimal,  _
                    ByVal QtaFattura29 As Decimal,  _
                    ByVal QtaFattura30 As Decimal) As DocumentoD_TagliaColoreRow
            Dim rowDocumentoD_TagliaColoreRow As DocumentoD_TagliaColoreRow = CType(Me.NewRow,DocumentoD_TagliaColoreRow)
            Dim columnValuesArray() As Object = New Object() {ID, IDRif, NumeroDocumentoT, Riga, Sequenza, Colore, DataConsegna, Moltiplicatore, Qta, ValoreLordo, ValoreNetto, QtaFascia1, QtaFascia2, QtaFascia3, TaglieArticolo, TagliaMinArticolo, TagliaMaxArticolo, TagliaMaxPrezzo1Articolo, TagliaMaxPrezzo2Articolo, TagliaMaxPrezzo3Articolo, PrezzoFascia1, PrezzoFascia2, PrezzoFascia3, Qta1, Prezzo1, QtaEvasa1, Qta2, Prezzo2, QtaEvasa2, Qta3, Prezzo3, QtaEvasa3, Qta4, Prezzo4, QtaEvasa4, Qta5, Prezzo5, QtaEvasa5, Qta6, Prezzo6, QtaEvasa6, Qta7, Prezzo7, QtaEvasa7, Qta8, Prezzo8, QtaEvasa8, Qta9, Prezzo9, QtaEvasa9, Qta10, Prezzo10, QtaEvasa10, Qta11, Prezzo11, QtaEvasa11, Qta12, Prezzo12, QtaEvasa12, Qta13, Prezzo13, QtaEvasa13, Qta14, Prezzo14, QtaEvasa14, Qta15, Prezzo15, QtaEvasa15, Qta16, Prezzo16, QtaEvasa16, Qta17, Prezzo17, QtaEvasa17, Qta18, Prezzo18, QtaEvasa18, Qta19, Prezzo19, QtaEvasa19, Qta20, Prezzo20, QtaEvasa20, Qta21, Prezzo21, QtaEvasa21, Qta22, Prezzo22, QtaEvasa22, Qta23, Prezzo23, QtaEvasa23, Qta24, Prezzo24, QtaEvasa24, Qta25, Prezzo25, QtaEvasa25, Qta26, Prezzo26, QtaEvasa26, Qta27, Prezzo27, QtaEvasa27, Qta28, Prezzo28, QtaEvasa28, Qta29, Prezzo29, QtaEvasa29, Qta30, Prezzo30, QtaEvasa30, DtaIns, DtaMod, Stato, QtaFattura, QtaFattura1, QtaFattura2, QtaFattura3, QtaFattura4, QtaFattura5, QtaFattura6, QtaFattura7, QtaFattura8, QtaFattura9, QtaFattura10, QtaFattura11, QtaFattura12, QtaFattura13, QtaFattura14, QtaFattura15, QtaFattura16, QtaFattura17, QtaFattura18, QtaFattura19, QtaFattura20, QtaFattura21, QtaFattura22, QtaFattura23, QtaFattura24, QtaFattura25, QtaFattura26, QtaFattura27, QtaFattura28, QtaFattura29, QtaFattura30}
            rowDocumentoD_TagliaColoreRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDocumentoD_TagliaColoreRow)
            Return rowDocumentoD_TagliaColoreRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByNumeroDocumentoTRiga(ByVal NumeroDocumentoT As String, ByVal Riga As Integer) As DocumentoD_TagliaColoreRow
            Return CType(Me.Rows.Find(New Object() {NumeroDocumentoT, Riga}),DocumentoD_TagliaColoreRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DocumentoD_TagliaColoreDataTable = CType(MyBase.Clone,DocumentoD_TagliaColoreDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DocumentoD_TagliaColoreDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnIDRif = MyBase.Columns("IDRif")
            Me.columnNumeroDocumentoT = MyBase.Columns("NumeroDocumentoT")
            Me.columnRiga = MyBase.Columns("Riga")
            Me.columnSequenza = MyBase.Columns("Sequenza")
            Me.columnColore = MyBase.Columns("Colore")
            Me.columnDataConsegna = MyBase.Columns("DataConsegna")
            Me.columnMoltiplicatore = MyBase.Columns("Moltiplicatore")
            Me.columnQta = MyBase.Columns("Qta")
            Me.columnValoreLordo = MyBase.Columns("ValoreLordo")
            Me.columnValoreNetto = MyBase.Columns("ValoreNetto")
            Me.columnQtaFascia1 = MyBase.Columns("QtaFascia1")
            Me.columnQtaFascia2 = MyBase.Columns("QtaFascia2")
            Me.columnQtaFascia3 = MyBase.Columns("QtaFascia3")
            Me.columnTaglieArticolo = MyBase.Columns("TaglieArticolo")
            Me.columnTagliaMinArticolo = MyBase.Columns("TagliaMinArticolo")
            Me.columnTagliaMaxArticolo = MyBase.Columns("TagliaMaxArticolo")
            Me.columnTagliaMaxPrezzo1Articolo = MyBase.Columns("TagliaMaxPrezzo1Articolo")
            Me.columnTagliaMaxPrezzo2Articolo = MyBase.Columns("TagliaMaxPrezzo2Articolo")
            Me.columnTagliaMaxPrezzo3Articolo = MyBase.Columns("TagliaMaxPrezzo3Articolo")
            Me.columnPrezzoFascia1 = MyBase.Columns("PrezzoFascia1")
            Me.columnPrezzoFascia2 = MyBase.Columns("PrezzoFascia2")
            Me.columnPrezzoFascia3 = MyBase.Columns("PrezzoFascia3")
            Me.columnQta1 = MyBase.Columns("Qta1")
            Me.columnPrezzo1 = MyBase.Columns("Prezzo1")
            Me.columnQtaEvasa1 = MyBase.Columns("QtaEvasa1")
            Me.columnQta2 = MyBase.Columns("Qta2")
            Me.columnPrezzo2 = MyBase.Columns("Prezzo2")
            Me.columnQtaEvasa2 = MyBase.Columns("QtaEvasa2")
            Me.columnQta3 = MyBase.Columns("Qta3")
            Me.columnPrezzo3 = MyBase.Columns("Prezzo3")
            Me.columnQtaEvasa3 = MyBase.Columns("QtaEvasa3")
            Me.columnQta4 = MyBase.Columns("Qta4")
            Me.columnPrezzo4 = MyBase.Columns("Prezzo4")
            Me.columnQtaEvasa4 = MyBase.Columns("QtaEvasa4")
            Me.columnQta5 = MyBase.Columns("Qta5")
            Me.columnPrezzo5 = MyBase.Columns("Prezzo5")
            Me.columnQtaEvasa5 = MyBase.Columns("QtaEvasa5")
            Me.columnQta6 = MyBase.Columns("Qta6")
            Me.columnPrezzo6 = MyBase.Columns("Prezzo6")
            Me.columnQtaEvasa6 = MyBase.Columns("QtaEvasa6")
            Me.columnQta7 = MyBase.Columns("Qta7")
            Me.columnPrezzo7 = MyBase.Columns("Prezzo7")
            Me.columnQtaEvasa7 = MyBase.Columns("QtaEvasa7")
            Me.columnQta8 = MyBase.Columns("Qta8")
            Me.columnPrezzo8 = MyBase.Columns("Prezzo8")
            Me.columnQtaEvasa8 = MyBase.Columns("QtaEvasa8")
            Me.columnQta9 = MyBase.Columns("Qta9")
            Me.columnPrezzo9 = MyBase.Columns("Prezzo9")
            Me.columnQtaEvasa9 = MyBase.Columns("QtaEvasa9")
            Me.columnQta10 = MyBase.Columns("Qta10")
            Me.columnPrezzo10 = MyBase.Columns("Prezzo10")
            Me.columnQtaEvasa10 = MyBase.Columns("QtaEvasa10")
            Me.columnQta11 = MyBase.Columns("Qta11")
            Me.columnPrezzo11 = MyBase.Columns("Prezzo11")
            Me.columnQtaEvasa11 = MyBase.Columns("QtaEvasa11")
            Me.columnQta12 = MyBase.Columns("Qta12")
            Me.columnPrezzo12 = MyBase.Columns("Prezzo12")
            Me.columnQtaEvasa12 = MyBase.Columns("QtaEvasa12")
            Me.columnQta13 = MyBase.Columns("Qta13")
            Me.columnPrezzo13 = MyBase.Columns("Prezzo13")
            Me.columnQtaEvasa13 = MyBase.Columns("QtaEvasa13")
            Me.columnQta14 = MyBase.Columns("Qta14")
            Me.columnPrezzo14 = MyBase.Columns("Prezzo14")
            Me.columnQtaEvasa14 = MyBase.Columns("QtaEvasa14")
            Me.columnQta15 = MyBase.Columns("Qta15")
            Me.columnPrezzo15 = MyBase.Columns("Prezzo15")
            Me.columnQtaEvasa15 = MyBase.Columns("QtaEvasa15")
            Me.columnQta16 = MyBase.Columns("Qta16")
            Me.columnPrezzo16 = MyBase.Columns("Prezzo16")
            Me.columnQtaEvasa16 = MyBase.Columns("QtaEvasa16")
            Me.columnQta17 = MyBase.Columns("Qta17")
            Me.columnPrezzo17 = MyBase.Columns("Prezzo17")
            Me.columnQtaEvasa17 = MyBase.Columns("QtaEvasa17")
            Me.columnQta18 = MyBase.Columns("Qta18")
            Me.columnPrezzo18 = MyBase.Columns("Prezzo18")
            Me.columnQtaEvasa18 = MyBase.Columns("QtaEvasa18")
            Me.columnQta19 = MyBase.Columns("Qta19")
            Me.columnPrezzo19 = MyBase.Columns("Prezzo19")
            Me.columnQtaEvasa19 = MyBase.Columns("QtaEvasa19")
            Me.columnQta20 = MyBase.Columns("Qta20")
            Me.columnPrezzo20 = MyBase.Columns("Prezzo20")
            Me.columnQtaEvasa20 = MyBase.Columns("QtaEvasa20")
            Me.columnQta21 = MyBase.Columns("Qta21")
            Me.columnPrezzo21 = MyBase.Columns("Prezzo21")
            Me.columnQtaEvasa21 = MyBase.Columns("QtaEvasa21")
            Me.columnQta22 = MyBase.Columns("Qta22")
            Me.columnPrezzo22 = MyBase.Columns("Prezzo22")
            Me.columnQtaEvasa22 = MyBase.Columns("QtaEvasa22")
            Me.columnQta23 = MyBase.Columns("Qta23")
            Me.columnPrezzo23 = MyBase.Columns("Prezzo23")
            Me.columnQtaEvasa23 = MyBase.Columns("QtaEvasa23")
            Me.columnQta24 = MyBase.Columns("Qta24")
            Me.columnPrezzo24 = MyBase.Columns("Prezzo24")
            Me.columnQtaEvasa24 = MyBase.Columns("QtaEvasa24")
            Me.columnQta25 = MyBase.Columns("Qta25")
            Me.columnPrezzo25 = MyBase.Columns("Prezzo25")
            Me.columnQtaEvasa25 = MyBase.Columns("QtaEvasa25")
            Me.columnQta26 = MyBase.Columns("Qta26")
            Me.columnPrezzo26 = MyBase.Columns("Prezzo26")
            Me.columnQtaEvasa26 = MyBase.Columns("QtaEvasa26")
            Me.columnQta27 = MyBase.Columns("Qta27")
            Me.columnPrezzo27 = MyBase.Columns("Prezzo27")
            Me.columnQtaEvasa27 = MyBase.Columns("QtaEvasa27")
            Me.columnQta28 = MyBase.Columns("Qta28")
            Me.columnPrezzo28 = MyBase.Columns("Prezzo28")
            Me.columnQtaEvasa28 = MyBase.Columns("QtaEvasa28")
            Me.columnQta29 = MyBase.Columns("Qta29")
            Me.columnPrezzo29 = MyBase.Columns("Prezzo29")
            Me.columnQtaEvasa29 = MyBase.Columns("QtaEvasa29")
            Me.columnQta30 = MyBase.Columns("Qta30")
            Me.columnPrezzo30 = MyBase.Columns("Prezzo30")
            Me.columnQtaEvasa30 = MyBase.Columns("QtaEvasa30")
            Me.columnDtaIns = MyBase.Columns("DtaIns")
            Me.columnDtaMod = MyBase.Columns("DtaMod")
            Me.columnStato = MyBase.Columns("Stato")
            Me.columnQtaFattura = MyBase.Columns("QtaFattura")
            Me.columnQtaFattura1 = MyBase.Columns("QtaFattura1")
            Me.columnQtaFattura2 = MyBase.Columns("QtaFattura2")
            Me.columnQtaFattura3 = MyBase.Columns("QtaFattura3")
            Me.columnQtaFattura4 = MyBase.Columns("QtaFattura4")
            Me.columnQtaFattura5 = MyBase.Columns("QtaFattura5")
            Me.columnQtaFattura6 = MyBase.Columns("QtaFattura6")
            Me.columnQtaFattura7 = MyBase.Columns("QtaFattura7")
            Me.columnQtaFattura8 = MyBase.Columns("QtaFattura8")
            Me.columnQtaFattura9 = MyBase.Columns("QtaFattura9")
            Me.columnQtaFattura10 = MyBase.Columns("QtaFattura10")
            Me.columnQtaFattura11 = MyBase.Columns("QtaFattura11")
            Me.columnQtaFattura12 = MyBase.Columns("QtaFattura12")
            Me.columnQtaFattura13 = MyBase.Columns("QtaFattura13")
            Me.columnQtaFattura14 = MyBase.Columns("QtaFattura14")
            Me.columnQtaFattura15 = MyBase.Columns("QtaFattura15")
            Me.columnQtaFattura16 = MyBase.Columns("QtaFattura16")
            Me.columnQtaFattura17 = MyBase.Columns("QtaFattura17")
            Me.columnQtaFattura18 = MyBase.Columns("QtaFattura18")
            Me.columnQtaFattura19 = MyBase.Columns("QtaFattura19")
            Me.columnQtaFattura20 = MyBase.Columns("QtaFattura20")
            Me.columnQtaFattura21 = MyBase.Columns("QtaFattura21")
            Me.columnQtaFattura22 = MyBase.Columns("QtaFattura22")
            Me.columnQtaFattura23 = MyBase.Columns("QtaFattura23")
            Me.columnQtaFattura24 = MyBase.Columns("QtaFattura24")
            Me.columnQtaFattura25 = MyBase.Columns("QtaFattura25")
            Me.columnQtaFattura26 = MyBase.Columns("QtaFattura26")
            Me.columnQtaFattura27 = MyBase.Columns("QtaFattura27")
            Me.columnQtaFattura28 = MyBase.Columns("QtaFattura28")
            Me.columnQtaFattura29 = MyBase.Columns("QtaFattura29")
            Me.columnQtaFattura30 = MyBase.Columns("QtaFattura30")
        End Sub
        
    End Class
    
End Class
End Namespace
