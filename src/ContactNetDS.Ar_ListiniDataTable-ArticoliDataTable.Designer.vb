Namespace ContactNet
Partial Public Class ContactNetDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Ar_ListiniDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Ar_ListiniDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnAnnoStagione = MyBase.Columns("AnnoStagione")
            Me.columnCodiceListino = MyBase.Columns("CodiceListino")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnCodiceArticolo = MyBase.Columns("CodiceArticolo")
            Me.columnPrezzoFascia1 = MyBase.Columns("PrezzoFascia1")
            Me.columnPrezzoFascia2 = MyBase.Columns("PrezzoFascia2")
            Me.columnPrezzoFascia3 = MyBase.Columns("PrezzoFascia3")
            Me.columnDtaIns = MyBase.Columns("DtaIns")
            Me.columnDtaMod = MyBase.Columns("DtaMod")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnAnnoStagione = New Global.System.Data.DataColumn("AnnoStagione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnnoStagione)
            Me.columnCodiceListino = New Global.System.Data.DataColumn("CodiceListino", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceListino)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnCodiceArticolo = New Global.System.Data.DataColumn("CodiceArticolo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceArticolo)
            Me.columnPrezzoFascia1 = New Global.System.Data.DataColumn("PrezzoFascia1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrezzoFascia1)
            Me.columnPrezzoFascia2 = New Global.System.Data.DataColumn("PrezzoFascia2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrezzoFascia2)
            Me.columnPrezzoFascia3 = New Global.System.Data.DataColumn("PrezzoFascia3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrezzoFascia3)
            Me.columnDtaIns = New Global.System.Data.DataColumn("DtaIns", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDtaIns)
            Me.columnDtaMod = New Global.System.Data.DataColumn("DtaMod", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDtaMod)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnAnnoStagione.AllowDBNull = false
            Me.columnAnnoStagione.MaxLength = 50
            Me.columnCodiceListino.AllowDBNull = false
            Me.columnCodiceListino.MaxLength = 50
            Me.columnLinea.AllowDBNull = false
            Me.columnLinea.MaxLength = 50
            Me.columnCodiceArticolo.AllowDBNull = false
            Me.columnCodiceArticolo.MaxLength = 50
            Me.columnPrezzoFascia1.AllowDBNull = false
            Me.columnPrezzoFascia2.AllowDBNull = false
            Me.columnPrezzoFascia3.AllowDBNull = false
            Me.columnDtaIns.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewAr_ListiniRow() As Ar_ListiniRow
            Return CType(Me.NewRow,Ar_ListiniRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Ar_ListiniRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Ar_ListiniRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Ar_ListiniRowChangedEvent) Is Nothing) Then
                RaiseEvent Ar_ListiniRowChanged(Me, New Ar_ListiniRowChangeEvent(CType(e.Row,Ar_ListiniRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Ar_ListiniRowChangingEvent) Is Nothing) Then
                RaiseEvent Ar_ListiniRowChanging(Me, New Ar_ListiniRowChangeEvent(CType(e.Row,Ar_ListiniRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Ar_ListiniRowDeletedEvent) Is Nothing) Then
                RaiseEvent Ar_ListiniRowDeleted(Me, New Ar_ListiniRowChangeEvent(CType(e.Row,Ar_ListiniRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Ar_ListiniRowDeletingEvent) Is Nothing) Then
                RaiseEvent Ar_ListiniRowDeleting(Me, New Ar_ListiniRowChangeEvent(CType(e.Row,Ar_ListiniRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveAr_ListiniRow(ByVal row As Ar_ListiniRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ContactNetDS = New ContactNetDS()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "Ar_ListiniDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ArticoliDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnLinea As Global.System.Data.DataColumn
        
        Private columnCodice As Global.System.Data.DataColumn
        
        Private columnDescrizione As Global.System.Data.DataColumn
        
        Private columnFamiglia As Global.System.Data.DataColumn
        
        Private columnSottofamiglia As Global.System.Data.DataColumn
        
        Private columnSubSottoFamiglia As Global.System.Data.DataColumn
        
        Private columnCategoria As Global.System.Data.DataColumn
        
        Private columnSottocategoria As Global.System.Data.DataColumn
        
        Private columnTipoConfezione As Global.System.Data.DataColumn
        
        Private columnConfezione As Global.System.Data.DataColumn
        
        Private columnStato As Global.System.Data.DataColumn
        
        Private columnAliquotaIva As Global.System.Data.DataColumn
        
        Private columnUM As Global.System.Data.DataColumn
        
        Private columnPXC As Global.System.Data.DataColumn
        
        Private columnTipo As Global.System.Data.DataColumn
        
        Private columnTaglie As Global.System.Data.DataColumn
        
        Private columnTagliaMin As Global.System.Data.DataColumn
        
        Private columnTagliaMax As Global.System.Data.DataColumn
        
        Private columnTagliaMaxPrezzo1 As Global.System.Data.DataColumn
        
        Private columnTagliaMaxPrezzo2 As Global.System.Data.DataColumn
        
        Private columnTagliaMaxPrezzo3 As Global.System.Data.DataColumn
        
        Private columnObsoleto As Global.System.Data.DataColumn
        
        Private columnDataObsolescenza As Global.System.Data.DataColumn
        
        Private columnComposizione As Global.System.Data.DataColumn
        
        Private columnOrigine As Global.System.Data.DataColumn
        
        Private columnCosto As Global.System.Data.DataColumn
        
        Private columnPrezzo As Global.System.Data.DataColumn
        
        Private columnImmagine As Global.System.Data.DataColumn
        
        Private columnID_Rif As Global.System.Data.DataColumn
        
        Private columnCodice_Rif As Global.System.Data.DataColumn
        
        Private columnID_Provv As Global.System.Data.DataColumn
        
        Private columnCodice_Provv As Global.System.Data.DataColumn
        
        Private columnFlags As Global.System.Data.DataColumn
        
        Private columnNote As Global.System.Data.DataColumn
        
        Private columnCampagna As Global.System.Data.DataColumn
        
        Private columnDescrizione2 As Global.System.Data.DataColumn
        
        Private columnColorePrincipale As Global.System.Data.DataColumn
        
        Private columnDisponibilita As Global.System.Data.DataColumn
        
        Private columnGroupIns As Global.System.Data.DataColumn
        
        Private columnUserIns As Global.System.Data.DataColumn
        
        Private columnDtaIns As Global.System.Data.DataColumn
        
        Private columnGroupMod As Global.System.Data.DataColumn
        
        Private columnUserMod As Global.System.Data.DataColumn
        
        Private columnDtaMod As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Articoli"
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
        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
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
        Public ReadOnly Property FamigliaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFamiglia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SottofamigliaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSottofamiglia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SubSottoFamigliaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubSottoFamiglia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CategoriaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCategoria
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SottocategoriaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSottocategoria
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TipoConfezioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoConfezione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ConfezioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConfezione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStato
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AliquotaIvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAliquotaIva
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PXCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPXC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TaglieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaglie
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TagliaMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTagliaMin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TagliaMaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTagliaMax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TagliaMaxPrezzo1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTagliaMaxPrezzo1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TagliaMaxPrezzo2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTagliaMaxPrezzo2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TagliaMaxPrezzo3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTagliaMaxPrezzo3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ObsoletoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObsoleto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DataObsolescenzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataObsolescenza
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ComposizioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComposizione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OrigineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrigine
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CostoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCosto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrezzoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrezzo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImmagineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImmagine
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ID_RifColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_Rif
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Codice_RifColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodice_Rif
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ID_ProvvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_Provv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Codice_ProvvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodice_Provv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FlagsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlags
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNote
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CampagnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCampagna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Descrizione2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescrizione2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ColorePrincipaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColorePrincipale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DisponibilitaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisponibilita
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ArticoliRow
            Get
                Return CType(Me.Rows(index),ArticoliRow)
            End Get
        End Property
        
        Public Event ArticoliRowChanging As ArticoliRowChangeEventHandler
        
        Public Event ArticoliRowChanged As ArticoliRowChangeEventHandler
        
        Public Event ArticoliRowDeleting As ArticoliRowChangeEventHandler
        
        Public Event ArticoliRowDeleted As ArticoliRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddArticoliRow(ByVal row As ArticoliRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddArticoliRow( _
                    ByVal ID As System.Guid,  _
                    ByVal Linea As String,  _
                    ByVal Codice As String,  _
                    ByVal Descrizione As String,  _
                    ByVal Famiglia As String,  _
                    ByVal Sottofamiglia As String,  _
                    ByVal SubSottoFamiglia As String,  _
                    ByVal Categoria As String,  _
                    ByVal Sottocategoria As String,  _
                    ByVal TipoConfezione As String,  _
                    ByVal Confezione As String,  _
                    ByVal Stato As String,  _
                    ByVal AliquotaIva As String,  _
                    ByVal UM As String,  _
                    ByVal PXC As Double,  _
                    ByVal Tipo As String,  _
                    ByVal Taglie As String,  _
                    ByVal TagliaMin As Integer,  _
                    ByVal TagliaMax As Integer,  _
                    ByVal TagliaMaxPrezzo1 As Integer,  _
                    ByVal TagliaMaxPrezzo2 As Integer,  _
                    ByVal TagliaMaxPrezzo3 As Integer,  _
                    ByVal Obsoleto As Boolean,  _
                    ByVal DataObsolescenza As Date,  _
                    ByVal Composizione As String,  _
                    ByVal Origine As String,  _
                    ByVal Costo As Double,  _
                    ByVal Prezzo As Double,  _
                    ByVal Immagine As String,  _
                    ByVal ID_Rif As String,  _
                    ByVal Codice_Rif As String,  _
                    ByVal ID_Provv As String,  _
                    ByVal Codice_Provv As String,  _
                    ByVal Flags As String,  _
                    ByVal Note As String,  _
                    ByVal Campagna As String,  _
                    ByVal Descrizione2 As String,  _
                    ByVal ColorePrincipale As String,  _
                    ByVal Disponibilita As Double,  _
                    ByVal GroupIns As Integer,  _
                    ByVal UserIns As String,  _
                    ByVal DtaIns As Date,  _
                    ByVal GroupMod As Integer,  _
                    ByVal UserMod As String,  _
                    ByVal DtaMod As Date) As ArticoliRow
            Dim rowArticoliRow As ArticoliRow = CType(Me.NewRow,ArticoliRow)
            Dim columnValuesArray() As Object = New Object() {ID, Linea, Codice, Descrizione, Famiglia, Sottofamiglia, SubSottoFamiglia, Categoria, Sottocategoria, TipoConfezione, Confezione, Stato, AliquotaIva, UM, PXC, Tipo, Taglie, TagliaMin, TagliaMax, TagliaMaxPrezzo1, TagliaMaxPrezzo2, TagliaMaxPrezzo3, Obsoleto, DataObsolescenza, Composizione, Origine, Costo, Prezzo, Immagine, ID_Rif, Codice_Rif, ID_Provv, Codice_Provv, Flags, Note, Campagna, Descrizione2, ColorePrincipale, Disponibilita, GroupIns, UserIns, DtaIns, GroupMod, UserMod, DtaMod}
            rowArticoliRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowArticoliRow)
            Return rowArticoliRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As System.Guid) As ArticoliRow
            Return CType(Me.Rows.Find(New Object() {ID}),ArticoliRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ArticoliDataTable = CType(MyBase.Clone,ArticoliDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ArticoliDataTable()
        End Function
        
    End Class
    
End Class
End Namespace
