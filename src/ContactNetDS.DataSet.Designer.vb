Option Strict Off
Option Explicit On

Namespace ContactNet
Partial Public Class ContactNetDS
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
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
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableAnagrafica = CType(MyBase.Tables("Anagrafica"),AnagraficaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAnagrafica) Is Nothing) Then
                Me.tableAnagrafica.InitVars
            End If
        End If
        Me.tableOrdineD = CType(MyBase.Tables("OrdineD"),OrdineDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrdineD) Is Nothing) Then
                Me.tableOrdineD.InitVars
            End If
        End If
        Me.tableOrdineD_TagliaColore = CType(MyBase.Tables("OrdineD_TagliaColore"),OrdineD_TagliaColoreDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrdineD_TagliaColore) Is Nothing) Then
                Me.tableOrdineD_TagliaColore.InitVars
            End If
        End If
        Me.tableOrdineT = CType(MyBase.Tables("OrdineT"),OrdineTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrdineT) Is Nothing) Then
                Me.tableOrdineT.InitVars
            End If
        End If
        Me.tableUtente = CType(MyBase.Tables("Utente"),UtenteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUtente) Is Nothing) Then
                Me.tableUtente.InitVars
            End If
        End If
        Me.tableOrdineAnagrafica = CType(MyBase.Tables("OrdineAnagrafica"),OrdineAnagraficaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrdineAnagrafica) Is Nothing) Then
                Me.tableOrdineAnagrafica.InitVars
            End If
        End If
        Me.tableAr_Colori = CType(MyBase.Tables("Ar_Colori"),Ar_ColoriDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAr_Colori) Is Nothing) Then
                Me.tableAr_Colori.InitVars
            End If
        End If
        Me.tableAr_Disponibilita = CType(MyBase.Tables("Ar_Disponibilita"),Ar_DisponibilitaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAr_Disponibilita) Is Nothing) Then
                Me.tableAr_Disponibilita.InitVars
            End If
        End If
        Me.tableAr_Listini = CType(MyBase.Tables("Ar_Listini"),Ar_ListiniDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAr_Listini) Is Nothing) Then
                Me.tableAr_Listini.InitVars
            End If
        End If
        Me.tableArticoli = CType(MyBase.Tables("Articoli"),ArticoliDataTable)
        If (initTable = true) Then
            If (Not (Me.tableArticoli) Is Nothing) Then
                Me.tableArticoli.InitVars
            End If
        End If
        Me.tableDesvar = CType(MyBase.Tables("Desvar"),DesvarDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDesvar) Is Nothing) Then
                Me.tableDesvar.InitVars
            End If
        End If
        Me.tableSettings = CType(MyBase.Tables("Settings"),SettingsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSettings) Is Nothing) Then
                Me.tableSettings.InitVars
            End If
        End If
        Me.tableListinoOrdine = CType(MyBase.Tables("ListinoOrdine"),ListinoOrdineDataTable)
        If (initTable = true) Then
            If (Not (Me.tableListinoOrdine) Is Nothing) Then
                Me.tableListinoOrdine.InitVars
            End If
        End If
        Me.tableSk_Domande = CType(MyBase.Tables("Sk_Domande"),Sk_DomandeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSk_Domande) Is Nothing) Then
                Me.tableSk_Domande.InitVars
            End If
        End If
        Me.tableSk_Famiglie = CType(MyBase.Tables("Sk_Famiglie"),Sk_FamiglieDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSk_Famiglie) Is Nothing) Then
                Me.tableSk_Famiglie.InitVars
            End If
        End If
        Me.tableSk_Risposte = CType(MyBase.Tables("Sk_Risposte"),Sk_RisposteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSk_Risposte) Is Nothing) Then
                Me.tableSk_Risposte.InitVars
            End If
        End If
        Me.tableSk_Valori = CType(MyBase.Tables("Sk_Valori"),Sk_ValoriDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSk_Valori) Is Nothing) Then
                Me.tableSk_Valori.InitVars
            End If
        End If
        Me.tableSkede = CType(MyBase.Tables("Skede"),SkedeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSkede) Is Nothing) Then
                Me.tableSkede.InitVars
            End If
        End If
        Me.tableTaglie = CType(MyBase.Tables("Taglie"),TaglieDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTaglie) Is Nothing) Then
                Me.tableTaglie.InitVars
            End If
        End If
        Me.tableArchivioOrdini = CType(MyBase.Tables("ArchivioOrdini"),ArchivioOrdiniDataTable)
        If (initTable = true) Then
            If (Not (Me.tableArchivioOrdini) Is Nothing) Then
                Me.tableArchivioOrdini.InitVars
            End If
        End If
        Me.tablePackage = CType(MyBase.Tables("Package"),PackageDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePackage) Is Nothing) Then
                Me.tablePackage.InitVars
            End If
        End If
        Me.tableCausaleMagazzino = CType(MyBase.Tables("CausaleMagazzino"),CausaleMagazzinoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCausaleMagazzino) Is Nothing) Then
                Me.tableCausaleMagazzino.InitVars
            End If
        End If
        Me.tableTipoDocumento = CType(MyBase.Tables("TipoDocumento"),TipoDocumentoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTipoDocumento) Is Nothing) Then
                Me.tableTipoDocumento.InitVars
            End If
        End If
        Me.tableContatore = CType(MyBase.Tables("Contatore"),ContatoreDataTable)
        If (initTable = true) Then
            If (Not (Me.tableContatore) Is Nothing) Then
                Me.tableContatore.InitVars
            End If
        End If
        Me.tableDocumentoD = CType(MyBase.Tables("DocumentoD"),DocumentoDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDocumentoD) Is Nothing) Then
                Me.tableDocumentoD.InitVars
            End If
        End If
        Me.tableDocumentoD_TagliaColore = CType(MyBase.Tables("DocumentoD_TagliaColore"),DocumentoD_TagliaColoreDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDocumentoD_TagliaColore) Is Nothing) Then
                Me.tableDocumentoD_TagliaColore.InitVars
            End If
        End If
        Me.tableDocumentoT = CType(MyBase.Tables("DocumentoT"),DocumentoTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDocumentoT) Is Nothing) Then
                Me.tableDocumentoT.InitVars
            End If
        End If
        Me.tableArchivioDocumenti = CType(MyBase.Tables("ArchivioDocumenti"),ArchivioDocumentiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableArchivioDocumenti) Is Nothing) Then
                Me.tableArchivioDocumenti.InitVars
            End If
        End If
        Me.tableArticoli_Campionario = CType(MyBase.Tables("Articoli_Campionario"),Articoli_CampionarioDataTable)
        If (initTable = true) Then
            If (Not (Me.tableArticoli_Campionario) Is Nothing) Then
                Me.tableArticoli_Campionario.InitVars
            End If
        End If
        Me.tableAr_Colori_Campionario = CType(MyBase.Tables("Ar_Colori_Campionario"),Ar_Colori_CampionarioDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAr_Colori_Campionario) Is Nothing) Then
                Me.tableAr_Colori_Campionario.InitVars
            End If
        End If
        Me.tableAr_Listini_tmp = CType(MyBase.Tables("Ar_Listini_tmp"),Ar_Listini_tmpDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAr_Listini_tmp) Is Nothing) Then
                Me.tableAr_Listini_tmp.InitVars
            End If
        End If
        Me.relationFK_Sk_Domande_Sk_Famiglie = Me.Relations("FK_Sk_Domande_Sk_Famiglie")
        Me.relationFK_Sk_Famiglie_Skede = Me.Relations("FK_Sk_Famiglie_Skede")
        Me.relationFK_Sk_Risposte_Sk_Domande = Me.Relations("FK_Sk_Risposte_Sk_Domande")
        Me.relationFK_Sk_Valori_Sk_Domande = Me.Relations("FK_Sk_Valori_Sk_Domande")
        Me.relationFK_OrdineD_OrdineT = Me.Relations("FK_OrdineD_OrdineT")
        Me.relationFK_OrdineD_TagliaColore_OrdineD = Me.Relations("FK_OrdineD_TagliaColore_OrdineD")
        Me.relationFK_DocumentoD_DocumentoT = Me.Relations("FK_DocumentoD_DocumentoT")
        Me.relationFK_DocumentoD_TagliaColore_DocumentoD = Me.Relations("FK_DocumentoD_TagliaColore_DocumentoD")
        Me.relationArticoli_Campionario_DocumentoD = Me.Relations("Articoli_Campionario_DocumentoD")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "ContactNetDS"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/ContactNetDS.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAnagrafica = New AnagraficaDataTable()
        MyBase.Tables.Add(Me.tableAnagrafica)
        Me.tableOrdineD = New OrdineDDataTable()
        MyBase.Tables.Add(Me.tableOrdineD)
        Me.tableOrdineD_TagliaColore = New OrdineD_TagliaColoreDataTable()
        MyBase.Tables.Add(Me.tableOrdineD_TagliaColore)
        Me.tableOrdineT = New OrdineTDataTable()
        MyBase.Tables.Add(Me.tableOrdineT)
        Me.tableUtente = New UtenteDataTable()
        MyBase.Tables.Add(Me.tableUtente)
        Me.tableOrdineAnagrafica = New OrdineAnagraficaDataTable()
        MyBase.Tables.Add(Me.tableOrdineAnagrafica)
        Me.tableAr_Colori = New Ar_ColoriDataTable()
        MyBase.Tables.Add(Me.tableAr_Colori)
        Me.tableAr_Disponibilita = New Ar_DisponibilitaDataTable()
        MyBase.Tables.Add(Me.tableAr_Disponibilita)
        Me.tableAr_Listini = New Ar_ListiniDataTable()
        MyBase.Tables.Add(Me.tableAr_Listini)
        Me.tableArticoli = New ArticoliDataTable()
        MyBase.Tables.Add(Me.tableArticoli)
        Me.tableDesvar = New DesvarDataTable()
        MyBase.Tables.Add(Me.tableDesvar)
        Me.tableSettings = New SettingsDataTable()
        MyBase.Tables.Add(Me.tableSettings)
        Me.tableListinoOrdine = New ListinoOrdineDataTable()
        MyBase.Tables.Add(Me.tableListinoOrdine)
        Me.tableSk_Domande = New Sk_DomandeDataTable()
        MyBase.Tables.Add(Me.tableSk_Domande)
        Me.tableSk_Famiglie = New Sk_FamiglieDataTable()
        MyBase.Tables.Add(Me.tableSk_Famiglie)
        Me.tableSk_Risposte = New Sk_RisposteDataTable()
        MyBase.Tables.Add(Me.tableSk_Risposte)
        Me.tableSk_Valori = New Sk_ValoriDataTable()
        MyBase.Tables.Add(Me.tableSk_Valori)
        Me.tableSkede = New SkedeDataTable()
        MyBase.Tables.Add(Me.tableSkede)
        Me.tableTaglie = New TaglieDataTable()
        MyBase.Tables.Add(Me.tableTaglie)
        Me.tableArchivioOrdini = New ArchivioOrdiniDataTable()
        MyBase.Tables.Add(Me.tableArchivioOrdini)
        Me.tablePackage = New PackageDataTable()
        MyBase.Tables.Add(Me.tablePackage)
        Me.tableCausaleMagazzino = New CausaleMagazzinoDataTable()
        MyBase.Tables.Add(Me.tableCausaleMagazzino)
        Me.tableTipoDocumento = New TipoDocumentoDataTable()
        MyBase.Tables.Add(Me.tableTipoDocumento)
        Me.tableContatore = New ContatoreDataTable()
        MyBase.Tables.Add(Me.tableContatore)
        Me.tableDocumentoD = New DocumentoDDataTable()
        MyBase.Tables.Add(Me.tableDocumentoD)
        Me.tableDocumentoD_TagliaColore = New DocumentoD_TagliaColoreDataTable()
        MyBase.Tables.Add(Me.tableDocumentoD_TagliaColore)
        Me.tableDocumentoT = New DocumentoTDataTable()
        MyBase.Tables.Add(Me.tableDocumentoT)
        Me.tableArchivioDocumenti = New ArchivioDocumentiDataTable()
        MyBase.Tables.Add(Me.tableArchivioDocumenti)
        Me.tableArticoli_Campionario = New Articoli_CampionarioDataTable()
        MyBase.Tables.Add(Me.tableArticoli_Campionario)
        Me.tableAr_Colori_Campionario = New Ar_Colori_CampionarioDataTable()
        MyBase.Tables.Add(Me.tableAr_Colori_Campionario)
        Me.tableAr_Listini_tmp = New Ar_Listini_tmpDataTable()
        MyBase.Tables.Add(Me.tableAr_Listini_tmp)
        Me.relationFK_Sk_Domande_Sk_Famiglie = New Global.System.Data.DataRelation("FK_Sk_Domande_Sk_Famiglie", New Global.System.Data.DataColumn() {Me.tableSk_Famiglie.IDFamigliaColumn}, New Global.System.Data.DataColumn() {Me.tableSk_Domande.IDFamigliaColumn}, false)
        Me.Relations.Add(Me.relationFK_Sk_Domande_Sk_Famiglie)
        Me.relationFK_Sk_Famiglie_Skede = New Global.System.Data.DataRelation("FK_Sk_Famiglie_Skede", New Global.System.Data.DataColumn() {Me.tableSkede.IDSkedaColumn}, New Global.System.Data.DataColumn() {Me.tableSk_Famiglie.IDSkedaColumn}, false)
        Me.Relations.Add(Me.relationFK_Sk_Famiglie_Skede)
        Me.relationFK_Sk_Risposte_Sk_Domande = New Global.System.Data.DataRelation("FK_Sk_Risposte_Sk_Domande", New Global.System.Data.DataColumn() {Me.tableSk_Domande.IDDomandaColumn}, New Global.System.Data.DataColumn() {Me.tableSk_Risposte.IDDomandaColumn}, false)
        Me.Relations.Add(Me.relationFK_Sk_Risposte_Sk_Domande)
        Me.relationFK_Sk_Valori_Sk_Domande = New Global.System.Data.DataRelation("FK_Sk_Valori_Sk_Domande", New Global.System.Data.DataColumn() {Me.tableSk_Domande.IDDomandaColumn}, New Global.System.Data.DataColumn() {Me.tableSk_Valori.IDDomandaColumn}, false)
        Me.Relations.Add(Me.relationFK_Sk_Valori_Sk_Domande)
        Me.relationFK_OrdineD_OrdineT = New Global.System.Data.DataRelation("FK_OrdineD_OrdineT", New Global.System.Data.DataColumn() {Me.tableOrdineT.NumeroOrdineTColumn}, New Global.System.Data.DataColumn() {Me.tableOrdineD.NumeroOrdineTColumn}, false)
        Me.Relations.Add(Me.relationFK_OrdineD_OrdineT)
        Me.relationFK_OrdineD_TagliaColore_OrdineD = New Global.System.Data.DataRelation("FK_OrdineD_TagliaColore_OrdineD", New Global.System.Data.DataColumn() {Me.tableOrdineD.NumeroOrdineTColumn, Me.tableOrdineD.RigaColumn}, New Global.System.Data.DataColumn() {Me.tableOrdineD_TagliaColore.NumeroOrdineTColumn, Me.tableOrdineD_TagliaColore.RigaColumn}, false)
        Me.Relations.Add(Me.relationFK_OrdineD_TagliaColore_OrdineD)
        Me.relationFK_DocumentoD_DocumentoT = New Global.System.Data.DataRelation("FK_DocumentoD_DocumentoT", New Global.System.Data.DataColumn() {Me.tableDocumentoT.NumeroDocumentoTColumn}, New Global.System.Data.DataColumn() {Me.tableDocumentoD.NumeroDocumentoTColumn}, false)
        Me.Relations.Add(Me.relationFK_DocumentoD_DocumentoT)
        Me.relationFK_DocumentoD_TagliaColore_DocumentoD = New Global.System.Data.DataRelation("FK_DocumentoD_TagliaColore_DocumentoD", New Global.System.Data.DataColumn() {Me.tableDocumentoD.NumeroDocumentoTColumn, Me.tableDocumentoD.RigaColumn}, New Global.System.Data.DataColumn() {Me.tableDocumentoD_TagliaColore.NumeroDocumentoTColumn, Me.tableDocumentoD_TagliaColore.RigaColumn}, false)
        Me.Relations.Add(Me.relationFK_DocumentoD_TagliaColore_DocumentoD)
        Me.relationArticoli_Campionario_DocumentoD = New Global.System.Data.DataRelation("Articoli_Campionario_DocumentoD", New Global.System.Data.DataColumn() {Me.tableArticoli_Campionario.CodiceColumn}, New Global.System.Data.DataColumn() {Me.tableDocumentoD.CodiceArticoloColumn}, false)
        Me.Relations.Add(Me.relationArticoli_Campionario_DocumentoD)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAnagrafica() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeOrdineD() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeOrdineD_TagliaColore() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeOrdineT() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeUtente() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeOrdineAnagrafica() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAr_Colori() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAr_Disponibilita() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAr_Listini() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeArticoli() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDesvar() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSettings() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeListinoOrdine() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSk_Domande() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSk_Famiglie() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSk_Risposte() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSk_Valori() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSkede() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTaglie() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeArchivioOrdini() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePackage() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCausaleMagazzino() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTipoDocumento() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeContatore() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDocumentoD() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDocumentoD_TagliaColore() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDocumentoT() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeArchivioDocumenti() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeArticoli_Campionario() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAr_Colori_Campionario() As Boolean
        Return false
    End Function
    
End Class
End Namespace
