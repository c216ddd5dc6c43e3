Namespace ContactNet
Partial Public Class ContactNetDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ArchivioOrdiniDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
            Me.columnNumeroOrdineT = MyBase.Columns("NumeroOrdineT")
            Me.columnData = MyBase.Columns("Data")
            Me.columnAnnoStagione = MyBase.Columns("AnnoStagione")
            Me.columnTipo = MyBase.Columns("Tipo")
            Me.columnCausale = MyBase.Columns("Causale")
            Me.columnIDAnagrafica = MyBase.Columns("IDAnagrafica")
            Me.columnStatoOrdine = MyBase.Columns("StatoOrdine")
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
            Me.columnNumeroOrdineT = New Global.System.Data.DataColumn("NumeroOrdineT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroOrdineT)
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
            Me.columnStatoOrdine = New Global.System.Data.DataColumn("StatoOrdine", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatoOrdine)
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
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNumeroOrdineT}, true))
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
            Me.columnNumeroOrdineT.AllowDBNull = false
            Me.columnNumeroOrdineT.Unique = true
            Me.columnNumeroOrdineT.MaxLength = 50
            Me.columnAnnoStagione.MaxLength = 50
            Me.columnTipo.MaxLength = 50
            Me.columnCausale.MaxLength = 50
            Me.columnStatoOrdine.MaxLength = 50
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
        Public Function NewArchivioOrdiniRow() As ArchivioOrdiniRow
            Return CType(Me.NewRow,ArchivioOrdiniRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ArchivioOrdiniRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ArchivioOrdiniRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ArchivioOrdiniRowChanged(Me, New ArchivioOrdiniRowChangeEvent(CType(e.Row,ArchivioOrdiniRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ArchivioOrdiniRowChanging(Me, New ArchivioOrdiniRowChangeEvent(CType(e.Row,ArchivioOrdiniRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ArchivioOrdiniRowDeleted(Me, New ArchivioOrdiniRowChangeEvent(CType(e.Row,ArchivioOrdiniRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ArchivioOrdiniRowDeleting(Me, New ArchivioOrdiniRowChangeEvent(CType(e.Row,ArchivioOrdiniRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveArchivioOrdiniRow(ByVal row As ArchivioOrdiniRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As ContactNetDS = New ContactNetDS
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ArchivioOrdiniDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class PackageDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnCodice As Global.System.Data.DataColumn
        
        Private columnDescrizione As Global.System.Data.DataColumn
        
        Private columnQtaTaglia1 As Global.System.Data.DataColumn
        
        Private columnQtaTaglia2 As Global.System.Data.DataColumn
        
        Private columnQtaTaglia3 As Global.System.Data.DataColumn
        
        Private columnQtaTaglia4 As Global.System.Data.DataColumn
        
        Private columnQtaTaglia5 As Global.System.Data.DataColumn
        
        Private columnQtaTaglia6 As Global.System.Data.DataColumn
        
        Private columnQtaTaglia7 As Global.System.Data.DataColumn
        
        Private columnQtaTaglia8 As Global.System.Data.DataColumn
        
        Private columnQtaTaglia9 As Global.System.Data.DataColumn
        
        Private columnQtaTaglia10 As Global.System.Data.DataColumn
        
        Private columnQtaTaglia11 As Global.System.Data.DataColumn
        
        Private columnQtaTaglia12 As Global.System.Data.DataColumn
        
        Private columnQtaTaglia13 As Global.System.Data.DataColumn
        
        Private columnQtaTaglia14 As Global.System.Data.DataColumn
        
        Private columnQtaTaglia15 As Global.System.Data.DataColumn
        
        Private columnQtaTaglia16 As Global.System.Data.DataColumn
        
        Private columnQtaTaglia17 As Global.System.Data.DataColumn
        
        Private columnQtaTaglia18 As Global.System.Data.DataColumn
        
        Private columnQtaTaglia19 As Global.System.Data.DataColumn
        
        Private columnQtaTaglia20 As Global.System.Data.DataColumn
        
        Private columnQtaTaglia21 As Global.System.Data.DataColumn
        
        Private columnQtaTaglia22 As Global.System.Data.DataColumn
        
        Private columnQtaTaglia23 As Global.System.Data.DataColumn
        
        Private columnQtaTaglia24 As Global.System.Data.DataColumn
        
        Private columnQtaTaglia25 As Global.System.Data.DataColumn
        
        Private columnQtaTaglia26 As Global.System.Data.DataColumn
        
        Private columnQtaTaglia27 As Global.System.Data.DataColumn
        
        Private columnQtaTaglia28 As Global.System.Data.DataColumn
        
        Private columnQtaTaglia29 As Global.System.Data.DataColumn
        
        Private columnQtaTaglia30 As Global.System.Data.DataColumn
        
        Private columnCodiceSetTaglie As Global.System.Data.DataColumn
        
        Private columnDtaIns As Global.System.Data.DataColumn
        
        Private columnDtaMod As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Package"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescrizioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescrizione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaTaglia1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaTaglia1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaTaglia2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaTaglia2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaTaglia3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaTaglia3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaTaglia4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaTaglia4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaTaglia5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaTaglia5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaTaglia6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaTaglia6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaTaglia7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaTaglia7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaTaglia8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaTaglia8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaTaglia9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaTaglia9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaTaglia10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaTaglia10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaTaglia11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaTaglia11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaTaglia12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaTaglia12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaTaglia13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaTaglia13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaTaglia14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaTaglia14
            End Get
        End Property
        
        Public Event PackageRowChanging As PackageRowChangeEventHandler
        
        Public Event PackageRowChanged As PackageRowChangeEventHandler
        
        Public Event PackageRowDeleting As PackageRowChangeEventHandler
        
        Public Event PackageRowDeleted As PackageRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
