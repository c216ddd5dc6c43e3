Namespace ContactNet
Partial Public Class ContactNetDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SkedeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
            attribute2.FixedValue = "SkedeDataTable"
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
    Partial Public Class TaglieDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnCodice As Global.System.Data.DataColumn
        
        Private columnDescrizione As Global.System.Data.DataColumn
        
        Private columnTaglia1 As Global.System.Data.DataColumn
        
        Private columnTaglia2 As Global.System.Data.DataColumn
        
        Private columnTaglia3 As Global.System.Data.DataColumn
        
        Private columnTaglia4 As Global.System.Data.DataColumn
        
        Private columnTaglia5 As Global.System.Data.DataColumn
        
        Private columnTaglia6 As Global.System.Data.DataColumn
        
        Private columnTaglia7 As Global.System.Data.DataColumn
        
        Private columnTaglia8 As Global.System.Data.DataColumn
        
        Private columnTaglia9 As Global.System.Data.DataColumn
        
        Private columnTaglia10 As Global.System.Data.DataColumn
        
        Private columnTaglia11 As Global.System.Data.DataColumn
        
        Private columnTaglia12 As Global.System.Data.DataColumn
        
        Private columnTaglia13 As Global.System.Data.DataColumn
        
        Private columnTaglia14 As Global.System.Data.DataColumn
        
        Private columnTaglia15 As Global.System.Data.DataColumn
        
        Private columnTaglia16 As Global.System.Data.DataColumn
        
        Private columnTaglia17 As Global.System.Data.DataColumn
        
        Private columnTaglia18 As Global.System.Data.DataColumn
        
        Private columnTaglia19 As Global.System.Data.DataColumn
        
        Private columnTaglia20 As Global.System.Data.DataColumn
        
        Private columnTaglia21 As Global.System.Data.DataColumn
        
        Private columnTaglia22 As Global.System.Data.DataColumn
        
        Private columnTaglia23 As Global.System.Data.DataColumn
        
        Private columnTaglia24 As Global.System.Data.DataColumn
        
        Private columnTaglia25 As Global.System.Data.DataColumn
        
        Private columnTaglia26 As Global.System.Data.DataColumn
        
        Private columnTaglia27 As Global.System.Data.DataColumn
        
        Private columnTaglia28 As Global.System.Data.DataColumn
        
        Private columnTaglia29 As Global.System.Data.DataColumn
        
        Private columnTaglia30 As Global.System.Data.DataColumn
        
        Private columnDtaIns As Global.System.Data.DataColumn
        
        Private columnDtaMod As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Taglie"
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
        Public ReadOnly Property Taglia1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaglia1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Taglia2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaglia2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Taglia3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaglia3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Taglia4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaglia4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Taglia5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaglia5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Taglia6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaglia6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Taglia7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaglia7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Taglia8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaglia8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Taglia9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaglia9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Taglia10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaglia10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Taglia11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaglia11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Taglia12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaglia12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Taglia13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaglia13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Taglia14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaglia14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Taglia15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaglia15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Taglia16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaglia16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Taglia17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaglia17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Taglia18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaglia18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Taglia19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaglia19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Taglia20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaglia20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Taglia21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaglia21
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Taglia22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaglia22
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Taglia23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaglia23
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Taglia24Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaglia24
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Taglia25Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaglia25
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Taglia26Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaglia26
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Taglia27Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaglia27
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Taglia28Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaglia28
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Taglia29Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaglia29
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Taglia30Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaglia30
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TaglieRow
            Get
                Return CType(Me.Rows(index),TaglieRow)
            End Get
        End Property
        
        Public Event TaglieRowChanging As TaglieRowChangeEventHandler
        
        Public Event TaglieRowChanged As TaglieRowChangeEventHandler
        
        Public Event TaglieRowDeleting As TaglieRowChangeEventHandler
        
        Public Event TaglieRowDeleted As TaglieRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTaglieRow(ByVal row As TaglieRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTaglieRow( _
                    ByVal ID As System.Guid,  _
                    ByVal Codice As String,  _
                    ByVal Descrizione As String,  _
                    ByVal Taglia1 As String,  _
                    ByVal Taglia2 As String,  _
                    ByVal Taglia3 As String,  _
                    ByVal Taglia4 As String,  _
                    ByVal Taglia5 As String,  _
                    ByVal Taglia6 As String,  _
                    ByVal Taglia7 As String,  _
                    ByVal Taglia8 As String,  _
                    ByVal Taglia9 As String,  _
                    ByVal Taglia10 As String,  _
                    ByVal Taglia11 As String,  _
                    ByVal Taglia12 As String,  _
                    ByVal Taglia13 As String,  _
                    ByVal Taglia14 As String,  _
                    ByVal Taglia15 As String,  _
                    ByVal Taglia16 As String,  _
                    ByVal Taglia17 As String,  _
                    ByVal Taglia18 As String,  _
                    ByVal Taglia19 As String,  _
                    ByVal Taglia20 As String,  _
                    ByVal Taglia21 As String,  _
                    ByVal Taglia22 As String,  _
                    ByVal Taglia23 As String,  _
                    ByVal Taglia24 As String,  _
                    ByVal Taglia25 As String,  _
                    ByVal Taglia26 As String,  _
                    ByVal Taglia27 As String,  _
                    ByVal Taglia28 As String,  _
                    ByVal Taglia29 As String,  _
                    ByVal Taglia30 As String,  _
                    ByVal DtaIns As Date,  _
                    ByVal DtaMod As Date) As TaglieRow
            Dim rowTaglieRow As TaglieRow = CType(Me.NewRow,TaglieRow)
            Dim columnValuesArray() As Object = New Object() {ID, Codice, Descrizione, Taglia1, Taglia2, Taglia3, Taglia4, Taglia5, Taglia6, Taglia7, Taglia8, Taglia9, Taglia10, Taglia11, Taglia12, Taglia13, Taglia14, Taglia15, Taglia16, Taglia17, Taglia18, Taglia19, Taglia20, Taglia21, Taglia22, Taglia23, Taglia24, Taglia25, Taglia26, Taglia27, Taglia28, Taglia29, Taglia30, DtaIns, DtaMod}
            rowTaglieRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTaglieRow)
            Return rowTaglieRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As System.Guid) As TaglieRow
            Return CType(Me.Rows.Find(New Object() {ID}),TaglieRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TaglieDataTable = CType(MyBase.Clone,TaglieDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TaglieDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnCodice = MyBase.Columns("Codice")
            Me.columnDescrizione = MyBase.Columns("Descrizione")
            Me.columnTaglia1 = MyBase.Columns("Taglia1")
            Me.columnTaglia2 = MyBase.Columns("Taglia2")
            Me.columnTaglia3 = MyBase.Columns("Taglia3")
            Me.columnTaglia4 = MyBase.Columns("Taglia4")
            Me.columnTaglia5 = MyBase.Columns("Taglia5")
            Me.columnTaglia6 = MyBase.Columns("Taglia6")
            Me.columnTaglia7 = MyBase.Columns("Taglia7")
            Me.columnTaglia8 = MyBase.Columns("Taglia8")
            Me.columnTaglia9 = MyBase.Columns("Taglia9")
            Me.columnTaglia10 = MyBase.Columns("Taglia10")
            Me.columnTaglia11 = MyBase.Columns("Taglia11")
            Me.columnTaglia12 = MyBase.Columns("Taglia12")
            Me.columnTaglia13 = MyBase.Columns("Taglia13")
            Me.columnTaglia14 = MyBase.Columns("Taglia14")
            Me.columnTaglia15 = MyBase.Columns("Taglia15")
            Me.columnTaglia16 = MyBase.Columns("Taglia16")
            Me.columnTaglia17 = MyBase.Columns("Taglia17")
            Me.columnTaglia18 = MyBase.Columns("Taglia18")
            Me.columnTaglia19 = MyBase.Columns("Taglia19")
            Me.columnTaglia20 = MyBase.Columns("Taglia20")
            Me.columnTaglia21 = MyBase.Columns("Taglia21")
            Me.columnTaglia22 = MyBase.Columns("Taglia22")
            Me.columnTaglia23 = MyBase.Columns("Taglia23")
            Me.columnTaglia24 = MyBase.Columns("Taglia24")
            Me.columnTaglia25 = MyBase.Columns("Taglia25")
            Me.columnTaglia26 = MyBase.Columns("Taglia26")
            Me.columnTaglia27 = MyBase.Columns("Taglia27")
            Me.columnTaglia28 = MyBase.Columns("Taglia28")
            Me.columnTaglia29 = MyBase.Columns("Taglia29")
            Me.columnTaglia30 = MyBase.Columns("Taglia30")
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
            Me.columnTaglia1 = New Global.System.Data.DataColumn("Taglia1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaglia1)
            Me.columnTaglia2 = New Global.System.Data.DataColumn("Taglia2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaglia2)
            Me.columnTaglia3 = New Global.System.Data.DataColumn("Taglia3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaglia3)
            Me.columnTaglia4 = New Global.System.Data.DataColumn("Taglia4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaglia4)
            Me.columnTaglia5 = New Global.System.Data.DataColumn("Taglia5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaglia5)
            Me.columnTaglia6 = New Global.System.Data.DataColumn("Taglia6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaglia6)
            Me.columnTaglia7 = New Global.System.Data.DataColumn("Taglia7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaglia7)
            Me.columnTaglia8 = New Global.System.Data.DataColumn("Taglia8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaglia8)
            Me.columnTaglia9 = New Global.System.Data.DataColumn("Taglia9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaglia9)
            Me.columnTaglia10 = New Global.System.Data.DataColumn("Taglia10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaglia10)
            Me.columnTaglia11 = New Global.System.Data.DataColumn("Taglia11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaglia11)
            Me.columnTaglia12 = New Global.System.Data.DataColumn("Taglia12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaglia12)
            Me.columnTaglia13 = New Global.System.Data.DataColumn("Taglia13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaglia13)
            Me.columnTaglia14 = New Global.System.Data.DataColumn("Taglia14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaglia14)
            Me.columnTaglia15 = New Global.System.Data.DataColumn("Taglia15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaglia15)
            Me.columnTaglia16 = New Global.System.Data.DataColumn("Taglia16", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaglia16)
            Me.columnTaglia17 = New Global.System.Data.DataColumn("Taglia17", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaglia17)
            Me.columnTaglia18 = New Global.System.Data.DataColumn("Taglia18", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaglia18)
            Me.columnTaglia19 = New Global.System.Data.DataColumn("Taglia19", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaglia19)
            Me.columnTaglia20 = New Global.System.Data.DataColumn("Taglia20", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaglia20)
            Me.columnTaglia21 = New Global.System.Data.DataColumn("Taglia21", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaglia21)
            Me.columnTaglia22 = New Global.System.Data.DataColumn("Taglia22", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaglia22)
            Me.columnTaglia23 = New Global.System.Data.DataColumn("Taglia23", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaglia23)
            Me.columnTaglia24 = New Global.System.Data.DataColumn("Taglia24", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaglia24)
            Me.columnTaglia25 = New Global.System.Data.DataColumn("Taglia25", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaglia25)
            Me.columnTaglia26 = New Global.System.Data.DataColumn("Taglia26", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaglia26)
            Me.columnTaglia27 = New Global.System.Data.DataColumn("Taglia27", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaglia27)
            Me.columnTaglia28 = New Global.System.Data.DataColumn("Taglia28", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaglia28)
            Me.columnTaglia29 = New Global.System.Data.DataColumn("Taglia29", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaglia29)
            Me.columnTaglia30 = New Global.System.Data.DataColumn("Taglia30", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaglia30)
            Me.columnDtaIns = New Global.System.Data.DataColumn("DtaIns", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDtaIns)
            Me.columnDtaMod = New Global.System.Data.DataColumn("DtaMod", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDtaMod)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnCodice.AllowDBNull = false
            Me.columnCodice.MaxLength = 50
            Me.columnDescrizione.MaxLength = 50
            Me.columnTaglia1.MaxLength = 50
            Me.columnTaglia2.MaxLength = 50
            Me.columnTaglia3.MaxLength = 50
            Me.columnTaglia4.MaxLength = 50
            Me.columnTaglia5.MaxLength = 50
            Me.columnTaglia6.MaxLength = 50
            Me.columnTaglia7.MaxLength = 50
            Me.columnTaglia8.MaxLength = 50
            Me.columnTaglia9.MaxLength = 50
            Me.columnTaglia10.MaxLength = 50
            Me.columnTaglia11.MaxLength = 50
            Me.columnTaglia12.MaxLength = 50
            Me.columnTaglia13.MaxLength = 50
            Me.columnTaglia14.MaxLength = 50
            Me.columnTaglia15.MaxLength = 50
            Me.columnTaglia16.MaxLength = 50
            Me.columnTaglia17.MaxLength = 50
            Me.columnTaglia18.MaxLength = 50
            Me.columnTaglia19.MaxLength = 50
            Me.columnTaglia20.MaxLength = 50
            Me.columnTaglia21.MaxLength = 50
            Me.columnTaglia22.MaxLength = 50
            Me.columnTaglia23.MaxLength = 50
            Me.columnTaglia24.MaxLength = 50
            Me.columnTaglia25.MaxLength = 50
            Me.columnTaglia26.MaxLength = 50
            Me.columnTaglia27.MaxLength = 50
            Me.columnTaglia28.MaxLength = 50
            Me.columnTaglia29.MaxLength = 50
            Me.columnTaglia30.MaxLength = 50
            Me.columnDtaIns.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTaglieRow() As TaglieRow
            Return CType(Me.NewRow,TaglieRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TaglieRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TaglieRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TaglieRowChangedEvent) Is Nothing) Then
                RaiseEvent TaglieRowChanged(Me, New TaglieRowChangeEvent(CType(e.Row,TaglieRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
End Namespace
