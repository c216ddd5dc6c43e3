Option Strict Off
Option Explicit On

Namespace ContactNet
Partial Public Class ContactNetDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AnagraficaDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AnagraficaRowChangingEvent) Is Nothing) Then
                RaiseEvent AnagraficaRowChanging(Me, New AnagraficaRowChangeEvent(CType(e.Row,AnagraficaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AnagraficaRowDeletedEvent) Is Nothing) Then
                RaiseEvent AnagraficaRowDeleted(Me, New AnagraficaRowChangeEvent(CType(e.Row,AnagraficaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AnagraficaRowDeletingEvent) Is Nothing) Then
                RaiseEvent AnagraficaRowDeleting(Me, New AnagraficaRowChangeEvent(CType(e.Row,AnagraficaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveAnagraficaRow(ByVal row As AnagraficaRow)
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
            attribute2.FixedValue = "AnagraficaDataTable"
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
    Partial Public Class OrdineDDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnNumeroOrdineT As Global.System.Data.DataColumn
        
        Private columnRiga As Global.System.Data.DataColumn
        
        Private columnTipoRiga As Global.System.Data.DataColumn
        
        Private columnStatoRiga As Global.System.Data.DataColumn
        
        Private columnStatoEvasione As Global.System.Data.DataColumn
        
        Private columnSequenza As Global.System.Data.DataColumn
        
        Private columnCodiceArticolo As Global.System.Data.DataColumn
        
        Private columnBarcodeArticolo As Global.System.Data.DataColumn
        
        Private columnLineaArticolo As Global.System.Data.DataColumn
        
        Private columnDescrizioneArticolo As Global.System.Data.DataColumn
        
        Private columnDescrizione_manuale As Global.System.Data.DataColumn
        
        Private columnDataConsegna As Global.System.Data.DataColumn
        
        Private columnProvvigione As Global.System.Data.DataColumn
        
        Private columnCodiceSconto1 As Global.System.Data.DataColumn
        
        Private columnSconto1 As Global.System.Data.DataColumn
        
        Private columnCodiceSconto2 As Global.System.Data.DataColumn
        
        Private columnSconto2 As Global.System.Data.DataColumn
        
        Private columnCodiceSconto3 As Global.System.Data.DataColumn
        
        Private columnSconto3 As Global.System.Data.DataColumn
        
        Private columnCodiceSconto4 As Global.System.Data.DataColumn
        
        Private columnSconto4 As Global.System.Data.DataColumn
        
        Private columnPrezzoListino As Global.System.Data.DataColumn
        
        Private columnPrezzo As Global.System.Data.DataColumn
        
        Private columnQta As Global.System.Data.DataColumn
        
        Private columnValoreLordo As Global.System.Data.DataColumn
        
        Private columnValoreNetto As Global.System.Data.DataColumn
        
        Private columnTipoPrz As Global.System.Data.DataColumn
        
        Private columnModificato As Global.System.Data.DataColumn
        
        Private columnQtaEvasa As Global.System.Data.DataColumn
        
        Private columnGroupIns As Global.System.Data.DataColumn
        
        Private columnUserIns As Global.System.Data.DataColumn
        
        Private columnDtaIns As Global.System.Data.DataColumn
        
        Private columnGroupMod As Global.System.Data.DataColumn
        
        Private columnUserMod As Global.System.Data.DataColumn
        
        Private columnDtaMod As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "OrdineD"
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
        Public ReadOnly Property TipoRigaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoRiga
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StatoRigaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatoRiga
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StatoEvasioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatoEvasione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SequenzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSequenza
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodiceArticoloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodiceArticolo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BarcodeArticoloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBarcodeArticolo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LineaArticoloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLineaArticolo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescrizioneArticoloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescrizioneArticolo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Descrizione_manualeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescrizione_manuale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DataConsegnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataConsegna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProvvigioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvvigione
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
        Public ReadOnly Property PrezzoListinoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrezzoListino
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrezzoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrezzo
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
        Public ReadOnly Property TipoPrzColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoPrz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ModificatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModificato
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaEvasaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaEvasa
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As OrdineDRow
            Get
                Return CType(Me.Rows(index),OrdineDRow)
            End Get
        End Property
        
        Public Event OrdineDRowChanging As OrdineDRowChangeEventHandler
        
        Public Event OrdineDRowChanged As OrdineDRowChangeEventHandler
        
        Public Event OrdineDRowDeleting As OrdineDRowChangeEventHandler
        
        Public Event OrdineDRowDeleted As OrdineDRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddOrdineDRow(ByVal row As OrdineDRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddOrdineDRow( _
                    ByVal ID As System.Guid,  _
                    ByVal parentOrdineTRowByFK_OrdineD_OrdineT As OrdineTRow,  _
                    ByVal Riga As Integer,  _
                    ByVal TipoRiga As String,  _
                    ByVal StatoRiga As String,  _
                    ByVal StatoEvasione As String,  _
                    ByVal Sequenza As Integer,  _
                    ByVal CodiceArticolo As String,  _
                    ByVal BarcodeArticolo As String,  _
                    ByVal LineaArticolo As String,  _
                    ByVal DescrizioneArticolo As String,  _
                    ByVal Descrizione_manuale As String,  _
                    ByVal DataConsegna As Date,  _
                    ByVal Provvigione As Decimal,  _
                    ByVal CodiceSconto1 As String,  _
                    ByVal Sconto1 As Decimal,  _
                    ByVal CodiceSconto2 As String,  _
                    ByVal Sconto2 As Decimal,  _
                    ByVal CodiceSconto3 As String,  _
                    ByVal Sconto3 As Decimal,  _
                    ByVal CodiceSconto4 As String,  _
                    ByVal Sconto4 As Decimal,  _
                    ByVal PrezzoListino As Decimal,  _
                    ByVal Prezzo As Decimal,  _
                    ByVal Qta As Decimal,  _
                    ByVal ValoreLordo As Decimal,  _
                    ByVal ValoreNetto As Decimal,  _
                    ByVal TipoPrz As String,  _
                    ByVal Modificato As String,  _
                    ByVal QtaEvasa As Decimal,  _
                    ByVal GroupIns As Integer,  _
                    ByVal UserIns As String,  _
                    ByVal DtaIns As Date,  _
                    ByVal GroupMod As Integer,  _
                    ByVal UserMod As String,  _
                    ByVal DtaMod As Date) As OrdineDRow
            Dim rowOrdineDRow As OrdineDRow = CType(Me.NewRow,OrdineDRow)
            Dim columnValuesArray() As Object = New Object() {ID, Nothing, Riga, TipoRiga, StatoRiga, StatoEvasione, Sequenza, CodiceArticolo, BarcodeArticolo, LineaArticolo, DescrizioneArticolo, Descrizione_manuale, DataConsegna, Provvigione, CodiceSconto1, Sconto1, CodiceSconto2, Sconto2, CodiceSconto3, Sconto3, CodiceSconto4, Sconto4, PrezzoListino, Prezzo, Qta, ValoreLordo, ValoreNetto, TipoPrz, Modificato, QtaEvasa, GroupIns, UserIns, DtaIns, GroupMod, UserMod, DtaMod}
            If (Not (parentOrdineTRowByFK_OrdineD_OrdineT) Is Nothing) Then
                columnValuesArray(1) = parentOrdineTRowByFK_OrdineD_OrdineT(0)
            End If
            rowOrdineDRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowOrdineDRow)
            Return rowOrdineDRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByNumeroOrdineTRiga(ByVal NumeroOrdineT As String, ByVal Riga As Integer) As OrdineDRow
            Return CType(Me.Rows.Find(New Object() {NumeroOrdineT, Riga}),OrdineDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As OrdineDDataTable = CType(MyBase.Clone,OrdineDDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New OrdineDDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnNumeroOrdineT = MyBase.Columns("NumeroOrdineT")
            Me.columnRiga = MyBase.Columns("Riga")
            Me.columnTipoRiga = MyBase.Columns("TipoRiga")
            Me.columnStatoRiga = MyBase.Columns("StatoRiga")
            Me.columnStatoEvasione = MyBase.Columns("StatoEvasione")
            Me.columnSequenza = MyBase.Columns("Sequenza")
            Me.columnCodiceArticolo = MyBase.Columns("CodiceArticolo")
            Me.columnBarcodeArticolo = MyBase.Columns("BarcodeArticolo")
            Me.columnLineaArticolo = MyBase.Columns("LineaArticolo")
            Me.columnDescrizioneArticolo = MyBase.Columns("DescrizioneArticolo")
            Me.columnDescrizione_manuale = MyBase.Columns("Descrizione_manuale")
            Me.columnDataConsegna = MyBase.Columns("DataConsegna")
            Me.columnProvvigione = MyBase.Columns("Provvigione")
            Me.columnCodiceSconto1 = MyBase.Columns("CodiceSconto1")
            Me.columnSconto1 = MyBase.Columns("Sconto1")
            Me.columnCodiceSconto2 = MyBase.Columns("CodiceSconto2")
            Me.columnSconto2 = MyBase.Columns("Sconto2")
            Me.columnCodiceSconto3 = MyBase.Columns("CodiceSconto3")
            Me.columnSconto3 = MyBase.Columns("Sconto3")
            Me.columnCodiceSconto4 = MyBase.Columns("CodiceSconto4")
            Me.columnSconto4 = MyBase.Columns("Sconto4")
            Me.columnPrezzoListino = MyBase.Columns("PrezzoListino")
            Me.columnPrezzo = MyBase.Columns("Prezzo")
            Me.columnQta = MyBase.Columns("Qta")
            Me.columnValoreLordo = MyBase.Columns("ValoreLordo")
            Me.columnValoreNetto = MyBase.Columns("ValoreNetto")
            Me.columnTipoPrz = MyBase.Columns("TipoPrz")
            Me.columnModificato = MyBase.Columns("Modificato")
            Me.columnQtaEvasa = MyBase.Columns("QtaEvasa")
            Me.columnGroupIns = MyBase.Columns("GroupIns")
            Me.columnUserIns = MyBase.Columns("UserIns")
            Me.columnDtaIns = MyBase.Columns("DtaIns")
            Me.columnGroupMod = MyBase.Columns("GroupMod")
            Me.columnUserMod = MyBase.Columns("UserMod")
            Me.columnDtaMod = MyBase.Columns("DtaMod")
        End Sub
        
    End Class
    
End Class
End Namespace
