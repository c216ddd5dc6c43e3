Namespace ContactNet
Partial Public Class ContactNetDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Articoli_CampionarioDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnCodice = New Global.System.Data.DataColumn("Codice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodice)
            Me.columnDescrizione = New Global.System.Data.DataColumn("Descrizione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrizione)
            Me.columnFamiglia = New Global.System.Data.DataColumn("Famiglia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFamiglia)
            Me.columnSottofamiglia = New Global.System.Data.DataColumn("Sottofamiglia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSottofamiglia)
            Me.columnSubSottoFamiglia = New Global.System.Data.DataColumn("SubSottoFamiglia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubSottoFamiglia)
            Me.columnCategoria = New Global.System.Data.DataColumn("Categoria", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCategoria)
            Me.columnSottocategoria = New Global.System.Data.DataColumn("Sottocategoria", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSottocategoria)
            Me.columnTipoConfezione = New Global.System.Data.DataColumn("TipoConfezione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoConfezione)
            Me.columnConfezione = New Global.System.Data.DataColumn("Confezione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConfezione)
            Me.columnStato = New Global.System.Data.DataColumn("Stato", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStato)
            Me.columnAliquotaIva = New Global.System.Data.DataColumn("AliquotaIva", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAliquotaIva)
            Me.columnUM = New Global.System.Data.DataColumn("UM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUM)
            Me.columnPXC = New Global.System.Data.DataColumn("PXC", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPXC)
            Me.columnTipo = New Global.System.Data.DataColumn("Tipo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo)
            Me.columnTaglie = New Global.System.Data.DataColumn("Taglie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaglie)
            Me.columnTagliaMin = New Global.System.Data.DataColumn("TagliaMin", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTagliaMin)
            Me.columnTagliaMax = New Global.System.Data.DataColumn("TagliaMax", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTagliaMax)
            Me.columnTagliaMaxPrezzo1 = New Global.System.Data.DataColumn("TagliaMaxPrezzo1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTagliaMaxPrezzo1)
            Me.columnTagliaMaxPrezzo2 = New Global.System.Data.DataColumn("TagliaMaxPrezzo2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTagliaMaxPrezzo2)
            Me.columnTagliaMaxPrezzo3 = New Global.System.Data.DataColumn("TagliaMaxPrezzo3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTagliaMaxPrezzo3)
            Me.columnObsoleto = New Global.System.Data.DataColumn("Obsoleto", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObsoleto)
            Me.columnDataObsolescenza = New Global.System.Data.DataColumn("DataObsolescenza", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataObsolescenza)
            Me.columnComposizione = New Global.System.Data.DataColumn("Composizione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComposizione)
            Me.columnOrigine = New Global.System.Data.DataColumn("Origine", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrigine)
            Me.columnCosto = New Global.System.Data.DataColumn("Costo", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCosto)
            Me.columnPrezzo = New Global.System.Data.DataColumn("Prezzo", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrezzo)
            Me.columnImmagine = New Global.System.Data.DataColumn("Immagine", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImmagine)
            Me.columnID_Rif = New Global.System.Data.DataColumn("ID_Rif", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_Rif)
            Me.columnCodice_Rif = New Global.System.Data.DataColumn("Codice_Rif", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodice_Rif)
            Me.columnID_Provv = New Global.System.Data.DataColumn("ID_Provv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_Provv)
            Me.columnCodice_Provv = New Global.System.Data.DataColumn("Codice_Provv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodice_Provv)
            Me.columnFlags = New Global.System.Data.DataColumn("Flags", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlags)
            Me.columnNote = New Global.System.Data.DataColumn("Note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNote)
            Me.columnCampagna = New Global.System.Data.DataColumn("Campagna", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCampagna)
            Me.columnDescrizione2 = New Global.System.Data.DataColumn("Descrizione2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrizione2)
            Me.columnColorePrincipale = New Global.System.Data.DataColumn("ColorePrincipale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColorePrincipale)
            Me.columnDisponibilita = New Global.System.Data.DataColumn("Disponibilita", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisponibilita)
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
            Me.columnCodiceMappatura = New Global.System.Data.DataColumn("CodiceMappatura", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceMappatura)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Articoli_CampionarioKey1", New Global.System.Data.DataColumn() {Me.columnID}, false))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnLinea.AllowDBNull = false
            Me.columnLinea.MaxLength = 2147483647
            Me.columnCodice.AllowDBNull = false
            Me.columnCodice.MaxLength = 2147483647
            Me.columnDescrizione.AllowDBNull = false
            Me.columnDescrizione.MaxLength = 2147483647
            Me.columnFamiglia.MaxLength = 2147483647
            Me.columnSottofamiglia.MaxLength = 2147483647
            Me.columnSubSottoFamiglia.MaxLength = 2147483647
            Me.columnCategoria.MaxLength = 2147483647
            Me.columnSottocategoria.MaxLength = 2147483647
            Me.columnTipoConfezione.MaxLength = 2147483647
            Me.columnConfezione.MaxLength = 2147483647
            Me.columnStato.MaxLength = 2147483647
            Me.columnAliquotaIva.MaxLength = 2147483647
            Me.columnUM.MaxLength = 2147483647
            Me.columnTipo.MaxLength = 2147483647
            Me.columnTaglie.MaxLength = 2147483647
            Me.columnComposizione.MaxLength = 2147483647
            Me.columnOrigine.MaxLength = 2147483647
            Me.columnImmagine.MaxLength = 2147483647
            Me.columnID_Rif.MaxLength = 2147483647
            Me.columnCodice_Rif.MaxLength = 2147483647
            Me.columnID_Provv.MaxLength = 2147483647
            Me.columnCodice_Provv.MaxLength = 2147483647
            Me.columnFlags.MaxLength = 2147483647
            Me.columnNote.MaxLength = 2147483647
            Me.columnCampagna.MaxLength = 2147483647
            Me.columnDescrizione2.MaxLength = 2147483647
            Me.columnColorePrincipale.MaxLength = 2147483647
            Me.columnGroupIns.AllowDBNull = false
            Me.columnUserIns.AllowDBNull = false
            Me.columnUserIns.MaxLength = 2147483647
            Me.columnDtaIns.AllowDBNull = false
            Me.columnUserMod.MaxLength = 2147483647
            Me.columnCodiceMappatura.MaxLength = 2147483647
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewArticoli_CampionarioRow() As Articoli_CampionarioRow
            Return CType(Me.NewRow,Articoli_CampionarioRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Articoli_CampionarioRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Articoli_CampionarioRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Articoli_CampionarioRowChanged(Me, New Articoli_CampionarioRowChangeEvent(CType(e.Row,Articoli_CampionarioRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Articoli_CampionarioRowChanging(Me, New Articoli_CampionarioRowChangeEvent(CType(e.Row,Articoli_CampionarioRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Articoli_CampionarioRowDeleted(Me, New Articoli_CampionarioRowChangeEvent(CType(e.Row,Articoli_CampionarioRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Articoli_CampionarioRowDeleting(Me, New Articoli_CampionarioRowChangeEvent(CType(e.Row,Articoli_CampionarioRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveArticoli_CampionarioRow(ByVal row As Articoli_CampionarioRow)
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
            attribute2.FixedValue = "Articoli_CampionarioDataTable"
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
    Partial Public Class Ar_Colori_CampionarioDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnLinea As Global.System.Data.DataColumn
        
        Private columnCodiceArticolo As Global.System.Data.DataColumn
        
        Private columnCodiceColore As Global.System.Data.DataColumn
        
        Private columnSequenza As Global.System.Data.DataColumn
        
        Private columnUbicazione As Global.System.Data.DataColumn
        
        Private columnDescrizione As Global.System.Data.DataColumn
        
        Private columnDtaIns As Global.System.Data.DataColumn
        
        Private columnDtaMod As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Ar_Colori_Campionario"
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
        Public ReadOnly Property CodiceArticoloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodiceArticolo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodiceColoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodiceColore
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SequenzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSequenza
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UbicazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUbicazione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescrizioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescrizione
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Ar_Colori_CampionarioRow
            Get
                Return CType(Me.Rows(index),Ar_Colori_CampionarioRow)
            End Get
        End Property
        
        Public Event Ar_Colori_CampionarioRowChanging As Ar_Colori_CampionarioRowChangeEventHandler
        
        Public Event Ar_Colori_CampionarioRowChanged As Ar_Colori_CampionarioRowChangeEventHandler
        
        Public Event Ar_Colori_CampionarioRowDeleting As Ar_Colori_CampionarioRowChangeEventHandler
        
        Public Event Ar_Colori_CampionarioRowDeleted As Ar_Colori_CampionarioRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddAr_Colori_CampionarioRow(ByVal row As Ar_Colori_CampionarioRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddAr_Colori_CampionarioRow(ByVal ID As Global.System.Guid, ByVal Linea As String, ByVal CodiceArticolo As String, ByVal CodiceColore As String, ByVal Sequenza As Integer, ByVal Ubicazione As String, ByVal Descrizione As String, ByVal DtaIns As Date, ByVal DtaMod As Date) As Ar_Colori_CampionarioRow
            Dim rowAr_Colori_CampionarioRow As Ar_Colori_CampionarioRow = CType(Me.NewRow,Ar_Colori_CampionarioRow)
            Dim columnValuesArray() As Object = New Object() {ID, Linea, CodiceArticolo, CodiceColore, Sequenza, Ubicazione, Descrizione, DtaIns, DtaMod}
            rowAr_Colori_CampionarioRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAr_Colori_CampionarioRow)
            Return rowAr_Colori_CampionarioRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Ar_Colori_CampionarioDataTable = CType(MyBase.Clone,Ar_Colori_CampionarioDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Ar_Colori_CampionarioDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnCodiceArticolo = MyBase.Columns("CodiceArticolo")
            Me.columnCodiceColore = MyBase.Columns("CodiceColore")
            Me.columnSequenza = MyBase.Columns("Sequenza")
            Me.columnUbicazione = MyBase.Columns("Ubicazione")
            Me.columnDescrizione = MyBase.Columns("Descrizione")
            Me.columnDtaIns = MyBase.Columns("DtaIns")
            Me.columnDtaMod = MyBase.Columns("DtaMod")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnCodiceArticolo = New Global.System.Data.DataColumn("CodiceArticolo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceArticolo)
            Me.columnCodiceColore = New Global.System.Data.DataColumn("CodiceColore", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceColore)
            Me.columnSequenza = New Global.System.Data.DataColumn("Sequenza", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSequenza)
            Me.columnUbicazione = New Global.System.Data.DataColumn("Ubicazione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUbicazione)
            Me.columnDescrizione = New Global.System.Data.DataColumn("Descrizione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrizione)
            Me.columnDtaIns = New Global.System.Data.DataColumn("DtaIns", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDtaIns)
            Me.columnDtaMod = New Global.System.Data.DataColumn("DtaMod", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDtaMod)
            Me.columnID.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
            Me.columnLinea.MaxLength = 2147483647
            Me.columnCodiceArticolo.AllowDBNull = false
            Me.columnCodiceArticolo.MaxLength = 2147483647
            Me.columnCodiceColore.AllowDBNull = false
            Me.columnCodiceColore.MaxLength = 2147483647
            Me.columnUbicazione.MaxLength = 2147483647
            Me.columnDescrizione.MaxLength = 2147483647
            Me.columnDtaIns.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewAr_Colori_CampionarioRow() As Ar_Colori_CampionarioRow
            Return CType(Me.NewRow,Ar_Colori_CampionarioRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Ar_Colori_CampionarioRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Ar_Colori_CampionarioRow)
        End Function
        
    End Class
    
End Class
End Namespace
