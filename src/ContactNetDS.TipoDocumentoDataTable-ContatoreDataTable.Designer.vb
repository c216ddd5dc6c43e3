Option Strict Off
Option Explicit On

Namespace ContactNet
Partial Public Class ContactNetDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TipoDocumentoDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event TipoDocumentoRowChanged As TipoDocumentoRowChangeEventHandler
        
        Public Event TipoDocumentoRowDeleting As TipoDocumentoRowChangeEventHandler
        
        Public Event TipoDocumentoRowDeleted As TipoDocumentoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTipoDocumentoRow(ByVal row As TipoDocumentoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTipoDocumentoRow( _
                    ByVal ID As System.Guid,  _
                    ByVal Codice As String,  _
                    ByVal Descrizione As String,  _
                    ByVal StatoDefault As String,  _
                    ByVal Magazzino1Default As String,  _
                    ByVal Magazzino2Default As String,  _
                    ByVal Causale1Default As String,  _
                    ByVal Causale2Default As String,  _
                    ByVal AnagraficaDefault As String,  _
                    ByVal ImportListePrelievo As Boolean,  _
                    ByVal ImportListeAcquisto As Boolean,  _
                    ByVal ImportAltriDocumenti As Boolean,  _
                    ByVal EvasioneDocumenti As Boolean,  _
                    ByVal ListaControllo As Boolean,  _
                    ByVal ListaAllocazione As Boolean,  _
                    ByVal FiltroAltriDocumenti As String,  _
                    ByVal ListaMovimentiInterni As Boolean,  _
                    ByVal ListaScostamenti As Boolean,  _
                    ByVal FiltroEvasioneDocumenti As String,  _
                    ByVal NoteObbligatorie As Boolean,  _
                    ByVal ImportMagazzini As Boolean,  _
                    ByVal FiltroMagazzini As String,  _
                    ByVal ImportEvasi As Boolean,  _
                    ByVal CausaleTrasporto As String,  _
                    ByVal Layout As String,  _
                    ByVal UserIns As String,  _
                    ByVal DtaIns As Date,  _
                    ByVal UserMod As String,  _
                    ByVal DtaMod As Date,  _
                    ByVal StatoEvasioneDefault As String,  _
                    ByVal pagamento As String,  _
                    ByVal sconto1 As Decimal,  _
                    ByVal sconto2 As Decimal,  _
                    ByVal sconto3 As Decimal,  _
                    ByVal sconto4 As Decimal,  _
                    ByVal evadiQtaFattura As Boolean) As TipoDocumentoRow
            Dim rowTipoDocumentoRow As TipoDocumentoRow = CType(Me.NewRow,TipoDocumentoRow)
            Dim columnValuesArray() As Object = New Object() {ID, Codice, Descrizione, StatoDefault, Magazzino1Default, Magazzino2Default, Causale1Default, Causale2Default, AnagraficaDefault, ImportListePrelievo, ImportListeAcquisto, ImportAltriDocumenti, EvasioneDocumenti, ListaControllo, ListaAllocazione, FiltroAltriDocumenti, ListaMovimentiInterni, ListaScostamenti, FiltroEvasioneDocumenti, NoteObbligatorie, ImportMagazzini, FiltroMagazzini, ImportEvasi, CausaleTrasporto, Layout, UserIns, DtaIns, UserMod, DtaMod, StatoEvasioneDefault, pagamento, sconto1, sconto2, sconto3, sconto4, evadiQtaFattura}
            rowTipoDocumentoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTipoDocumentoRow)
            Return rowTipoDocumentoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByCodice(ByVal Codice As String) As TipoDocumentoRow
            Return CType(Me.Rows.Find(New Object() {Codice}),TipoDocumentoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TipoDocumentoDataTable = CType(MyBase.Clone,TipoDocumentoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TipoDocumentoDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnCodice = MyBase.Columns("Codice")
            Me.columnDescrizione = MyBase.Columns("Descrizione")
            Me.columnStatoDefault = MyBase.Columns("StatoDefault")
            Me.columnMagazzino1Default = MyBase.Columns("Magazzino1Default")
            Me.columnMagazzino2Default = MyBase.Columns("Magazzino2Default")
            Me.columnCausale1Default = MyBase.Columns("Causale1Default")
            Me.columnCausale2Default = MyBase.Columns("Causale2Default")
            Me.columnAnagraficaDefault = MyBase.Columns("AnagraficaDefault")
            Me.columnImportListePrelievo = MyBase.Columns("ImportListePrelievo")
            Me.columnImportListeAcquisto = MyBase.Columns("ImportListeAcquisto")
            Me.columnImportAltriDocumenti = MyBase.Columns("ImportAltriDocumenti")
            Me.columnEvasioneDocumenti = MyBase.Columns("EvasioneDocumenti")
            Me.columnListaControllo = MyBase.Columns("ListaControllo")
            Me.columnListaAllocazione = MyBase.Columns("ListaAllocazione")
            Me.columnFiltroAltriDocumenti = MyBase.Columns("FiltroAltriDocumenti")
            Me.columnListaMovimentiInterni = MyBase.Columns("ListaMovimentiInterni")
            Me.columnListaScostamenti = MyBase.Columns("ListaScostamenti")
            Me.columnFiltroEvasioneDocumenti = MyBase.Columns("FiltroEvasioneDocumenti")
            Me.columnNoteObbligatorie = MyBase.Columns("NoteObbligatorie")
            Me.columnImportMagazzini = MyBase.Columns("ImportMagazzini")
            Me.columnFiltroMagazzini = MyBase.Columns("FiltroMagazzini")
            Me.columnImportEvasi = MyBase.Columns("ImportEvasi")
            Me.columnCausaleTrasporto = MyBase.Columns("CausaleTrasporto")
            Me.columnLayout = MyBase.Columns("Layout")
            Me.columnUserIns = MyBase.Columns("UserIns")
            Me.columnDtaIns = MyBase.Columns("DtaIns")
            Me.columnUserMod = MyBase.Columns("UserMod")
            Me.columnDtaMod = MyBase.Columns("DtaMod")
            Me.columnStatoEvasioneDefault = MyBase.Columns("StatoEvasioneDefault")
            Me.columnpagamento = MyBase.Columns("pagamento")
            Me.columnsconto1 = MyBase.Columns("sconto1")
            Me.columnsconto2 = MyBase.Columns("sconto2")
            Me.columnsconto3 = MyBase.Columns("sconto3")
            Me.columnsconto4 = MyBase.Columns("sconto4")
            Me.columnevadiQtaFattura = MyBase.Columns("evadiQtaFattura")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnCodice = New Global.System.Data.DataColumn("Codice", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodice)
            Me.columnDescrizione = New Global.System.Data.DataColumn("Descrizione", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrizione)
            Me.columnStatoDefault = New Global.System.Data.DataColumn("StatoDefault", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatoDefault)
            Me.columnMagazzino1Default = New Global.System.Data.DataColumn("Magazzino1Default", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMagazzino1Default)
            Me.columnMagazzino2Default = New Global.System.Data.DataColumn("Magazzino2Default", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMagazzino2Default)
            Me.columnCausale1Default = New Global.System.Data.DataColumn("Causale1Default", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCausale1Default)
            Me.columnCausale2Default = New Global.System.Data.DataColumn("Causale2Default", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCausale2Default)
            Me.columnAnagraficaDefault = New Global.System.Data.DataColumn("AnagraficaDefault", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnagraficaDefault)
            Me.columnImportListePrelievo = New Global.System.Data.DataColumn("ImportListePrelievo", GetType(System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportListePrelievo)
            Me.columnImportListeAcquisto = New Global.System.Data.DataColumn("ImportListeAcquisto", GetType(System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportListeAcquisto)
            Me.columnImportAltriDocumenti = New Global.System.Data.DataColumn("ImportAltriDocumenti", GetType(System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportAltriDocumenti)
            Me.columnEvasioneDocumenti = New Global.System.Data.DataColumn("EvasioneDocumenti", GetType(System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEvasioneDocumenti)
            Me.columnListaControllo = New Global.System.Data.DataColumn("ListaControllo", GetType(System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnListaControllo)
            Me.columnListaAllocazione = New Global.System.Data.DataColumn("ListaAllocazione", GetType(System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnListaAllocazione)
            Me.columnFiltroAltriDocumenti = New Global.System.Data.DataColumn("FiltroAltriDocumenti", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFiltroAltriDocumenti)
            Me.columnListaMovimentiInterni = New Global.System.Data.DataColumn("ListaMovimentiInterni", GetType(System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnListaMovimentiInterni)
            Me.columnListaScostamenti = New Global.System.Data.DataColumn("ListaScostamenti", GetType(System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnListaScostamenti)
            Me.columnFiltroEvasioneDocumenti = New Global.System.Data.DataColumn("FiltroEvasioneDocumenti", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFiltroEvasioneDocumenti)
            Me.columnNoteObbligatorie = New Global.System.Data.DataColumn("NoteObbligatorie", GetType(System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoteObbligatorie)
            Me.columnImportMagazzini = New Global.System.Data.DataColumn("ImportMagazzini", GetType(System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportMagazzini)
            Me.columnFiltroMagazzini = New Global.System.Data.DataColumn("FiltroMagazzini", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFiltroMagazzini)
            Me.columnImportEvasi = New Global.System.Data.DataColumn("ImportEvasi", GetType(System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportEvasi)
            Me.columnCausaleTrasporto = New Global.System.Data.DataColumn("CausaleTrasporto", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCausaleTrasporto)
            Me.columnLayout = New Global.System.Data.DataColumn("Layout", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLayout)
            Me.columnUserIns = New Global.System.Data.DataColumn("UserIns", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserIns)
            Me.columnDtaIns = New Global.System.Data.DataColumn("DtaIns", GetType(System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDtaIns)
            Me.columnUserMod = New Global.System.Data.DataColumn("UserMod", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserMod)
            Me.columnDtaMod = New Global.System.Data.DataColumn("DtaMod", GetType(System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDtaMod)
            Me.columnStatoEvasioneDefault = New Global.System.Data.DataColumn("StatoEvasioneDefault", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatoEvasioneDefault)
            Me.columnpagamento = New Global.System.Data.DataColumn("pagamento", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpagamento)
            Me.columnsconto1 = New Global.System.Data.DataColumn("sconto1", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsconto1)
            Me.columnsconto2 = New Global.System.Data.DataColumn("sconto2", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsconto2)
            Me.columnsconto3 = New Global.System.Data.DataColumn("sconto3", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsconto3)
            Me.columnsconto4 = New Global.System.Data.DataColumn("sconto4", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsconto4)
            Me.columnevadiQtaFattura = New Global.System.Data.DataColumn("evadiQtaFattura", GetType(System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnevadiQtaFattura)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodice}, true))
            Me.columnID.AllowDBNull = false
            Me.columnCodice.AllowDBNull = false
            Me.columnCodice.Unique = true
            Me.columnCodice.MaxLength = 50
            Me.columnDescrizione.AllowDBNull = false
            Me.columnDescrizione.MaxLength = 50
            Me.columnStatoDefault.MaxLength = 50
            Me.columnMagazzino1Default.MaxLength = 50
            Me.columnMagazzino2Default.MaxLength = 50
            Me.columnCausale1Default.MaxLength = 50
            Me.columnCausale2Default.MaxLength = 50
            Me.columnAnagraficaDefault.MaxLength = 50
            Me.columnImportListePrelievo.AllowDBNull = false
            Me.columnImportListeAcquisto.AllowDBNull = false
            Me.columnImportAltriDocumenti.AllowDBNull = false
            Me.columnEvasioneDocumenti.AllowDBNull = false
            Me.columnListaControllo.AllowDBNull = false
            Me.columnListaAllocazione.AllowDBNull = false
            Me.columnFiltroAltriDocumenti.AllowDBNull = false
            Me.columnFiltroAltriDocumenti.MaxLength = 50
            Me.columnListaMovimentiInterni.AllowDBNull = false
            Me.columnListaScostamenti.AllowDBNull = false
            Me.columnFiltroEvasioneDocumenti.AllowDBNull = false
            Me.columnFiltroEvasioneDocumenti.MaxLength = 50
            Me.columnNoteObbligatorie.AllowDBNull = false
            Me.columnImportMagazzini.AllowDBNull = false
            Me.columnFiltroMagazzini.AllowDBNull = false
            Me.columnFiltroMagazzini.MaxLength = 50
            Me.columnImportEvasi.AllowDBNull = false
            Me.columnCausaleTrasporto.AllowDBNull = false
            Me.columnCausaleTrasporto.MaxLength = 50
            Me.columnLayout.AllowDBNull = false
            Me.columnLayout.MaxLength = 50
            Me.columnUserIns.AllowDBNull = false
            Me.columnUserIns.MaxLength = 50
            Me.columnDtaIns.AllowDBNull = false
            Me.columnUserMod.MaxLength = 50
            Me.columnStatoEvasioneDefault.MaxLength = 50
            Me.columnpagamento.AllowDBNull = false
            Me.columnpagamento.MaxLength = 50
            Me.columnsconto1.AllowDBNull = false
            Me.columnsconto2.AllowDBNull = false
            Me.columnsconto3.AllowDBNull = false
            Me.columnsconto4.AllowDBNull = false
            Me.columnevadiQtaFattura.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTipoDocumentoRow() As TipoDocumentoRow
            Return CType(Me.NewRow,TipoDocumentoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TipoDocumentoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TipoDocumentoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TipoDocumentoRowChangedEvent) Is Nothing) Then
                RaiseEvent TipoDocumentoRowChanged(Me, New TipoDocumentoRowChangeEvent(CType(e.Row,TipoDocumentoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TipoDocumentoRowChangingEvent) Is Nothing) Then
                RaiseEvent TipoDocumentoRowChanging(Me, New TipoDocumentoRowChangeEvent(CType(e.Row,TipoDocumentoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TipoDocumentoRowDeletedEvent) Is Nothing) Then
                RaiseEvent TipoDocumentoRowDeleted(Me, New TipoDocumentoRowChangeEvent(CType(e.Row,TipoDocumentoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TipoDocumentoRowDeletingEvent) Is Nothing) Then
                RaiseEvent TipoDocumentoRowDeleting(Me, New TipoDocumentoRowChangeEvent(CType(e.Row,TipoDocumentoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTipoDocumentoRow(ByVal row As TipoDocumentoRow)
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
            attribute2.FixedValue = "TipoDocumentoDataTable"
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
    Partial Public Class ContatoreDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnTipo As Global.System.Data.DataColumn
        
        Private columnPrefisso As Global.System.Data.DataColumn
        
        Private columnContatore As Global.System.Data.DataColumn
        
        Private columnIncremento As Global.System.Data.DataColumn
        
        Private columnFormato As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Contatore"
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
        Public ReadOnly Property TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrefissoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrefisso
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContatoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContatore
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IncrementoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncremento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FormatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFormato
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ContatoreRow
            Get
                Return CType(Me.Rows(index),ContatoreRow)
            End Get
        End Property
        
        Public Event ContatoreRowChanging As ContatoreRowChangeEventHandler
        
        Public Event ContatoreRowChanged As ContatoreRowChangeEventHandler
        
        Public Event ContatoreRowDeleting As ContatoreRowChangeEventHandler
        
        Public Event ContatoreRowDeleted As ContatoreRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddContatoreRow(ByVal row As ContatoreRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
End Namespace
