Option Strict Off
Option Explicit On

Namespace ContactNet
Partial Public Class ContactNetDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CausaleMagazzinoDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event CausaleMagazzinoRowChanging As CausaleMagazzinoRowChangeEventHandler
        
        Public Event CausaleMagazzinoRowChanged As CausaleMagazzinoRowChangeEventHandler
        
        Public Event CausaleMagazzinoRowDeleting As CausaleMagazzinoRowChangeEventHandler
        
        Public Event CausaleMagazzinoRowDeleted As CausaleMagazzinoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MovimentaGiacenzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMovimentaGiacenza
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ControparteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControparte
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CausaleCollegataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCausaleCollegata
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TipoCausaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoCausale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MagazzinoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMagazzino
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As CausaleMagazzinoRow
            Get
                Return CType(Me.Rows(index),CausaleMagazzinoRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCausaleMagazzinoRow(ByVal row As CausaleMagazzinoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCausaleMagazzinoRow( _
                    ByVal ID As System.Guid,  _
                    ByVal Codice As String,  _
                    ByVal Descrizione As String,  _
                    ByVal TipoMovimento As String,  _
                    ByVal ConsideraQta As Boolean,  _
                    ByVal ConsideraValore As Boolean,  _
                    ByVal ConsideraInEC As Boolean,  _
                    ByVal MovimentaGiacenza As Boolean,  _
                    ByVal Controparte As String,  _
                    ByVal CausaleCollegata As String,  _
                    ByVal TipoCausale As String,  _
                    ByVal Magazzino As String,  _
                    ByVal UserIns As String,  _
                    ByVal DtaIns As Date,  _
                    ByVal UserMod As String,  _
                    ByVal DtaMod As Date) As CausaleMagazzinoRow
            Dim rowCausaleMagazzinoRow As CausaleMagazzinoRow = CType(Me.NewRow,CausaleMagazzinoRow)
            Dim columnValuesArray() As Object = New Object() {ID, Codice, Descrizione, TipoMovimento, ConsideraQta, ConsideraValore, ConsideraInEC, MovimentaGiacenza, Controparte, CausaleCollegata, TipoCausale, Magazzino, UserIns, DtaIns, UserMod, DtaMod}
            rowCausaleMagazzinoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCausaleMagazzinoRow)
            Return rowCausaleMagazzinoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CausaleMagazzinoDataTable = CType(MyBase.Clone,CausaleMagazzinoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CausaleMagazzinoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnCodice = MyBase.Columns("Codice")
            Me.columnDescrizione = MyBase.Columns("Descrizione")
            Me.columnTipoMovimento = MyBase.Columns("TipoMovimento")
            Me.columnConsideraQta = MyBase.Columns("ConsideraQta")
            Me.columnConsideraValore = MyBase.Columns("ConsideraValore")
            Me.columnConsideraInEC = MyBase.Columns("ConsideraInEC")
            Me.columnMovimentaGiacenza = MyBase.Columns("MovimentaGiacenza")
            Me.columnControparte = MyBase.Columns("Controparte")
            Me.columnCausaleCollegata = MyBase.Columns("CausaleCollegata")
            Me.columnTipoCausale = MyBase.Columns("TipoCausale")
            Me.columnMagazzino = MyBase.Columns("Magazzino")
            Me.columnUserIns = MyBase.Columns("UserIns")
            Me.columnDtaIns = MyBase.Columns("DtaIns")
            Me.columnUserMod = MyBase.Columns("UserMod")
            Me.columnDtaMod = MyBase.Columns("DtaMod")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnCodice = New Global.System.Data.DataColumn("Codice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodice)
            Me.columnDescrizione = New Global.System.Data.DataColumn("Descrizione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrizione)
            Me.columnTipoMovimento = New Global.System.Data.DataColumn("TipoMovimento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoMovimento)
            Me.columnConsideraQta = New Global.System.Data.DataColumn("ConsideraQta", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsideraQta)
            Me.columnConsideraValore = New Global.System.Data.DataColumn("ConsideraValore", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsideraValore)
            Me.columnConsideraInEC = New Global.System.Data.DataColumn("ConsideraInEC", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsideraInEC)
            Me.columnMovimentaGiacenza = New Global.System.Data.DataColumn("MovimentaGiacenza", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMovimentaGiacenza)
            Me.columnControparte = New Global.System.Data.DataColumn("Controparte", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControparte)
            Me.columnCausaleCollegata = New Global.System.Data.DataColumn("CausaleCollegata", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCausaleCollegata)
            Me.columnTipoCausale = New Global.System.Data.DataColumn("TipoCausale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoCausale)
            Me.columnMagazzino = New Global.System.Data.DataColumn("Magazzino", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMagazzino)
            Me.columnUserIns = New Global.System.Data.DataColumn("UserIns", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserIns)
            Me.columnDtaIns = New Global.System.Data.DataColumn("DtaIns", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDtaIns)
            Me.columnUserMod = New Global.System.Data.DataColumn("UserMod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserMod)
            Me.columnDtaMod = New Global.System.Data.DataColumn("DtaMod", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDtaMod)
            Me.columnID.AllowDBNull = false
            Me.columnCodice.AllowDBNull = false
            Me.columnCodice.MaxLength = 50
            Me.columnDescrizione.AllowDBNull = false
            Me.columnDescrizione.MaxLength = 50
            Me.columnTipoMovimento.AllowDBNull = false
            Me.columnTipoMovimento.MaxLength = 50
            Me.columnConsideraQta.AllowDBNull = false
            Me.columnConsideraValore.AllowDBNull = false
            Me.columnConsideraInEC.AllowDBNull = false
            Me.columnMovimentaGiacenza.AllowDBNull = false
            Me.columnControparte.MaxLength = 50
            Me.columnCausaleCollegata.MaxLength = 50
            Me.columnTipoCausale.MaxLength = 50
            Me.columnMagazzino.MaxLength = 50
            Me.columnUserIns.AllowDBNull = false
            Me.columnUserIns.MaxLength = 50
            Me.columnDtaIns.AllowDBNull = false
            Me.columnUserMod.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCausaleMagazzinoRow() As CausaleMagazzinoRow
            Return CType(Me.NewRow,CausaleMagazzinoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CausaleMagazzinoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CausaleMagazzinoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CausaleMagazzinoRowChanged(Me, New CausaleMagazzinoRowChangeEvent(CType(e.Row,CausaleMagazzinoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CausaleMagazzinoRowChanging(Me, New CausaleMagazzinoRowChangeEvent(CType(e.Row,CausaleMagazzinoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CausaleMagazzinoRowDeleted(Me, New CausaleMagazzinoRowChangeEvent(CType(e.Row,CausaleMagazzinoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CausaleMagazzinoRowDeleting(Me, New CausaleMagazzinoRowChangeEvent(CType(e.Row,CausaleMagazzinoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCausaleMagazzinoRow(ByVal row As CausaleMagazzinoRow)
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
            attribute2.FixedValue = "CausaleMagazzinoDataTable"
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class TipoDocumentoDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnCodice As Global.System.Data.DataColumn
        
        Private columnDescrizione As Global.System.Data.DataColumn
        
        Private columnStatoDefault As Global.System.Data.DataColumn
        
        Private columnMagazzino1Default As Global.System.Data.DataColumn
        
        Private columnMagazzino2Default As Global.System.Data.DataColumn
        
        Private columnCausale1Default As Global.System.Data.DataColumn
        
        Private columnCausale2Default As Global.System.Data.DataColumn
        
        Private columnAnagraficaDefault As Global.System.Data.DataColumn
        
        Private columnImportListePrelievo As Global.System.Data.DataColumn
        
        Private columnImportListeAcquisto As Global.System.Data.DataColumn
        
        Private columnImportAltriDocumenti As Global.System.Data.DataColumn
        
        Private columnEvasioneDocumenti As Global.System.Data.DataColumn
        
        Private columnListaControllo As Global.System.Data.DataColumn
        
        Private columnListaAllocazione As Global.System.Data.DataColumn
        
        Private columnFiltroAltriDocumenti As Global.System.Data.DataColumn
        
        Private columnListaMovimentiInterni As Global.System.Data.DataColumn
        
        Private columnListaScostamenti As Global.System.Data.DataColumn
        
        Private columnFiltroEvasioneDocumenti As Global.System.Data.DataColumn
        
        Private columnNoteObbligatorie As Global.System.Data.DataColumn
        
        Private columnImportMagazzini As Global.System.Data.DataColumn
        
        Private columnFiltroMagazzini As Global.System.Data.DataColumn
        
        Private columnImportEvasi As Global.System.Data.DataColumn
        
        Private columnCausaleTrasporto As Global.System.Data.DataColumn
        
        Private columnLayout As Global.System.Data.DataColumn
        
        Private columnUserIns As Global.System.Data.DataColumn
        
        Private columnDtaIns As Global.System.Data.DataColumn
        
        Private columnUserMod As Global.System.Data.DataColumn
        
        Private columnDtaMod As Global.System.Data.DataColumn
        
        Private columnStatoEvasioneDefault As Global.System.Data.DataColumn
        
        Private columnpagamento As Global.System.Data.DataColumn
        
        Private columnsconto1 As Global.System.Data.DataColumn
        
        Private columnsconto2 As Global.System.Data.DataColumn
        
        Private columnsconto3 As Global.System.Data.DataColumn
        
        Private columnsconto4 As Global.System.Data.DataColumn
        
        Private columnevadiQtaFattura As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TipoDocumento"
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
        Public ReadOnly Property StatoDefaultColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatoDefault
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Magazzino1DefaultColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMagazzino1Default
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Magazzino2DefaultColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMagazzino2Default
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Causale1DefaultColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCausale1Default
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Causale2DefaultColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCausale2Default
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AnagraficaDefaultColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnagraficaDefault
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImportListePrelievoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImportListePrelievo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImportListeAcquistoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImportListeAcquisto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImportAltriDocumentiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImportAltriDocumenti
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EvasioneDocumentiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEvasioneDocumenti
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ListaControlloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnListaControllo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ListaAllocazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnListaAllocazione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FiltroAltriDocumentiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFiltroAltriDocumenti
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ListaMovimentiInterniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnListaMovimentiInterni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ListaScostamentiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnListaScostamenti
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FiltroEvasioneDocumentiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFiltroEvasioneDocumenti
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NoteObbligatorieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoteObbligatorie
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImportMagazziniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImportMagazzini
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FiltroMagazziniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFiltroMagazzini
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImportEvasiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImportEvasi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CausaleTrasportoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCausaleTrasporto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LayoutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLayout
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
        Public ReadOnly Property StatoEvasioneDefaultColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatoEvasioneDefault
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pagamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpagamento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sconto1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsconto1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sconto2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsconto2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sconto3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsconto3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sconto4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsconto4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property evadiQtaFatturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnevadiQtaFattura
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TipoDocumentoRow
            Get
                Return CType(Me.Rows(index),TipoDocumentoRow)
            End Get
        End Property
        
        Public Event TipoDocumentoRowChanging As TipoDocumentoRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
