Option Strict Off
Option Explicit On

Namespace ContactNet
Partial Public Class ContactNetDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class UtenteDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent UtenteRowDeleted(Me, New UtenteRowChangeEvent(CType(e.Row,UtenteRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent UtenteRowDeleting(Me, New UtenteRowChangeEvent(CType(e.Row,UtenteRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveUtenteRow(ByVal row As UtenteRow)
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
            attribute2.FixedValue = "UtenteDataTable"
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
    Public Class OrdineAnagraficaDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCodice As Global.System.Data.DataColumn
        
        Private columnRagioneSociale As Global.System.Data.DataColumn
        
        Private columnNumeroOrdineT As Global.System.Data.DataColumn
        
        Private columnData As Global.System.Data.DataColumn
        
        Private columnAnnoStagione As Global.System.Data.DataColumn
        
        Private columnStatoOrdine As Global.System.Data.DataColumn
        
        Private columnStatoEvasione As Global.System.Data.DataColumn
        
        Private columnAgente As Global.System.Data.DataColumn
        
        Private columnTotalePezzi As Global.System.Data.DataColumn
        
        Private columnTotaleValoreLordo As Global.System.Data.DataColumn
        
        Private columnCodice_Sped As Global.System.Data.DataColumn
        
        Private columnRagioneSociale_Sped As Global.System.Data.DataColumn
        
        Private columnIndirizzo_Sped As Global.System.Data.DataColumn
        
        Private columnCap_Sped As Global.System.Data.DataColumn
        
        Private columnLocalita_Sped As Global.System.Data.DataColumn
        
        Private columnProvincia_Sped As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "OrdineAnagrafica"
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
        Public ReadOnly Property CodiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RagioneSocialeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRagioneSociale
            End Get
        End Property
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As OrdineAnagraficaRow
            Get
                Return CType(Me.Rows(index),OrdineAnagraficaRow)
            End Get
        End Property
        
        Public Event OrdineAnagraficaRowChanging As OrdineAnagraficaRowChangeEventHandler
        
        Public Event OrdineAnagraficaRowChanged As OrdineAnagraficaRowChangeEventHandler
        
        Public Event OrdineAnagraficaRowDeleting As OrdineAnagraficaRowChangeEventHandler
        
        Public Event OrdineAnagraficaRowDeleted As OrdineAnagraficaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddOrdineAnagraficaRow(ByVal row As OrdineAnagraficaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddOrdineAnagraficaRow(ByVal Codice As String, ByVal RagioneSociale As String, ByVal NumeroOrdineT As String, ByVal Data As Date, ByVal AnnoStagione As String, ByVal StatoOrdine As String, ByVal StatoEvasione As String, ByVal Agente As String, ByVal TotalePezzi As Decimal, ByVal TotaleValoreLordo As Decimal, ByVal Codice_Sped As String, ByVal RagioneSociale_Sped As String, ByVal Indirizzo_Sped As String, ByVal Cap_Sped As String, ByVal Localita_Sped As String, ByVal Provincia_Sped As String) As OrdineAnagraficaRow
            Dim rowOrdineAnagraficaRow As OrdineAnagraficaRow = CType(Me.NewRow,OrdineAnagraficaRow)
            Dim columnValuesArray() As Object = New Object() {Codice, RagioneSociale, NumeroOrdineT, Data, AnnoStagione, StatoOrdine, StatoEvasione, Agente, TotalePezzi, TotaleValoreLordo, Codice_Sped, RagioneSociale_Sped, Indirizzo_Sped, Cap_Sped, Localita_Sped, Provincia_Sped}
            rowOrdineAnagraficaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowOrdineAnagraficaRow)
            Return rowOrdineAnagraficaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByNumeroOrdineT(ByVal NumeroOrdineT As String) As OrdineAnagraficaRow
            Return CType(Me.Rows.Find(New Object() {NumeroOrdineT}),OrdineAnagraficaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As OrdineAnagraficaDataTable = CType(MyBase.Clone,OrdineAnagraficaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New OrdineAnagraficaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCodice = MyBase.Columns("Codice")
            Me.columnRagioneSociale = MyBase.Columns("RagioneSociale")
            Me.columnNumeroOrdineT = MyBase.Columns("NumeroOrdineT")
            Me.columnData = MyBase.Columns("Data")
            Me.columnAnnoStagione = MyBase.Columns("AnnoStagione")
            Me.columnStatoOrdine = MyBase.Columns("StatoOrdine")
            Me.columnStatoEvasione = MyBase.Columns("StatoEvasione")
            Me.columnAgente = MyBase.Columns("Agente")
            Me.columnTotalePezzi = MyBase.Columns("TotalePezzi")
            Me.columnTotaleValoreLordo = MyBase.Columns("TotaleValoreLordo")
            Me.columnCodice_Sped = MyBase.Columns("Codice_Sped")
            Me.columnRagioneSociale_Sped = MyBase.Columns("RagioneSociale_Sped")
            Me.columnIndirizzo_Sped = MyBase.Columns("Indirizzo_Sped")
            Me.columnCap_Sped = MyBase.Columns("Cap_Sped")
            Me.columnLocalita_Sped = MyBase.Columns("Localita_Sped")
            Me.columnProvincia_Sped = MyBase.Columns("Provincia_Sped")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCodice = New Global.System.Data.DataColumn("Codice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodice)
            Me.columnRagioneSociale = New Global.System.Data.DataColumn("RagioneSociale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRagioneSociale)
            Me.columnNumeroOrdineT = New Global.System.Data.DataColumn("NumeroOrdineT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroOrdineT)
            Me.columnData = New Global.System.Data.DataColumn("Data", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnData)
            Me.columnAnnoStagione = New Global.System.Data.DataColumn("AnnoStagione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnnoStagione)
            Me.columnStatoOrdine = New Global.System.Data.DataColumn("StatoOrdine", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatoOrdine)
            Me.columnStatoEvasione = New Global.System.Data.DataColumn("StatoEvasione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatoEvasione)
            Me.columnAgente = New Global.System.Data.DataColumn("Agente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgente)
            Me.columnTotalePezzi = New Global.System.Data.DataColumn("TotalePezzi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalePezzi)
            Me.columnTotaleValoreLordo = New Global.System.Data.DataColumn("TotaleValoreLordo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotaleValoreLordo)
            Me.columnCodice_Sped = New Global.System.Data.DataColumn("Codice_Sped", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodice_Sped)
            Me.columnRagioneSociale_Sped = New Global.System.Data.DataColumn("RagioneSociale_Sped", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRagioneSociale_Sped)
            Me.columnIndirizzo_Sped = New Global.System.Data.DataColumn("Indirizzo_Sped", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndirizzo_Sped)
            Me.columnCap_Sped = New Global.System.Data.DataColumn("Cap_Sped", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCap_Sped)
            Me.columnLocalita_Sped = New Global.System.Data.DataColumn("Localita_Sped", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalita_Sped)
            Me.columnProvincia_Sped = New Global.System.Data.DataColumn("Provincia_Sped", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvincia_Sped)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNumeroOrdineT}, true))
            Me.columnCodice.MaxLength = 50
            Me.columnRagioneSociale.ReadOnly = true
            Me.columnRagioneSociale.MaxLength = 151
            Me.columnNumeroOrdineT.AllowDBNull = false
            Me.columnNumeroOrdineT.Unique = true
            Me.columnNumeroOrdineT.MaxLength = 50
            Me.columnAnnoStagione.MaxLength = 50
            Me.columnStatoOrdine.MaxLength = 50
            Me.columnStatoEvasione.MaxLength = 50
            Me.columnAgente.MaxLength = 50
            Me.columnCodice_Sped.MaxLength = 10
            Me.columnRagioneSociale_Sped.ReadOnly = true
            Me.columnRagioneSociale_Sped.MaxLength = 201
            Me.columnIndirizzo_Sped.MaxLength = 50
            Me.columnCap_Sped.MaxLength = 5
            Me.columnLocalita_Sped.MaxLength = 50
            Me.columnProvincia_Sped.MaxLength = 2
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewOrdineAnagraficaRow() As OrdineAnagraficaRow
            Return CType(Me.NewRow,OrdineAnagraficaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New OrdineAnagraficaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(OrdineAnagraficaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent OrdineAnagraficaRowChanged(Me, New OrdineAnagraficaRowChangeEvent(CType(e.Row,OrdineAnagraficaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent OrdineAnagraficaRowChanging(Me, New OrdineAnagraficaRowChangeEvent(CType(e.Row,OrdineAnagraficaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent OrdineAnagraficaRowDeleted(Me, New OrdineAnagraficaRowChangeEvent(CType(e.Row,OrdineAnagraficaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent OrdineAnagraficaRowDeleting(Me, New OrdineAnagraficaRowChangeEvent(CType(e.Row,OrdineAnagraficaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveOrdineAnagraficaRow(ByVal row As OrdineAnagraficaRow)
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
            attribute2.FixedValue = "OrdineAnagraficaDataTable"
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
        
        Private Sub OrdineAnagraficaDataTable_ColumnChanging(ByVal sender As System.Object, ByVal e As System.Data.DataColumnChangeEventArgs) Handles Me.ColumnChanging
            If (e.Column.ColumnName = Me.RagioneSocialeColumn.ColumnName) Then
            End If
        End Sub
    End Class
    
End Class
End Namespace
