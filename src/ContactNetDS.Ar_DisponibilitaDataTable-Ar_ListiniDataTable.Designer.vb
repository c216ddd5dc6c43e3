Namespace ContactNet
Partial Public Class ContactNetDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Ar_DisponibilitaDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event Ar_DisponibilitaRowChanged As Ar_DisponibilitaRowChangeEventHandler
        
        Public Event Ar_DisponibilitaRowDeleting As Ar_DisponibilitaRowChangeEventHandler
        
        Public Event Ar_DisponibilitaRowDeleted As Ar_DisponibilitaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddAr_DisponibilitaRow(ByVal row As Ar_DisponibilitaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddAr_DisponibilitaRow( _
                    ByVal ID As System.Guid,  _
                    ByVal Linea As String,  _
                    ByVal CodiceArticolo As String,  _
                    ByVal CodiceColore As String,  _
                    ByVal Data As Date,  _
                    ByVal Qta As Double,  _
                    ByVal Qta1 As Double,  _
                    ByVal Qta2 As Double,  _
                    ByVal Qta3 As Double,  _
                    ByVal Qta4 As Double,  _
                    ByVal Qta5 As Double,  _
                    ByVal Qta6 As Double,  _
                    ByVal Qta7 As Double,  _
                    ByVal Qta8 As Double,  _
                    ByVal Qta9 As Double,  _
                    ByVal Qta10 As Double,  _
                    ByVal Qta11 As Double,  _
                    ByVal Qta12 As Double,  _
                    ByVal Qta13 As Double,  _
                    ByVal Qta14 As Double,  _
                    ByVal Qta15 As Double,  _
                    ByVal Qta16 As Double,  _
                    ByVal Qta17 As Double,  _
                    ByVal Qta18 As Double,  _
                    ByVal Qta19 As Double,  _
                    ByVal Qta20 As Double,  _
                    ByVal Qta21 As Double,  _
                    ByVal Qta22 As Double,  _
                    ByVal Qta23 As Double,  _
                    ByVal Qta24 As Double,  _
                    ByVal Qta25 As Double,  _
                    ByVal Qta26 As Double,  _
                    ByVal Qta27 As Double,  _
                    ByVal Qta28 As Double,  _
                    ByVal Qta29 As Double,  _
                    ByVal Qta30 As Double,  _
                    ByVal Magazzino As String,  _
                    ByVal Note As String) As Ar_DisponibilitaRow
            Dim rowAr_DisponibilitaRow As Ar_DisponibilitaRow = CType(Me.NewRow,Ar_DisponibilitaRow)
            Dim columnValuesArray() As Object = New Object() {ID, Linea, CodiceArticolo, CodiceColore, Data, Qta, Qta1, Qta2, Qta3, Qta4, Qta5, Qta6, Qta7, Qta8, Qta9, Qta10, Qta11, Qta12, Qta13, Qta14, Qta15, Qta16, Qta17, Qta18, Qta19, Qta20, Qta21, Qta22, Qta23, Qta24, Qta25, Qta26, Qta27, Qta28, Qta29, Qta30, Magazzino, Note}
            rowAr_DisponibilitaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAr_DisponibilitaRow)
            Return rowAr_DisponibilitaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As System.Guid) As Ar_DisponibilitaRow
            Return CType(Me.Rows.Find(New Object() {ID}),Ar_DisponibilitaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Ar_DisponibilitaDataTable = CType(MyBase.Clone,Ar_DisponibilitaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Ar_DisponibilitaDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnCodiceArticolo = MyBase.Columns("CodiceArticolo")
            Me.columnCodiceColore = MyBase.Columns("CodiceColore")
            Me.columnData = MyBase.Columns("Data")
            Me.columnQta = MyBase.Columns("Qta")
            Me.columnQta1 = MyBase.Columns("Qta1")
            Me.columnQta2 = MyBase.Columns("Qta2")
            Me.columnQta3 = MyBase.Columns("Qta3")
            Me.columnQta4 = MyBase.Columns("Qta4")
            Me.columnQta5 = MyBase.Columns("Qta5")
            Me.columnQta6 = MyBase.Columns("Qta6")
            Me.columnQta7 = MyBase.Columns("Qta7")
            Me.columnQta8 = MyBase.Columns("Qta8")
            Me.columnQta9 = MyBase.Columns("Qta9")
            Me.columnQta10 = MyBase.Columns("Qta10")
            Me.columnQta11 = MyBase.Columns("Qta11")
            Me.columnQta12 = MyBase.Columns("Qta12")
            Me.columnQta13 = MyBase.Columns("Qta13")
            Me.columnQta14 = MyBase.Columns("Qta14")
            Me.columnQta15 = MyBase.Columns("Qta15")
            Me.columnQta16 = MyBase.Columns("Qta16")
            Me.columnQta17 = MyBase.Columns("Qta17")
            Me.columnQta18 = MyBase.Columns("Qta18")
            Me.columnQta19 = MyBase.Columns("Qta19")
            Me.columnQta20 = MyBase.Columns("Qta20")
            Me.columnQta21 = MyBase.Columns("Qta21")
            Me.columnQta22 = MyBase.Columns("Qta22")
            Me.columnQta23 = MyBase.Columns("Qta23")
            Me.columnQta24 = MyBase.Columns("Qta24")
            Me.columnQta25 = MyBase.Columns("Qta25")
            Me.columnQta26 = MyBase.Columns("Qta26")
            Me.columnQta27 = MyBase.Columns("Qta27")
            Me.columnQta28 = MyBase.Columns("Qta28")
            Me.columnQta29 = MyBase.Columns("Qta29")
            Me.columnQta30 = MyBase.Columns("Qta30")
            Me.columnMagazzino = MyBase.Columns("Magazzino")
            Me.columnNote = MyBase.Columns("Note")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnCodiceArticolo = New Global.System.Data.DataColumn("CodiceArticolo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceArticolo)
            Me.columnCodiceColore = New Global.System.Data.DataColumn("CodiceColore", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceColore)
            Me.columnData = New Global.System.Data.DataColumn("Data", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnData)
            Me.columnQta = New Global.System.Data.DataColumn("Qta", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQta)
            Me.columnQta1 = New Global.System.Data.DataColumn("Qta1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQta1)
            Me.columnQta2 = New Global.System.Data.DataColumn("Qta2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQta2)
            Me.columnQta3 = New Global.System.Data.DataColumn("Qta3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQta3)
            Me.columnQta4 = New Global.System.Data.DataColumn("Qta4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQta4)
            Me.columnQta5 = New Global.System.Data.DataColumn("Qta5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQta5)
            Me.columnQta6 = New Global.System.Data.DataColumn("Qta6", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQta6)
            Me.columnQta7 = New Global.System.Data.DataColumn("Qta7", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQta7)
            Me.columnQta8 = New Global.System.Data.DataColumn("Qta8", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQta8)
            Me.columnQta9 = New Global.System.Data.DataColumn("Qta9", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQta9)
            Me.columnQta10 = New Global.System.Data.DataColumn("Qta10", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQta10)
            Me.columnQta11 = New Global.System.Data.DataColumn("Qta11", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQta11)
            Me.columnQta12 = New Global.System.Data.DataColumn("Qta12", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQta12)
            Me.columnQta13 = New Global.System.Data.DataColumn("Qta13", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQta13)
            Me.columnQta14 = New Global.System.Data.DataColumn("Qta14", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQta14)
            Me.columnQta15 = New Global.System.Data.DataColumn("Qta15", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQta15)
            Me.columnQta16 = New Global.System.Data.DataColumn("Qta16", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQta16)
            Me.columnQta17 = New Global.System.Data.DataColumn("Qta17", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQta17)
            Me.columnQta18 = New Global.System.Data.DataColumn("Qta18", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQta18)
            Me.columnQta19 = New Global.System.Data.DataColumn("Qta19", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQta19)
            Me.columnQta20 = New Global.System.Data.DataColumn("Qta20", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQta20)
            Me.columnQta21 = New Global.System.Data.DataColumn("Qta21", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQta21)
            Me.columnQta22 = New Global.System.Data.DataColumn("Qta22", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQta22)
            Me.columnQta23 = New Global.System.Data.DataColumn("Qta23", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQta23)
            Me.columnQta24 = New Global.System.Data.DataColumn("Qta24", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQta24)
            Me.columnQta25 = New Global.System.Data.DataColumn("Qta25", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQta25)
            Me.columnQta26 = New Global.System.Data.DataColumn("Qta26", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQta26)
            Me.columnQta27 = New Global.System.Data.DataColumn("Qta27", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQta27)
            Me.columnQta28 = New Global.System.Data.DataColumn("Qta28", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQta28)
            Me.columnQta29 = New Global.System.Data.DataColumn("Qta29", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQta29)
            Me.columnQta30 = New Global.System.Data.DataColumn("Qta30", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQta30)
            Me.columnMagazzino = New Global.System.Data.DataColumn("Magazzino", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMagazzino)
            Me.columnNote = New Global.System.Data.DataColumn("Note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNote)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnLinea.AllowDBNull = false
            Me.columnLinea.MaxLength = 50
            Me.columnCodiceArticolo.AllowDBNull = false
            Me.columnCodiceArticolo.MaxLength = 50
            Me.columnCodiceColore.AllowDBNull = false
            Me.columnCodiceColore.MaxLength = 50
            Me.columnData.AllowDBNull = false
            Me.columnMagazzino.MaxLength = 50
            Me.columnNote.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewAr_DisponibilitaRow() As Ar_DisponibilitaRow
            Return CType(Me.NewRow,Ar_DisponibilitaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Ar_DisponibilitaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Ar_DisponibilitaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Ar_DisponibilitaRowChanged(Me, New Ar_DisponibilitaRowChangeEvent(CType(e.Row,Ar_DisponibilitaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Ar_DisponibilitaRowChanging(Me, New Ar_DisponibilitaRowChangeEvent(CType(e.Row,Ar_DisponibilitaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Ar_DisponibilitaRowDeleted(Me, New Ar_DisponibilitaRowChangeEvent(CType(e.Row,Ar_DisponibilitaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Ar_DisponibilitaRowDeleting(Me, New Ar_DisponibilitaRowChangeEvent(CType(e.Row,Ar_DisponibilitaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveAr_DisponibilitaRow(ByVal row As Ar_DisponibilitaRow)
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
            attribute2.FixedValue = "Ar_DisponibilitaDataTable"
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
    Partial Public Class Ar_ListiniDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnAnnoStagione As Global.System.Data.DataColumn
        
        Private columnCodiceListino As Global.System.Data.DataColumn
        
        Private columnLinea As Global.System.Data.DataColumn
        
        Private columnCodiceArticolo As Global.System.Data.DataColumn
        
        Private columnPrezzoFascia1 As Global.System.Data.DataColumn
        
        Private columnPrezzoFascia2 As Global.System.Data.DataColumn
        
        Private columnPrezzoFascia3 As Global.System.Data.DataColumn
        
        Private columnDtaIns As Global.System.Data.DataColumn
        
        Private columnDtaMod As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Ar_Listini"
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
        Public ReadOnly Property AnnoStagioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnnoStagione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodiceListinoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodiceListino
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodiceArticoloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodiceArticolo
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
        Public ReadOnly Property DtaInsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDtaIns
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Ar_ListiniRow
            Get
                Return CType(Me.Rows(index),Ar_ListiniRow)
            End Get
        End Property
        
        Public Event Ar_ListiniRowChanging As Ar_ListiniRowChangeEventHandler
        
        Public Event Ar_ListiniRowChanged As Ar_ListiniRowChangeEventHandler
        
        Public Event Ar_ListiniRowDeleting As Ar_ListiniRowChangeEventHandler
        
        Public Event Ar_ListiniRowDeleted As Ar_ListiniRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddAr_ListiniRow(ByVal row As Ar_ListiniRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddAr_ListiniRow( _
                    ByVal ID As System.Guid,  _
                    ByVal AnnoStagione As String,  _
                    ByVal CodiceListino As String,  _
                    ByVal Linea As String,  _
                    ByVal CodiceArticolo As String,  _
                    ByVal PrezzoFascia1 As Double,  _
                    ByVal PrezzoFascia2 As Double,  _
                    ByVal PrezzoFascia3 As Double,  _
                    ByVal DtaIns As Date,  _
                    ByVal DtaMod As Date) As Ar_ListiniRow
            Dim rowAr_ListiniRow As Ar_ListiniRow = CType(Me.NewRow,Ar_ListiniRow)
            Dim columnValuesArray() As Object = New Object() {ID, AnnoStagione, CodiceListino, Linea, CodiceArticolo, PrezzoFascia1, PrezzoFascia2, PrezzoFascia3, DtaIns, DtaMod}
            rowAr_ListiniRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAr_ListiniRow)
            Return rowAr_ListiniRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As System.Guid) As Ar_ListiniRow
            Return CType(Me.Rows.Find(New Object() {ID}),Ar_ListiniRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Ar_ListiniDataTable = CType(MyBase.Clone,Ar_ListiniDataTable)
            cln.InitVars
            Return cln
        End Function
        
    End Class
    
End Class
End Namespace
