Namespace ContactNet
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ContactNetDS"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class ContactNetDS
    Inherits Global.System.Data.DataSet
    
    Private tableAnagrafica As AnagraficaDataTable
    
    Private tableOrdineD As OrdineDDataTable
    
    Private tableOrdineD_TagliaColore As OrdineD_TagliaColoreDataTable
    
    Private tableOrdineT As OrdineTDataTable
    
    Private tableUtente As UtenteDataTable
    
    Private tableOrdineAnagrafica As OrdineAnagraficaDataTable
    
    Private tableAr_Colori As Ar_ColoriDataTable
    
    Private tableAr_Disponibilita As Ar_DisponibilitaDataTable
    
    Private tableAr_Listini As Ar_ListiniDataTable
    
    Private tableArticoli As ArticoliDataTable
    
    Private tableDesvar As DesvarDataTable
    
    Private tableSettings As SettingsDataTable
    
    Private tableListinoOrdine As ListinoOrdineDataTable
    
    Private tableSk_Domande As Sk_DomandeDataTable
    
    Private tableSk_Famiglie As Sk_FamiglieDataTable
    
    Private tableSk_Risposte As Sk_RisposteDataTable
    
    Private tableSk_Valori As Sk_ValoriDataTable
    
    Private tableSkede As SkedeDataTable
    
    Private tableTaglie As TaglieDataTable
    
    Private tableArchivioOrdini As ArchivioOrdiniDataTable
    
    Private tablePackage As PackageDataTable
    
    Private tableCausaleMagazzino As CausaleMagazzinoDataTable
    
    Private tableTipoDocumento As TipoDocumentoDataTable
    
    Private tableContatore As ContatoreDataTable
    
    Private tableDocumentoD As DocumentoDDataTable
    
    Private tableDocumentoD_TagliaColore As DocumentoD_TagliaColoreDataTable
    
    Private tableDocumentoT As DocumentoTDataTable
    
    Private tableArchivioDocumenti As ArchivioDocumentiDataTable
    
    Private tableArticoli_Campionario As Articoli_CampionarioDataTable
    
    Private tableAr_Colori_Campionario As Ar_Colori_CampionarioDataTable
    
    Private tableAr_Listini_tmp As Ar_Listini_tmpDataTable
    
    Private relationFK_Sk_Domande_Sk_Famiglie As Global.System.Data.DataRelation
    
    Private relationFK_Sk_Famiglie_Skede As Global.System.Data.DataRelation
    
    Private relationFK_Sk_Risposte_Sk_Domande As Global.System.Data.DataRelation
    
    Private relationFK_Sk_Valori_Sk_Domande As Global.System.Data.DataRelation
    
    Private relationFK_OrdineD_OrdineT As Global.System.Data.DataRelation
    
    Private relationFK_OrdineD_TagliaColore_OrdineD As Global.System.Data.DataRelation
    
    Private relationFK_DocumentoD_DocumentoT As Global.System.Data.DataRelation
    
    Private relationFK_DocumentoD_TagliaColore_DocumentoD As Global.System.Data.DataRelation
    
    Private relationArticoli_Campionario_DocumentoD As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Anagrafica")) Is Nothing) Then
                MyBase.Tables.Add(New AnagraficaDataTable(ds.Tables("Anagrafica")))
            End If
            If (Not (ds.Tables("OrdineD")) Is Nothing) Then
                MyBase.Tables.Add(New OrdineDDataTable(ds.Tables("OrdineD")))
            End If
            If (Not (ds.Tables("OrdineD_TagliaColore")) Is Nothing) Then
                MyBase.Tables.Add(New OrdineD_TagliaColoreDataTable(ds.Tables("OrdineD_TagliaColore")))
            End If
            If (Not (ds.Tables("OrdineT")) Is Nothing) Then
                MyBase.Tables.Add(New OrdineTDataTable(ds.Tables("OrdineT")))
            End If
            If (Not (ds.Tables("Utente")) Is Nothing) Then
                MyBase.Tables.Add(New UtenteDataTable(ds.Tables("Utente")))
            End If
            If (Not (ds.Tables("OrdineAnagrafica")) Is Nothing) Then
                MyBase.Tables.Add(New OrdineAnagraficaDataTable(ds.Tables("OrdineAnagrafica")))
            End If
            If (Not (ds.Tables("Ar_Colori")) Is Nothing) Then
                MyBase.Tables.Add(New Ar_ColoriDataTable(ds.Tables("Ar_Colori")))
            End If
            If (Not (ds.Tables("Ar_Disponibilita")) Is Nothing) Then
                MyBase.Tables.Add(New Ar_DisponibilitaDataTable(ds.Tables("Ar_Disponibilita")))
            End If
            If (Not (ds.Tables("Ar_Listini")) Is Nothing) Then
                MyBase.Tables.Add(New Ar_ListiniDataTable(ds.Tables("Ar_Listini")))
            End If
            If (Not (ds.Tables("Articoli")) Is Nothing) Then
                MyBase.Tables.Add(New ArticoliDataTable(ds.Tables("Articoli")))
            End If
            If (Not (ds.Tables("Desvar")) Is Nothing) Then
                MyBase.Tables.Add(New DesvarDataTable(ds.Tables("Desvar")))
            End If
            If (Not (ds.Tables("Settings")) Is Nothing) Then
                MyBase.Tables.Add(New SettingsDataTable(ds.Tables("Settings")))
            End If
            If (Not (ds.Tables("ListinoOrdine")) Is Nothing) Then
                MyBase.Tables.Add(New ListinoOrdineDataTable(ds.Tables("ListinoOrdine")))
            End If
            If (Not (ds.Tables("Sk_Domande")) Is Nothing) Then
                MyBase.Tables.Add(New Sk_DomandeDataTable(ds.Tables("Sk_Domande")))
            End If
            If (Not (ds.Tables("Sk_Famiglie")) Is Nothing) Then
                MyBase.Tables.Add(New Sk_FamiglieDataTable(ds.Tables("Sk_Famiglie")))
            End If
            If (Not (ds.Tables("Sk_Risposte")) Is Nothing) Then
                MyBase.Tables.Add(New Sk_RisposteDataTable(ds.Tables("Sk_Risposte")))
            End If
            If (Not (ds.Tables("Sk_Valori")) Is Nothing) Then
                MyBase.Tables.Add(New Sk_ValoriDataTable(ds.Tables("Sk_Valori")))
            End If
            If (Not (ds.Tables("Skede")) Is Nothing) Then
                MyBase.Tables.Add(New SkedeDataTable(ds.Tables("Skede")))
            End If
            If (Not (ds.Tables("Taglie")) Is Nothing) Then
                MyBase.Tables.Add(New TaglieDataTable(ds.Tables("Taglie")))
            End If
            If (Not (ds.Tables("ArchivioOrdini")) Is Nothing) Then
                MyBase.Tables.Add(New ArchivioOrdiniDataTable(ds.Tables("ArchivioOrdini")))
            End If
            If (Not (ds.Tables("Package")) Is Nothing) Then
                MyBase.Tables.Add(New PackageDataTable(ds.Tables("Package")))
            End If
            If (Not (ds.Tables("CausaleMagazzino")) Is Nothing) Then
                MyBase.Tables.Add(New CausaleMagazzinoDataTable(ds.Tables("CausaleMagazzino")))
            End If
            If (Not (ds.Tables("TipoDocumento")) Is Nothing) Then
                MyBase.Tables.Add(New TipoDocumentoDataTable(ds.Tables("TipoDocumento")))
            End If
            If (Not (ds.Tables("Contatore")) Is Nothing) Then
                MyBase.Tables.Add(New ContatoreDataTable(ds.Tables("Contatore")))
            End If
            If (Not (ds.Tables("DocumentoD")) Is Nothing) Then
                MyBase.Tables.Add(New DocumentoDDataTable(ds.Tables("DocumentoD")))
            End If
            If (Not (ds.Tables("DocumentoD_TagliaColore")) Is Nothing) Then
                MyBase.Tables.Add(New DocumentoD_TagliaColoreDataTable(ds.Tables("DocumentoD_TagliaColore")))
            End If
            If (Not (ds.Tables("DocumentoT")) Is Nothing) Then
                MyBase.Tables.Add(New DocumentoTDataTable(ds.Tables("DocumentoT")))
            End If
            If (Not (ds.Tables("ArchivioDocumenti")) Is Nothing) Then
                MyBase.Tables.Add(New ArchivioDocumentiDataTable(ds.Tables("ArchivioDocumenti")))
            End If
            If (Not (ds.Tables("Articoli_Campionario")) Is Nothing) Then
                MyBase.Tables.Add(New Articoli_CampionarioDataTable(ds.Tables("Articoli_Campionario")))
            End If
            If (Not (ds.Tables("Ar_Colori_Campionario")) Is Nothing) Then
                MyBase.Tables.Add(New Ar_Colori_CampionarioDataTable(ds.Tables("Ar_Colori_Campionario")))
            End If
            If (Not (ds.Tables("Ar_Listini_tmp")) Is Nothing) Then
                MyBase.Tables.Add(New Ar_Listini_tmpDataTable(ds.Tables("Ar_Listini_tmp")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Anagrafica() As AnagraficaDataTable
        Get
            Return Me.tableAnagrafica
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property OrdineD() As OrdineDDataTable
        Get
            Return Me.tableOrdineD
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property OrdineD_TagliaColore() As OrdineD_TagliaColoreDataTable
        Get
            Return Me.tableOrdineD_TagliaColore
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property OrdineT() As OrdineTDataTable
        Get
            Return Me.tableOrdineT
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Utente() As UtenteDataTable
        Get
            Return Me.tableUtente
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property OrdineAnagrafica() As OrdineAnagraficaDataTable
        Get
            Return Me.tableOrdineAnagrafica
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Ar_Colori() As Ar_ColoriDataTable
        Get
            Return Me.tableAr_Colori
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Ar_Disponibilita() As Ar_DisponibilitaDataTable
        Get
            Return Me.tableAr_Disponibilita
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Ar_Listini() As Ar_ListiniDataTable
        Get
            Return Me.tableAr_Listini
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Articoli() As ArticoliDataTable
        Get
            Return Me.tableArticoli
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Desvar() As DesvarDataTable
        Get
            Return Me.tableDesvar
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Settings() As SettingsDataTable
        Get
            Return Me.tableSettings
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ListinoOrdine() As ListinoOrdineDataTable
        Get
            Return Me.tableListinoOrdine
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Sk_Domande() As Sk_DomandeDataTable
        Get
            Return Me.tableSk_Domande
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Sk_Famiglie() As Sk_FamiglieDataTable
        Get
            Return Me.tableSk_Famiglie
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Sk_Risposte() As Sk_RisposteDataTable
        Get
            Return Me.tableSk_Risposte
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Sk_Valori() As Sk_ValoriDataTable
        Get
            Return Me.tableSk_Valori
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Skede() As SkedeDataTable
        Get
            Return Me.tableSkede
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Taglie() As TaglieDataTable
        Get
            Return Me.tableTaglie
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ArchivioOrdini() As ArchivioOrdiniDataTable
        Get
            Return Me.tableArchivioOrdini
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Package() As PackageDataTable
        Get
            Return Me.tablePackage
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CausaleMagazzino() As CausaleMagazzinoDataTable
        Get
            Return Me.tableCausaleMagazzino
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TipoDocumento() As TipoDocumentoDataTable
        Get
            Return Me.tableTipoDocumento
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Contatore() As ContatoreDataTable
        Get
            Return Me.tableContatore
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DocumentoD() As DocumentoDDataTable
        Get
            Return Me.tableDocumentoD
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DocumentoD_TagliaColore() As DocumentoD_TagliaColoreDataTable
        Get
            Return Me.tableDocumentoD_TagliaColore
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DocumentoT() As DocumentoTDataTable
        Get
            Return Me.tableDocumentoT
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ArchivioDocumenti() As ArchivioDocumentiDataTable
        Get
            Return Me.tableArchivioDocumenti
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Articoli_Campionario() As Articoli_CampionarioDataTable
        Get
            Return Me.tableArticoli_Campionario
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Ar_Colori_Campionario() As Ar_Colori_CampionarioDataTable
        Get
            Return Me.tableAr_Colori_Campionario
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Ar_Listini_tmp() As Ar_Listini_tmpDataTable
        Get
            Return Me.tableAr_Listini_tmp
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ContactNetDS = CType(MyBase.Clone,ContactNetDS)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
End Class
End Namespace
