Option Strict Off
Option Explicit On

Namespace ContactNet
Partial Public Class ContactNetDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class OrdineDDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnNumeroOrdineT = New Global.System.Data.DataColumn("NumeroOrdineT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroOrdineT)
            Me.columnRiga = New Global.System.Data.DataColumn("Riga", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiga)
            Me.columnTipoRiga = New Global.System.Data.DataColumn("TipoRiga", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoRiga)
            Me.columnStatoRiga = New Global.System.Data.DataColumn("StatoRiga", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatoRiga)
            Me.columnStatoEvasione = New Global.System.Data.DataColumn("StatoEvasione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatoEvasione)
            Me.columnSequenza = New Global.System.Data.DataColumn("Sequenza", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSequenza)
            Me.columnCodiceArticolo = New Global.System.Data.DataColumn("CodiceArticolo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceArticolo)
            Me.columnBarcodeArticolo = New Global.System.Data.DataColumn("BarcodeArticolo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBarcodeArticolo)
            Me.columnLineaArticolo = New Global.System.Data.DataColumn("LineaArticolo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLineaArticolo)
            Me.columnDescrizioneArticolo = New Global.System.Data.DataColumn("DescrizioneArticolo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrizioneArticolo)
            Me.columnDescrizione_manuale = New Global.System.Data.DataColumn("Descrizione_manuale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrizione_manuale)
            Me.columnDataConsegna = New Global.System.Data.DataColumn("DataConsegna", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataConsegna)
            Me.columnProvvigione = New Global.System.Data.DataColumn("Provvigione", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvvigione)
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
            Me.columnPrezzoListino = New Global.System.Data.DataColumn("PrezzoListino", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrezzoListino)
            Me.columnPrezzo = New Global.System.Data.DataColumn("Prezzo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrezzo)
            Me.columnQta = New Global.System.Data.DataColumn("Qta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQta)
            Me.columnValoreLordo = New Global.System.Data.DataColumn("ValoreLordo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValoreLordo)
            Me.columnValoreNetto = New Global.System.Data.DataColumn("ValoreNetto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValoreNetto)
            Me.columnTipoPrz = New Global.System.Data.DataColumn("TipoPrz", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoPrz)
            Me.columnModificato = New Global.System.Data.DataColumn("Modificato", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModificato)
            Me.columnQtaEvasa = New Global.System.Data.DataColumn("QtaEvasa", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQtaEvasa)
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
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNumeroOrdineT, Me.columnRiga}, true))
            Me.columnID.AllowDBNull = false
            Me.columnNumeroOrdineT.AllowDBNull = false
            Me.columnNumeroOrdineT.MaxLength = 50
            Me.columnRiga.AllowDBNull = false
            Me.columnTipoRiga.MaxLength = 50
            Me.columnStatoRiga.MaxLength = 50
            Me.columnStatoEvasione.MaxLength = 50
            Me.columnCodiceArticolo.MaxLength = 50
            Me.columnBarcodeArticolo.MaxLength = 50
            Me.columnLineaArticolo.MaxLength = 50
            Me.columnDescrizioneArticolo.MaxLength = 1073741823
            Me.columnDescrizione_manuale.MaxLength = 255
            Me.columnCodiceSconto1.MaxLength = 50
            Me.columnCodiceSconto2.MaxLength = 50
            Me.columnCodiceSconto3.MaxLength = 50
            Me.columnCodiceSconto4.MaxLength = 50
            Me.columnTipoPrz.MaxLength = 50
            Me.columnModificato.MaxLength = 50
            Me.columnGroupIns.DefaultValue = CType(0,Integer)
            Me.columnUserIns.AllowDBNull = false
            Me.columnUserIns.MaxLength = 50
            Me.columnDtaIns.AllowDBNull = false
            Me.columnUserMod.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewOrdineDRow() As OrdineDRow
            Return CType(Me.NewRow,OrdineDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New OrdineDRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(OrdineDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent OrdineDRowChanged(Me, New OrdineDRowChangeEvent(CType(e.Row,OrdineDRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent OrdineDRowChanging(Me, New OrdineDRowChangeEvent(CType(e.Row,OrdineDRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent OrdineDRowDeleted(Me, New OrdineDRowChangeEvent(CType(e.Row,OrdineDRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent OrdineDRowDeleting(Me, New OrdineDRowChangeEvent(CType(e.Row,OrdineDRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveOrdineDRow(ByVal row As OrdineDRow)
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
            attribute2.FixedValue = "OrdineDDataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class OrdineD_TagliaColoreDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnIDRif As Global.System.Data.DataColumn
        
        Private columnNumeroOrdineT As Global.System.Data.DataColumn
        
        Private columnRiga As Global.System.Data.DataColumn
        
        Private columnSequenza As Global.System.Data.DataColumn
        
        Private columnColore As Global.System.Data.DataColumn
        
        Private columnDataConsegna As Global.System.Data.DataColumn
        
        Private columnMoltiplicatore As Global.System.Data.DataColumn
        
        Private columnQta As Global.System.Data.DataColumn
        
        Private columnValoreLordo As Global.System.Data.DataColumn
        
        Private columnValoreNetto As Global.System.Data.DataColumn
        
        Private columnQtaFascia1 As Global.System.Data.DataColumn
        
        Private columnQtaFascia2 As Global.System.Data.DataColumn
        
        Private columnQtaFascia3 As Global.System.Data.DataColumn
        
        Private columnTaglieArticolo As Global.System.Data.DataColumn
        
        Private columnTagliaMinArticolo As Global.System.Data.DataColumn
        
        Private columnTagliaMaxArticolo As Global.System.Data.DataColumn
        
        Private columnTagliaMaxPrezzo1Articolo As Global.System.Data.DataColumn
        
        Private columnTagliaMaxPrezzo2Articolo As Global.System.Data.DataColumn
        
        Private columnTagliaMaxPrezzo3Articolo As Global.System.Data.DataColumn
        
        Private columnPrezzoFascia1 As Global.System.Data.DataColumn
        
        Private columnPrezzoFascia2 As Global.System.Data.DataColumn
        
        Private columnPrezzoFascia3 As Global.System.Data.DataColumn
        
        Private columnQta1 As Global.System.Data.DataColumn
        
        Private columnPrezzo1 As Global.System.Data.DataColumn
        
        Private columnQtaEvasa1 As Global.System.Data.DataColumn
        
        Private columnQta2 As Global.System.Data.DataColumn
        
        Private columnPrezzo2 As Global.System.Data.DataColumn
        
        Private columnQtaEvasa2 As Global.System.Data.DataColumn
        
        Private columnQta3 As Global.System.Data.DataColumn
        
        Private columnPrezzo3 As Global.System.Data.DataColumn
        
        Private columnQtaEvasa3 As Global.System.Data.DataColumn
        
        Private columnQta4 As Global.System.Data.DataColumn
        
        Private columnPrezzo4 As Global.System.Data.DataColumn
        
        Private columnQtaEvasa4 As Global.System.Data.DataColumn
        
        Private columnQta5 As Global.System.Data.DataColumn
        
        Private columnPrezzo5 As Global.System.Data.DataColumn
        
        Private columnQtaEvasa5 As Global.System.Data.DataColumn
        
        Private columnQta6 As Global.System.Data.DataColumn
        
        Private columnPrezzo6 As Global.System.Data.DataColumn
        
        Private columnQtaEvasa6 As Global.System.Data.DataColumn
        
        Private columnQta7 As Global.System.Data.DataColumn
        
        Private columnPrezzo7 As Global.System.Data.DataColumn
        
        Private columnQtaEvasa7 As Global.System.Data.DataColumn
        
        Private columnQta8 As Global.System.Data.DataColumn
        
        Private columnPrezzo8 As Global.System.Data.DataColumn
        
        Private columnQtaEvasa8 As Global.System.Data.DataColumn
        
        Private columnQta9 As Global.System.Data.DataColumn
        
        Private columnPrezzo9 As Global.System.Data.DataColumn
        
        Private columnQtaEvasa9 As Global.System.Data.DataColumn
        
        Private columnQta10 As Global.System.Data.DataColumn
        
        Private columnPrezzo10 As Global.System.Data.DataColumn
        
        Private columnQtaEvasa10 As Global.System.Data.DataColumn
        
        Private columnQta11 As Global.System.Data.DataColumn
        
        Private columnPrezzo11 As Global.System.Data.DataColumn
        
        Private columnQtaEvasa11 As Global.System.Data.DataColumn
        
        Private columnQta12 As Global.System.Data.DataColumn
        
        Private columnPrezzo12 As Global.System.Data.DataColumn
        
        Private columnQtaEvasa12 As Global.System.Data.DataColumn
        
        Private columnQta13 As Global.System.Data.DataColumn
        
        Private columnPrezzo13 As Global.System.Data.DataColumn
        
        Private columnQtaEvasa13 As Global.System.Data.DataColumn
        
        Private columnQta14 As Global.System.Data.DataColumn
        
        Private columnPrezzo14 As Global.System.Data.DataColumn
        
        Private columnQtaEvasa14 As Global.System.Data.DataColumn
        
        Private columnQta15 As Global.System.Data.DataColumn
        
        Private columnPrezzo15 As Global.System.Data.DataColumn
        
        Private columnQtaEvasa15 As Global.System.Data.DataColumn
        
        Private columnQta16 As Global.System.Data.DataColumn
        
        Private columnPrezzo16 As Global.System.Data.DataColumn
        
        Private columnQtaEvasa16 As Global.System.Data.DataColumn
        
        Private columnQta17 As Global.System.Data.DataColumn
        
        Private columnPrezzo17 As Global.System.Data.DataColumn
        
        Private columnQtaEvasa17 As Global.System.Data.DataColumn
        
        Private columnQta18 As Global.System.Data.DataColumn
        
        Private columnPrezzo18 As Global.System.Data.DataColumn
        
        Private columnQtaEvasa18 As Global.System.Data.DataColumn
        
        Private columnQta19 As Global.System.Data.DataColumn
        
        Private columnPrezzo19 As Global.System.Data.DataColumn
        
        Private columnQtaEvasa19 As Global.System.Data.DataColumn
        
        Private columnQta20 As Global.System.Data.DataColumn
        
        Private columnPrezzo20 As Global.System.Data.DataColumn
        
        Private columnQtaEvasa20 As Global.System.Data.DataColumn
        
        Private columnQta21 As Global.System.Data.DataColumn
        
        Private columnPrezzo21 As Global.System.Data.DataColumn
        
        Private columnQtaEvasa21 As Global.System.Data.DataColumn
        
        Private columnQta22 As Global.System.Data.DataColumn
        
        Private columnPrezzo22 As Global.System.Data.DataColumn
        
        Private columnQtaEvasa22 As Global.System.Data.DataColumn
        
        Private columnQta23 As Global.System.Data.DataColumn
        
        Private columnPrezzo23 As Global.System.Data.DataColumn
        
        Private columnQtaEvasa23 As Global.System.Data.DataColumn
        
        Private columnQta24 As Global.System.Data.DataColumn
        
        Private columnPrezzo24 As Global.System.Data.DataColumn
        
        Private columnQtaEvasa24 As Global.System.Data.DataColumn
        
        Private columnQta25 As Global.System.Data.DataColumn
        
        Private columnPrezzo25 As Global.System.Data.DataColumn
        
        Private columnQtaEvasa25 As Global.System.Data.DataColumn
        
        Private columnQta26 As Global.System.Data.DataColumn
        
        Private columnPrezzo26 As Global.System.Data.DataColumn
        
        Private columnQtaEvasa26 As Global.System.Data.DataColumn
        
        Private columnQta27 As Global.System.Data.DataColumn
        
        Private columnPrezzo27 As Global.System.Data.DataColumn
        
        Private columnQtaEvasa27 As Global.System.Data.DataColumn
        
        Private columnQta28 As Global.System.Data.DataColumn
        
        Private columnPrezzo28 As Global.System.Data.DataColumn
        
        Private columnQtaEvasa28 As Global.System.Data.DataColumn
        
        Private columnQta29 As Global.System.Data.DataColumn
        
        Private columnQtaEvasa29 As Global.System.Data.DataColumn
        
        Private columnQta30 As Global.System.Data.DataColumn
        
        Private columnPrezzo30 As Global.System.Data.DataColumn
        
        Private columnQtaEvasa30 As Global.System.Data.DataColumn
        
        Private columnDtaIns As Global.System.Data.DataColumn
        
        Private columnDtaMod As Global.System.Data.DataColumn
        
        Private columnStato As Global.System.Data.DataColumn
        
        Private columnPrezzo29 As Global.System.Data.DataColumn
        
        Private columnGroupIns As Global.System.Data.DataColumn
        
        Private columnUserIns As Global.System.Data.DataColumn
        
        Private columnGroupMod As Global.System.Data.DataColumn
        
        Private columnUserMod As Global.System.Data.DataColumn
        
        Private columnChiaveColore As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "OrdineD_TagliaColore"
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
        Public ReadOnly Property IDRifColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDRif
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumeroOrdineTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroOrdineT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RigaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRiga
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SequenzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSequenza
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ColoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColore
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DataConsegnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataConsegna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MoltiplicatoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMoltiplicatore
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ValoreLordoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValoreLordo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ValoreNettoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValoreNetto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaFascia1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaFascia1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaFascia2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaFascia2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaFascia3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaFascia3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TaglieArticoloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaglieArticolo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TagliaMinArticoloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTagliaMinArticolo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TagliaMaxArticoloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTagliaMaxArticolo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TagliaMaxPrezzo1ArticoloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTagliaMaxPrezzo1Articolo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TagliaMaxPrezzo2ArticoloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTagliaMaxPrezzo2Articolo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TagliaMaxPrezzo3ArticoloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTagliaMaxPrezzo3Articolo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrezzoFascia1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrezzoFascia1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrezzoFascia2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrezzoFascia2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrezzoFascia3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrezzoFascia3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Qta1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQta1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Prezzo1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrezzo1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaEvasa1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaEvasa1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Qta2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQta2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Prezzo2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrezzo2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaEvasa2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaEvasa2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Qta3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQta3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Prezzo3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrezzo3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaEvasa3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaEvasa3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Qta4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQta4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Prezzo4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrezzo4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaEvasa4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaEvasa4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Qta5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQta5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Prezzo5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrezzo5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaEvasa5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaEvasa5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Qta6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQta6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Prezzo6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrezzo6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaEvasa6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaEvasa6
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event OrdineD_TagliaColoreRowChanging As OrdineD_TagliaColoreRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event OrdineD_TagliaColoreRowChanged As OrdineD_TagliaColoreRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event OrdineD_TagliaColoreRowDeleting As OrdineD_TagliaColoreRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event OrdineD_TagliaColoreRowDeleted As OrdineD_TagliaColoreRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
