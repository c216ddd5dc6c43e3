Option Strict Off
Option Explicit On

Namespace ContactNet
Partial Public Class ContactNetDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PackageDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaTaglia15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaTaglia15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaTaglia16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaTaglia16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaTaglia17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaTaglia17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaTaglia18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaTaglia18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaTaglia19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaTaglia19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaTaglia20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaTaglia20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaTaglia21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaTaglia21
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaTaglia22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaTaglia22
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaTaglia23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaTaglia23
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaTaglia24Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaTaglia24
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaTaglia25Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaTaglia25
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaTaglia26Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaTaglia26
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaTaglia27Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaTaglia27
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaTaglia28Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaTaglia28
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaTaglia29Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaTaglia29
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaTaglia30Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaTaglia30
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodiceSetTaglieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodiceSetTaglie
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As PackageRow
            Get
                Return CType(Me.Rows(index),PackageRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPackageRow(ByVal row As PackageRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPackageRow( _
                    ByVal ID As System.Guid,  _
                    ByVal Codice As String,  _
                    ByVal Descrizione As String,  _
                    ByVal QtaTaglia1 As Double,  _
                    ByVal QtaTaglia2 As Double,  _
                    ByVal QtaTaglia3 As Double,  _
                    ByVal QtaTaglia4 As Double,  _
                    ByVal QtaTaglia5 As Double,  _
                    ByVal QtaTaglia6 As Double,  _
                    ByVal QtaTaglia7 As Double,  _
                    ByVal QtaTaglia8 As Double,  _
                    ByVal QtaTaglia9 As Double,  _
                    ByVal QtaTaglia10 As Double,  _
                    ByVal QtaTaglia11 As Double,  _
                    ByVal QtaTaglia12 As Double,  _
                    ByVal QtaTaglia13 As Double,  _
                    ByVal QtaTaglia14 As Double,  _
                    ByVal QtaTaglia15 As Double,  _
                    ByVal QtaTaglia16 As Double,  _
                    ByVal QtaTaglia17 As Double,  _
                    ByVal QtaTaglia18 As Double,  _
                    ByVal QtaTaglia19 As Double,  _
                    ByVal QtaTaglia20 As Double,  _
                    ByVal QtaTaglia21 As Double,  _
                    ByVal QtaTaglia22 As Double,  _
                    ByVal QtaTaglia23 As Double,  _
                    ByVal QtaTaglia24 As Double,  _
                    ByVal QtaTaglia25 As Double,  _
                    ByVal QtaTaglia26 As Double,  _
                    ByVal QtaTaglia27 As Double,  _
                    ByVal QtaTaglia28 As Double,  _
                    ByVal QtaTaglia29 As Double,  _
                    ByVal QtaTaglia30 As Double,  _
                    ByVal CodiceSetTaglie As String,  _
                    ByVal DtaIns As Date,  _
                    ByVal DtaMod As Date) As PackageRow
            Dim rowPackageRow As PackageRow = CType(Me.NewRow,PackageRow)
            Dim columnValuesArray() As Object = New Object() {ID, Codice, Descrizione, QtaTaglia1, QtaTaglia2, QtaTaglia3, QtaTaglia4, QtaTaglia5, QtaTaglia6, QtaTaglia7, QtaTaglia8, QtaTaglia9, QtaTaglia10, QtaTaglia11, QtaTaglia12, QtaTaglia13, QtaTaglia14, QtaTaglia15, QtaTaglia16, QtaTaglia17, QtaTaglia18, QtaTaglia19, QtaTaglia20, QtaTaglia21, QtaTaglia22, QtaTaglia23, QtaTaglia24, QtaTaglia25, QtaTaglia26, QtaTaglia27, QtaTaglia28, QtaTaglia29, QtaTaglia30, CodiceSetTaglie, DtaIns, DtaMod}
            rowPackageRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPackageRow)
            Return rowPackageRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As System.Guid) As PackageRow
            Return CType(Me.Rows.Find(New Object() {ID}),PackageRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PackageDataTable = CType(MyBase.Clone,PackageDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PackageDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnCodice = MyBase.Columns("Codice")
            Me.columnDescrizione = MyBase.Columns("Descrizione")
            Me.columnQtaTaglia1 = MyBase.Columns("QtaTaglia1")
            Me.columnQtaTaglia2 = MyBase.Columns("QtaTaglia2")
            Me.columnQtaTaglia3 = MyBase.Columns("QtaTaglia3")
            Me.columnQtaTaglia4 = MyBase.Columns("QtaTaglia4")
            Me.columnQtaTaglia5 = MyBase.Columns("QtaTaglia5")
            Me.columnQtaTaglia6 = MyBase.Columns("QtaTaglia6")
            Me.columnQtaTaglia7 = MyBase.Columns("QtaTaglia7")
            Me.columnQtaTaglia8 = MyBase.Columns("QtaTaglia8")
            Me.columnQtaTaglia9 = MyBase.Columns("QtaTaglia9")
            Me.columnQtaTaglia10 = MyBase.Columns("QtaTaglia10")
            Me.columnQtaTaglia11 = MyBase.Columns("QtaTaglia11")
            Me.columnQtaTaglia12 = MyBase.Columns("QtaTaglia12")
            Me.columnQtaTaglia13 = MyBase.Columns("QtaTaglia13")
            Me.columnQtaTaglia14 = MyBase.Columns("QtaTaglia14")
            Me.columnQtaTaglia15 = MyBase.Columns("QtaTaglia15")
            Me.columnQtaTaglia16 = MyBase.Columns("QtaTaglia16")
            Me.columnQtaTaglia17 = MyBase.Columns("QtaTaglia17")
            Me.columnQtaTaglia18 = MyBase.Columns("QtaTaglia18")
            Me.columnQtaTaglia19 = MyBase.Columns("QtaTaglia19")
            Me.columnQtaTaglia20 = MyBase.Columns("QtaTaglia20")
            Me.columnQtaTaglia21 = MyBase.Columns("QtaTaglia21")
            Me.columnQtaTaglia22 = MyBase.Columns("QtaTaglia22")
            Me.columnQtaTaglia23 = MyBase.Columns("QtaTaglia23")
            Me.columnQtaTaglia24 = MyBase.Columns("QtaTaglia24")
            Me.columnQtaTaglia25 = MyBase.Columns("QtaTaglia25")
            Me.columnQtaTaglia26 = MyBase.Columns("QtaTaglia26")
            Me.columnQtaTaglia27 = MyBase.Columns("QtaTaglia27")
            Me.columnQtaTaglia28 = MyBase.Columns("QtaTaglia28")
            Me.columnQtaTaglia29 = MyBase.Columns("QtaTaglia29")
            Me.columnQtaTaglia30 = MyBase.Columns("QtaTaglia30")
            Me.columnCodiceSetTaglie = MyBase.Columns("CodiceSetTaglie")
            Me.columnDtaIns = MyBase.Columns("DtaIns")
            Me.columnDtaMod = MyBase.Columns("DtaMod")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnCodice = New Global.System.Data.DataColumn("Codice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodice)
            Me.columnDescrizione = New Global.System.Data.DataColumn("Descrizione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrizione)
            Me.columnQtaTaglia1 = New Global.System.Data.DataColumn("QtaTaglia1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQtaTaglia1)
            Me.columnQtaTaglia2 = New Global.System.Data.DataColumn("QtaTaglia2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQtaTaglia2)
            Me.columnQtaTaglia3 = New Global.System.Data.DataColumn("QtaTaglia3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQtaTaglia3)
            Me.columnQtaTaglia4 = New Global.System.Data.DataColumn("QtaTaglia4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQtaTaglia4)
            Me.columnQtaTaglia5 = New Global.System.Data.DataColumn("QtaTaglia5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQtaTaglia5)
            Me.columnQtaTaglia6 = New Global.System.Data.DataColumn("QtaTaglia6", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQtaTaglia6)
            Me.columnQtaTaglia7 = New Global.System.Data.DataColumn("QtaTaglia7", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQtaTaglia7)
            Me.columnQtaTaglia8 = New Global.System.Data.DataColumn("QtaTaglia8", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQtaTaglia8)
            Me.columnQtaTaglia9 = New Global.System.Data.DataColumn("QtaTaglia9", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQtaTaglia9)
            Me.columnQtaTaglia10 = New Global.System.Data.DataColumn("QtaTaglia10", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQtaTaglia10)
            Me.columnQtaTaglia11 = New Global.System.Data.DataColumn("QtaTaglia11", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQtaTaglia11)
            Me.columnQtaTaglia12 = New Global.System.Data.DataColumn("QtaTaglia12", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQtaTaglia12)
            Me.columnQtaTaglia13 = New Global.System.Data.DataColumn("QtaTaglia13", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQtaTaglia13)
            Me.columnQtaTaglia14 = New Global.System.Data.DataColumn("QtaTaglia14", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQtaTaglia14)
            Me.columnQtaTaglia15 = New Global.System.Data.DataColumn("QtaTaglia15", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQtaTaglia15)
            Me.columnQtaTaglia16 = New Global.System.Data.DataColumn("QtaTaglia16", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQtaTaglia16)
            Me.columnQtaTaglia17 = New Global.System.Data.DataColumn("QtaTaglia17", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQtaTaglia17)
            Me.columnQtaTaglia18 = New Global.System.Data.DataColumn("QtaTaglia18", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQtaTaglia18)
            Me.columnQtaTaglia19 = New Global.System.Data.DataColumn("QtaTaglia19", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQtaTaglia19)
            Me.columnQtaTaglia20 = New Global.System.Data.DataColumn("QtaTaglia20", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQtaTaglia20)
            Me.columnQtaTaglia21 = New Global.System.Data.DataColumn("QtaTaglia21", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQtaTaglia21)
            Me.columnQtaTaglia22 = New Global.System.Data.DataColumn("QtaTaglia22", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQtaTaglia22)
            Me.columnQtaTaglia23 = New Global.System.Data.DataColumn("QtaTaglia23", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQtaTaglia23)
            Me.columnQtaTaglia24 = New Global.System.Data.DataColumn("QtaTaglia24", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQtaTaglia24)
            Me.columnQtaTaglia25 = New Global.System.Data.DataColumn("QtaTaglia25", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQtaTaglia25)
            Me.columnQtaTaglia26 = New Global.System.Data.DataColumn("QtaTaglia26", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQtaTaglia26)
            Me.columnQtaTaglia27 = New Global.System.Data.DataColumn("QtaTaglia27", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQtaTaglia27)
            Me.columnQtaTaglia28 = New Global.System.Data.DataColumn("QtaTaglia28", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQtaTaglia28)
            Me.columnQtaTaglia29 = New Global.System.Data.DataColumn("QtaTaglia29", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQtaTaglia29)
            Me.columnQtaTaglia30 = New Global.System.Data.DataColumn("QtaTaglia30", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQtaTaglia30)
            Me.columnCodiceSetTaglie = New Global.System.Data.DataColumn("CodiceSetTaglie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceSetTaglie)
            Me.columnDtaIns = New Global.System.Data.DataColumn("DtaIns", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDtaIns)
            Me.columnDtaMod = New Global.System.Data.DataColumn("DtaMod", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDtaMod)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnCodice.AllowDBNull = false
            Me.columnCodice.MaxLength = 10
            Me.columnDescrizione.MaxLength = 50
            Me.columnCodiceSetTaglie.MaxLength = 10
            Me.columnDtaIns.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewPackageRow() As PackageRow
            Return CType(Me.NewRow,PackageRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PackageRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PackageRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent PackageRowChanged(Me, New PackageRowChangeEvent(CType(e.Row,PackageRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent PackageRowChanging(Me, New PackageRowChangeEvent(CType(e.Row,PackageRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent PackageRowDeleted(Me, New PackageRowChangeEvent(CType(e.Row,PackageRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent PackageRowDeleting(Me, New PackageRowChangeEvent(CType(e.Row,PackageRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovePackageRow(ByVal row As PackageRow)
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
            attribute2.FixedValue = "PackageDataTable"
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
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class CausaleMagazzinoDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnCodice As Global.System.Data.DataColumn
        
        Private columnDescrizione As Global.System.Data.DataColumn
        
        Private columnTipoMovimento As Global.System.Data.DataColumn
        
        Private columnConsideraQta As Global.System.Data.DataColumn
        
        Private columnConsideraValore As Global.System.Data.DataColumn
        
        Private columnConsideraInEC As Global.System.Data.DataColumn
        
        Private columnMovimentaGiacenza As Global.System.Data.DataColumn
        
        Private columnControparte As Global.System.Data.DataColumn
        
        Private columnCausaleCollegata As Global.System.Data.DataColumn
        
        Private columnTipoCausale As Global.System.Data.DataColumn
        
        Private columnMagazzino As Global.System.Data.DataColumn
        
        Private columnUserIns As Global.System.Data.DataColumn
        
        Private columnDtaIns As Global.System.Data.DataColumn
        
        Private columnUserMod As Global.System.Data.DataColumn
        
        Private columnDtaMod As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CausaleMagazzino"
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
        Public ReadOnly Property TipoMovimentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoMovimento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ConsideraQtaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConsideraQta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ConsideraValoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConsideraValore
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ConsideraInECColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConsideraInEC
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
