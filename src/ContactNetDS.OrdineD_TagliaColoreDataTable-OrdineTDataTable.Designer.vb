Option Strict Off
Option Explicit On

Namespace ContactNet
Partial Public Class ContactNetDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class OrdineD_TagliaColoreDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.OrdineD_TagliaColoreRowChangedEvent) Is Nothing) Then
                RaiseEvent OrdineD_TagliaColoreRowChanged(Me, New OrdineD_TagliaColoreRowChangeEvent(CType(e.Row,OrdineD_TagliaColoreRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.OrdineD_TagliaColoreRowChangingEvent) Is Nothing) Then
                RaiseEvent OrdineD_TagliaColoreRowChanging(Me, New OrdineD_TagliaColoreRowChangeEvent(CType(e.Row,OrdineD_TagliaColoreRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.OrdineD_TagliaColoreRowDeletedEvent) Is Nothing) Then
                RaiseEvent OrdineD_TagliaColoreRowDeleted(Me, New OrdineD_TagliaColoreRowChangeEvent(CType(e.Row,OrdineD_TagliaColoreRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.OrdineD_TagliaColoreRowDeletingEvent) Is Nothing) Then
                RaiseEvent OrdineD_TagliaColoreRowDeleting(Me, New OrdineD_TagliaColoreRowChangeEvent(CType(e.Row,OrdineD_TagliaColoreRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveOrdineD_TagliaColoreRow(ByVal row As OrdineD_TagliaColoreRow)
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
            attribute2.FixedValue = "OrdineD_TagliaColoreDataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class OrdineTDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnNumeroOrdineT As Global.System.Data.DataColumn
        
        Private columnData As Global.System.Data.DataColumn
        
        Private columnAnnoStagione As Global.System.Data.DataColumn
        
        Private columnTipo As Global.System.Data.DataColumn
        
        Private columnCausale As Global.System.Data.DataColumn
        
        Private columnIDAnagrafica As Global.System.Data.DataColumn
        
        Private columnStatoOrdine As Global.System.Data.DataColumn
        
        Private columnStatoEvasione As Global.System.Data.DataColumn
        
        Private columnAgente As Global.System.Data.DataColumn
        
        Private columnProvvigione As Global.System.Data.DataColumn
        
        Private columnSubAgente As Global.System.Data.DataColumn
        
        Private columnSubAgente_Provv As Global.System.Data.DataColumn
        
        Private columnIDListino As Global.System.Data.DataColumn
        
        Private columnDataConsegna As Global.System.Data.DataColumn
        
        Private columnPagamento As Global.System.Data.DataColumn
        
        Private columnDecorrenzaPagamento As Global.System.Data.DataColumn
        
        Private columnCodiceSconto1 As Global.System.Data.DataColumn
        
        Private columnSconto1 As Global.System.Data.DataColumn
        
        Private columnCodiceSconto2 As Global.System.Data.DataColumn
        
        Private columnSconto2 As Global.System.Data.DataColumn
        
        Private columnCodiceSconto3 As Global.System.Data.DataColumn
        
        Private columnSconto3 As Global.System.Data.DataColumn
        
        Private columnCodiceSconto4 As Global.System.Data.DataColumn
        
        Private columnSconto4 As Global.System.Data.DataColumn
        
        Private columnConsegna As Global.System.Data.DataColumn
        
        Private columnCorriere As Global.System.Data.DataColumn
        
        Private columnMagazzino As Global.System.Data.DataColumn
        
        Private columnTotalePezzi As Global.System.Data.DataColumn
        
        Private columnTotaleValoreLordo As Global.System.Data.DataColumn
        
        Private columnTotaleValoreNetto As Global.System.Data.DataColumn
        
        Private columnControllo As Global.System.Data.DataColumn
        
        Private columnID_Sped As Global.System.Data.DataColumn
        
        Private columnCodice_Sped As Global.System.Data.DataColumn
        
        Private columnRagioneSociale_Sped As Global.System.Data.DataColumn
        
        Private columnRagioneSociale2_Sped As Global.System.Data.DataColumn
        
        Private columnIndirizzo_Sped As Global.System.Data.DataColumn
        
        Private columnCap_Sped As Global.System.Data.DataColumn
        
        Private columnLocalita_Sped As Global.System.Data.DataColumn
        
        Private columnProvincia_Sped As Global.System.Data.DataColumn
        
        Private columnNote As Global.System.Data.DataColumn
        
        Private columnNoteSede As Global.System.Data.DataColumn
        
        Private columnNoteMagazzino As Global.System.Data.DataColumn
        
        Private columnGroupIns As Global.System.Data.DataColumn
        
        Private columnUserIns As Global.System.Data.DataColumn
        
        Private columnDtaIns As Global.System.Data.DataColumn
        
        Private columnGroupMod As Global.System.Data.DataColumn
        
        Private columnUserMod As Global.System.Data.DataColumn
        
        Private columnDtaMod As Global.System.Data.DataColumn
        
        Private columnResa As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "OrdineT"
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
        Public ReadOnly Property NumeroOrdineTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroOrdineT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnData
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AnnoStagioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnnoStagione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CausaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCausale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDAnagraficaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDAnagrafica
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StatoOrdineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatoOrdine
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StatoEvasioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatoEvasione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AgenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAgente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProvvigioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvvigione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SubAgenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubAgente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SubAgente_ProvvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubAgente_Provv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDListinoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDListino
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DataConsegnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataConsegna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PagamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPagamento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DecorrenzaPagamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDecorrenzaPagamento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodiceSconto1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodiceSconto1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sconto1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSconto1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodiceSconto2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodiceSconto2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sconto2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSconto2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodiceSconto3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodiceSconto3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sconto3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSconto3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodiceSconto4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodiceSconto4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sconto4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSconto4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ConsegnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConsegna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CorriereColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCorriere
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MagazzinoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMagazzino
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotalePezziColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalePezzi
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ResaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResa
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As OrdineTRow
            Get
                Return CType(Me.Rows(index),OrdineTRow)
            End Get
        End Property
        
        Public Event OrdineTRowChanging As OrdineTRowChangeEventHandler
        
        Public Event OrdineTRowChanged As OrdineTRowChangeEventHandler
        
        Public Event OrdineTRowDeleting As OrdineTRowChangeEventHandler
        
        Public Event OrdineTRowDeleted As OrdineTRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddOrdineTRow(ByVal row As OrdineTRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddOrdineTRow( _
                    ByVal NumeroOrdineT As String,  _
                    ByVal Data As Date,  _
                    ByVal AnnoStagione As String,  _
                    ByVal Tipo As String,  _
                    ByVal Causale As String,  _
                    ByVal IDAnagrafica As System.Guid,  _
                    ByVal StatoOrdine As String,  _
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
                    ByVal Consegna As String,  _
                    ByVal Corriere As String,  _
                    ByVal Magazzino As String,  _
                    ByVal TotalePezzi As Decimal,  _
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
                    ByVal DtaMod As Date,  _
                    ByVal Resa As Boolean) As OrdineTRow
            Dim rowOrdineTRow As OrdineTRow = CType(Me.NewRow,OrdineTRow)
            Dim columnValuesArray() As Object = New Object() {NumeroOrdineT, Data, AnnoStagione, Tipo, Causale, IDAnagrafica, StatoOrdine, StatoEvasione, Agente, Provvigione, SubAgente, SubAgente_Provv, IDListino, DataConsegna, Pagamento, DecorrenzaPagamento, CodiceSconto1, Sconto1, CodiceSconto2, Sconto2, CodiceSconto3, Sconto3, CodiceSconto4, Sconto4, Consegna, Corriere, Magazzino, TotalePezzi, TotaleValoreLordo, TotaleValoreNetto, Controllo, ID_Sped, Codice_Sped, RagioneSociale_Sped, RagioneSociale2_Sped, Indirizzo_Sped, Cap_Sped, Localita_Sped, Provincia_Sped, Note, NoteSede, NoteMagazzino, GroupIns, UserIns, DtaIns, GroupMod, UserMod, DtaMod, Resa}
            rowOrdineTRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowOrdineTRow)
            Return rowOrdineTRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByNumeroOrdineT(ByVal NumeroOrdineT As String) As OrdineTRow
            Return CType(Me.Rows.Find(New Object() {NumeroOrdineT}),OrdineTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As OrdineTDataTable = CType(MyBase.Clone,OrdineTDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New OrdineTDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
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
            Me.columnResa = MyBase.Columns("Resa")
        End Sub
        
    End Class
    
End Class
End Namespace
