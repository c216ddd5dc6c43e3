Namespace ContactNet
Partial Public Class ContactNetDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ArchivioDocumentiDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotalePezziEvasiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalePezziEvasi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotaleValoreLordoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotaleValoreLordo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotaleValoreNettoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotaleValoreNetto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ControlloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControllo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ID_SpedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_Sped
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Codice_SpedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodice_Sped
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RagioneSociale_SpedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRagioneSociale_Sped
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RagioneSociale2_SpedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRagioneSociale2_Sped
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Indirizzo_SpedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndirizzo_Sped
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Cap_SpedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCap_Sped
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Localita_SpedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocalita_Sped
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Provincia_SpedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvincia_Sped
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNote
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NoteSedeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoteSede
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NoteMagazzinoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoteMagazzino
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GroupInsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGroupIns
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UserInsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserIns
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DtaInsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDtaIns
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GroupModColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGroupMod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UserModColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserMod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DtaModColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDtaMod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ArchivioDocumentiRow
            Get
                Return CType(Me.Rows(index),ArchivioDocumentiRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddArchivioDocumentiRow(ByVal row As ArchivioDocumentiRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddArchivioDocumentiRow( _
                    ByVal Codice As String,  _
                    ByVal RagioneSociale As String,  _
                    ByVal RagioneSociale2 As String,  _
                    ByVal Indirizzo As String,  _
                    ByVal Cap As String,  _
                    ByVal Localita As String,  _
                    ByVal Provincia As String,  _
                    ByVal PartitaIva As String,  _
                    ByVal CodiceFiscale As String,  _
                    ByVal TelUfficio1 As String,  _
                    ByVal NumeroDocumentoT As String,  _
                    ByVal NumeroRiferimento As String,  _
                    ByVal Data As Date,  _
                    ByVal AnnoStagione As String,  _
                    ByVal Tipo As String,  _
                    ByVal Causale As String,  _
                    ByVal IDAnagrafica As System.Guid,  _
                    ByVal Stato As String,  _
                    ByVal StatoEvasione As String,  _
                    ByVal Agente As String,  _
                    ByVal Provvigione As Decimal,  _
                    ByVal SubAgente As String,  _
                    ByVal SubAgente_Provv As Decimal,  _
                    ByVal IDListino As String,  _
                    ByVal DataConsegna As Date,  _
                    ByVal Pagamento As String,  _
                    ByVal DecorrenzaPagamento As Date,  _
                    ByVal CodiceSconto1 As String,  _
                    ByVal Sconto1 As Decimal,  _
                    ByVal CodiceSconto2 As String,  _
                    ByVal Sconto2 As Decimal,  _
                    ByVal CodiceSconto3 As String,  _
                    ByVal Sconto3 As Decimal,  _
                    ByVal CodiceSconto4 As String,  _
                    ByVal Sconto4 As Decimal,  _
                    ByVal Resa As Boolean,  _
                    ByVal Consegna As String,  _
                    ByVal Corriere As String,  _
                    ByVal Magazzino As String,  _
                    ByVal TotalePezzi As Decimal,  _
                    ByVal TotalePezziEvasi As Decimal,  _
                    ByVal TotaleValoreLordo As Decimal,  _
                    ByVal TotaleValoreNetto As Decimal,  _
                    ByVal Controllo As String,  _
                    ByVal ID_Sped As String,  _
                    ByVal Codice_Sped As String,  _
                    ByVal RagioneSociale_Sped As String,  _
                    ByVal RagioneSociale2_Sped As String,  _
                    ByVal Indirizzo_Sped As String,  _
                    ByVal Cap_Sped As String,  _
                    ByVal Localita_Sped As String,  _
                    ByVal Provincia_Sped As String,  _
                    ByVal Note As String,  _
                    ByVal NoteSede As String,  _
                    ByVal NoteMagazzino As String,  _
                    ByVal GroupIns As Integer,  _
                    ByVal UserIns As String,  _
                    ByVal DtaIns As Date,  _
                    ByVal GroupMod As Integer,  _
                    ByVal UserMod As String,  _
                    ByVal DtaMod As Date) As ArchivioDocumentiRow
            Dim rowArchivioDocumentiRow As ArchivioDocumentiRow = CType(Me.NewRow,ArchivioDocumentiRow)
            Dim columnValuesArray() As Object = New Object() {Codice, RagioneSociale, RagioneSociale2, Indirizzo, Cap, Localita, Provincia, PartitaIva, CodiceFiscale, TelUfficio1, NumeroDocumentoT, NumeroRiferimento, Data, AnnoStagione, Tipo, Causale, IDAnagrafica, Stato, StatoEvasione, Agente, Provvigione, SubAgente, SubAgente_Provv, IDListino, DataConsegna, Pagamento, DecorrenzaPagamento, CodiceSconto1, Sconto1, CodiceSconto2, Sconto2, CodiceSconto3, Sconto3, CodiceSconto4, Sconto4, Resa, Consegna, Corriere, Magazzino, TotalePezzi, TotalePezziEvasi, TotaleValoreLordo, TotaleValoreNetto, Controllo, ID_Sped, Codice_Sped, RagioneSociale_Sped, RagioneSociale2_Sped, Indirizzo_Sped, Cap_Sped, Localita_Sped, Provincia_Sped, Note, NoteSede, NoteMagazzino, GroupIns, UserIns, DtaIns, GroupMod, UserMod, DtaMod}
            rowArchivioDocumentiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowArchivioDocumentiRow)
            Return rowArchivioDocumentiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByNumeroDocumentoT(ByVal NumeroDocumentoT As String) As ArchivioDocumentiRow
            Return CType(Me.Rows.Find(New Object() {NumeroDocumentoT}),ArchivioDocumentiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ArchivioDocumentiDataTable = CType(MyBase.Clone,ArchivioDocumentiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ArchivioDocumentiDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCodice = MyBase.Columns("Codice")
            Me.columnRagioneSociale = MyBase.Columns("RagioneSociale")
            Me.columnRagioneSociale2 = MyBase.Columns("RagioneSociale2")
            Me.columnIndirizzo = MyBase.Columns("Indirizzo")
            Me.columnCap = MyBase.Columns("Cap")
            Me.columnLocalita = MyBase.Columns("Localita")
            Me.columnProvincia = MyBase.Columns("Provincia")
            Me.columnPartitaIva = MyBase.Columns("PartitaIva")
            Me.columnCodiceFiscale = MyBase.Columns("CodiceFiscale")
            Me.columnTelUfficio1 = MyBase.Columns("TelUfficio1")
            Me.columnNumeroDocumentoT = MyBase.Columns("NumeroDocumentoT")
            Me.columnNumeroRiferimento = MyBase.Columns("NumeroRiferimento")
            Me.columnData = MyBase.Columns("Data")
            Me.columnAnnoStagione = MyBase.Columns("AnnoStagione")
            Me.columnTipo = MyBase.Columns("Tipo")
            Me.columnCausale = MyBase.Columns("Causale")
            Me.columnIDAnagrafica = MyBase.Columns("IDAnagrafica")
            Me.columnStato = MyBase.Columns("Stato")
            Me.columnStatoEvasione = MyBase.Columns("StatoEvasione")
            Me.columnAgente = MyBase.Columns("Agente")
            Me.columnProvvigione = MyBase.Columns("Provvigione")
            Me.columnSubAgente = MyBase.Columns("SubAgente")
            Me.columnSubAgente_Provv = MyBase.Columns("SubAgente_Provv")
            Me.columnIDListino = MyBase.Columns("IDListino")
            Me.columnDataConsegna = MyBase.Columns("DataConsegna")
            Me.columnPagamento = MyBase.Columns("Pagamento")
            Me.columnDecorrenzaPagamento = MyBase.Columns("DecorrenzaPagamento")
            Me.columnCodiceSconto1 = MyBase.Columns("CodiceSconto1")
            Me.columnSconto1 = MyBase.Columns("Sconto1")
            Me.columnCodiceSconto2 = MyBase.Columns("CodiceSconto2")
            Me.columnSconto2 = MyBase.Columns("Sconto2")
            Me.columnCodiceSconto3 = MyBase.Columns("CodiceSconto3")
            Me.columnSconto3 = MyBase.Columns("Sconto3")
            Me.columnCodiceSconto4 = MyBase.Columns("CodiceSconto4")
            Me.columnSconto4 = MyBase.Columns("Sconto4")
            Me.columnResa = MyBase.Columns("Resa")
            Me.columnConsegna = MyBase.Columns("Consegna")
            Me.columnCorriere = MyBase.Columns("Corriere")
            Me.columnMagazzino = MyBase.Columns("Magazzino")
            Me.columnTotalePezzi = MyBase.Columns("TotalePezzi")
            Me.columnTotalePezziEvasi = MyBase.Columns("TotalePezziEvasi")
            Me.columnTotaleValoreLordo = MyBase.Columns("TotaleValoreLordo")
            Me.columnTotaleValoreNetto = MyBase.Columns("TotaleValoreNetto")
            Me.columnControllo = MyBase.Columns("Controllo")
            Me.columnID_Sped = MyBase.Columns("ID_Sped")
            Me.columnCodice_Sped = MyBase.Columns("Codice_Sped")
            Me.columnRagioneSociale_Sped = MyBase.Columns("RagioneSociale_Sped")
            Me.columnRagioneSociale2_Sped = MyBase.Columns("RagioneSociale2_Sped")
            Me.columnIndirizzo_Sped = MyBase.Columns("Indirizzo_Sped")
            Me.columnCap_Sped = MyBase.Columns("Cap_Sped")
            Me.columnLocalita_Sped = MyBase.Columns("Localita_Sped")
            Me.columnProvincia_Sped = MyBase.Columns("Provincia_Sped")
            Me.columnNote = MyBase.Columns("Note")
            Me.columnNoteSede = MyBase.Columns("NoteSede")
            Me.columnNoteMagazzino = MyBase.Columns("NoteMagazzino")
            Me.columnGroupIns = MyBase.Columns("GroupIns")
            Me.columnUserIns = MyBase.Columns("UserIns")
            Me.columnDtaIns = MyBase.Columns("DtaIns")
            Me.columnGroupMod = MyBase.Columns("GroupMod")
            Me.columnUserMod = MyBase.Columns("UserMod")
            Me.columnDtaMod = MyBase.Columns("DtaMod")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCodice = New Global.System.Data.DataColumn("Codice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodice)
            Me.columnRagioneSociale = New Global.System.Data.DataColumn("RagioneSociale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRagioneSociale)
            Me.columnRagioneSociale2 = New Global.System.Data.DataColumn("RagioneSociale2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRagioneSociale2)
            Me.columnIndirizzo = New Global.System.Data.DataColumn("Indirizzo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndirizzo)
            Me.columnCap = New Global.System.Data.DataColumn("Cap", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCap)
            Me.columnLocalita = New Global.System.Data.DataColumn("Localita", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalita)
            Me.columnProvincia = New Global.System.Data.DataColumn("Provincia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvincia)
            Me.columnPartitaIva = New Global.System.Data.DataColumn("PartitaIva", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartitaIva)
            Me.columnCodiceFiscale = New Global.System.Data.DataColumn("CodiceFiscale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceFiscale)
            Me.columnTelUfficio1 = New Global.System.Data.DataColumn("TelUfficio1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelUfficio1)
            Me.columnNumeroDocumentoT = New Global.System.Data.DataColumn("NumeroDocumentoT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroDocumentoT)
            Me.columnNumeroRiferimento = New Global.System.Data.DataColumn("NumeroRiferimento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroRiferimento)
            Me.columnData = New Global.System.Data.DataColumn("Data", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnData)
            Me.columnAnnoStagione = New Global.System.Data.DataColumn("AnnoStagione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnnoStagione)
            Me.columnTipo = New Global.System.Data.DataColumn("Tipo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo)
            Me.columnCausale = New Global.System.Data.DataColumn("Causale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCausale)
            Me.columnIDAnagrafica = New Global.System.Data.DataColumn("IDAnagrafica", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDAnagrafica)
            Me.columnStato = New Global.System.Data.DataColumn("Stato", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStato)
            Me.columnStatoEvasione = New Global.System.Data.DataColumn("StatoEvasione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatoEvasione)
            Me.columnAgente = New Global.System.Data.DataColumn("Agente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgente)
            Me.columnProvvigione = New Global.System.Data.DataColumn("Provvigione", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvvigione)
            Me.columnSubAgente = New Global.System.Data.DataColumn("SubAgente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubAgente)
            Me.columnSubAgente_Provv = New Global.System.Data.DataColumn("SubAgente_Provv", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubAgente_Provv)
            Me.columnIDListino = New Global.System.Data.DataColumn("IDListino", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDListino)
            Me.columnDataConsegna = New Global.System.Data.DataColumn("DataConsegna", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataConsegna)
            Me.columnPagamento = New Global.System.Data.DataColumn("Pagamento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPagamento)
            Me.columnDecorrenzaPagamento = New Global.System.Data.DataColumn("DecorrenzaPagamento", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDecorrenzaPagamento)
            Me.columnCodiceSconto1 = New Global.System.Data.DataColumn("CodiceSconto1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceSconto1)
            Me.columnSconto1 = New Global.System.Data.DataColumn("Sconto1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSconto1)
            Me.columnCodiceSconto2 = New Global.System.Data.DataColumn("CodiceSconto2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceSconto2)
            Me.columnSconto2 = New Global.System.Data.DataColumn("Sconto2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSconto2)
            Me.columnCodiceSconto3 = New Global.System.Data.DataColumn("CodiceSconto3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceSconto3)
            Me.columnSconto3 = New Global.System.Data.DataColumn("Sconto3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSconto3)
            Me.columnCodiceSconto4 = New Global.System.Data.DataColumn("CodiceSconto4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceSconto4)
            Me.columnSconto4 = New Global.System.Data.DataColumn("Sconto4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSconto4)
            Me.columnResa = New Global.System.Data.DataColumn("Resa", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResa)
            Me.columnConsegna = New Global.System.Data.DataColumn("Consegna", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsegna)
            Me.columnCorriere = New Global.System.Data.DataColumn("Corriere", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCorriere)
            Me.columnMagazzino = New Global.System.Data.DataColumn("Magazzino", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMagazzino)
            Me.columnTotalePezzi = New Global.System.Data.DataColumn("TotalePezzi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalePezzi)
            Me.columnTotalePezziEvasi = New Global.System.Data.DataColumn("TotalePezziEvasi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalePezziEvasi)
            Me.columnTotaleValoreLordo = New Global.System.Data.DataColumn("TotaleValoreLordo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotaleValoreLordo)
            Me.columnTotaleValoreNetto = New Global.System.Data.DataColumn("TotaleValoreNetto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotaleValoreNetto)
            Me.columnControllo = New Global.System.Data.DataColumn("Controllo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControllo)
            Me.columnID_Sped = New Global.System.Data.DataColumn("ID_Sped", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_Sped)
            Me.columnCodice_Sped = New Global.System.Data.DataColumn("Codice_Sped", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodice_Sped)
            Me.columnRagioneSociale_Sped = New Global.System.Data.DataColumn("RagioneSociale_Sped", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRagioneSociale_Sped)
            Me.columnRagioneSociale2_Sped = New Global.System.Data.DataColumn("RagioneSociale2_Sped", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRagioneSociale2_Sped)
            Me.columnIndirizzo_Sped = New Global.System.Data.DataColumn("Indirizzo_Sped", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndirizzo_Sped)
            Me.columnCap_Sped = New Global.System.Data.DataColumn("Cap_Sped", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCap_Sped)
            Me.columnLocalita_Sped = New Global.System.Data.DataColumn("Localita_Sped", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalita_Sped)
            Me.columnProvincia_Sped = New Global.System.Data.DataColumn("Provincia_Sped", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvincia_Sped)
            Me.columnNote = New Global.System.Data.DataColumn("Note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNote)
            Me.columnNoteSede = New Global.System.Data.DataColumn("NoteSede", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoteSede)
            Me.columnNoteMagazzino = New Global.System.Data.DataColumn("NoteMagazzino", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoteMagazzino)
            Me.columnGroupIns = New Global.System.Data.DataColumn("GroupIns", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGroupIns)
            Me.columnUserIns = New Global.System.Data.DataColumn("UserIns", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserIns)
            Me.columnDtaIns = New Global.System.Data.DataColumn("DtaIns", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDtaIns)
            Me.columnGroupMod = New Global.System.Data.DataColumn("GroupMod", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGroupMod)
            Me.columnUserMod = New Global.System.Data.DataColumn("UserMod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserMod)
            Me.columnDtaMod = New Global.System.Data.DataColumn("DtaMod", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDtaMod)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNumeroDocumentoT}, true))
            Me.columnCodice.MaxLength = 50
            Me.columnRagioneSociale.AllowDBNull = false
            Me.columnRagioneSociale.MaxLength = 100
            Me.columnRagioneSociale2.MaxLength = 50
            Me.columnIndirizzo.MaxLength = 50
            Me.columnCap.MaxLength = 5
            Me.columnLocalita.MaxLength = 50
            Me.columnProvincia.MaxLength = 2
            Me.columnPartitaIva.MaxLength = 15
            Me.columnCodiceFiscale.MaxLength = 16
            Me.columnTelUfficio1.MaxLength = 50
            Me.columnNumeroDocumentoT.AllowDBNull = false
            Me.columnNumeroDocumentoT.Unique = true
            Me.columnNumeroDocumentoT.MaxLength = 50
            Me.columnNumeroRiferimento.MaxLength = 50
            Me.columnAnnoStagione.MaxLength = 50
            Me.columnTipo.MaxLength = 50
            Me.columnCausale.MaxLength = 50
            Me.columnStato.MaxLength = 50
            Me.columnStatoEvasione.MaxLength = 50
            Me.columnAgente.MaxLength = 50
            Me.columnSubAgente.MaxLength = 50
            Me.columnIDListino.MaxLength = 50
            Me.columnPagamento.MaxLength = 50
            Me.columnCodiceSconto1.MaxLength = 50
            Me.columnCodiceSconto2.MaxLength = 50
            Me.columnCodiceSconto3.MaxLength = 50
            Me.columnCodiceSconto4.MaxLength = 50
            Me.columnConsegna.MaxLength = 50
            Me.columnCorriere.MaxLength = 50
            Me.columnMagazzino.MaxLength = 50
            Me.columnControllo.MaxLength = 50
            Me.columnID_Sped.MaxLength = 50
            Me.columnCodice_Sped.MaxLength = 10
            Me.columnRagioneSociale_Sped.MaxLength = 100
            Me.columnRagioneSociale2_Sped.MaxLength = 100
            Me.columnIndirizzo_Sped.MaxLength = 50
            Me.columnCap_Sped.MaxLength = 5
            Me.columnLocalita_Sped.MaxLength = 50
            Me.columnProvincia_Sped.MaxLength = 2
            Me.columnNote.MaxLength = 1073741823
            Me.columnNoteSede.MaxLength = 1073741823
            Me.columnNoteMagazzino.MaxLength = 1073741823
            Me.columnUserIns.MaxLength = 50
            Me.columnUserMod.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewArchivioDocumentiRow() As ArchivioDocumentiRow
            Return CType(Me.NewRow,ArchivioDocumentiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ArchivioDocumentiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ArchivioDocumentiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ArchivioDocumentiRowChangedEvent) Is Nothing) Then
                RaiseEvent ArchivioDocumentiRowChanged(Me, New ArchivioDocumentiRowChangeEvent(CType(e.Row,ArchivioDocumentiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ArchivioDocumentiRowChangingEvent) Is Nothing) Then
                RaiseEvent ArchivioDocumentiRowChanging(Me, New ArchivioDocumentiRowChangeEvent(CType(e.Row,ArchivioDocumentiRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
End Namespace
