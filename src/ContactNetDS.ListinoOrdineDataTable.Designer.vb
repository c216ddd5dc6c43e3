Option Strict Off
Option Explicit On

Namespace ContactNet
Partial Public Class ContactNetDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ListinoOrdineDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FamigliaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFamiglia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SottofamigliaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSottofamiglia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SubSottoFamigliaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubSottoFamiglia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CategoriaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCategoria
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SottocategoriaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSottocategoria
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TipoConfezioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoConfezione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ConfezioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConfezione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStato
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AliquotaIvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAliquotaIva
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PXCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPXC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TaglieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaglie
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TagliaMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTagliaMin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TagliaMaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTagliaMax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TagliaMaxPrezzo1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTagliaMaxPrezzo1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TagliaMaxPrezzo2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTagliaMaxPrezzo2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TagliaMaxPrezzo3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTagliaMaxPrezzo3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ObsoletoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObsoleto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DataObsolescenzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataObsolescenza
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ComposizioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComposizione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OrigineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrigine
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CostoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCosto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrezzoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrezzo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImmagineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImmagine
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ID_RifColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_Rif
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Codice_RifColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodice_Rif
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ID_ProvvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_Provv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Codice_ProvvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodice_Provv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FlagsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlags
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNote
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CampagnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCampagna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Descrizione2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescrizione2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ColorePrincipaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColorePrincipale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DisponibilitaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisponibilita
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDArticoloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDArticolo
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ListinoOrdineRow
            Get
                Return CType(Me.Rows(index),ListinoOrdineRow)
            End Get
        End Property
        
        Public Event ListinoOrdineRowChanging As ListinoOrdineRowChangeEventHandler
        
        Public Event ListinoOrdineRowChanged As ListinoOrdineRowChangeEventHandler
        
        Public Event ListinoOrdineRowDeleting As ListinoOrdineRowChangeEventHandler
        
        Public Event ListinoOrdineRowDeleted As ListinoOrdineRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddListinoOrdineRow(ByVal row As ListinoOrdineRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddListinoOrdineRow(ByVal AnnoStagione As String, ByVal CodiceListino As String, ByVal CodiceColore As String, ByVal DescrizioneColore As String, ByVal Ubicazione As String, ByVal ID As Global.System.Guid, ByVal Linea As String, ByVal Codice As String, ByVal Descrizione As String, ByVal Famiglia As String, ByVal Sottofamiglia As String, ByVal SubSottoFamiglia As String, ByVal Categoria As String, ByVal Sottocategoria As String, ByVal TipoConfezione As String, ByVal Confezione As String, ByVal Stato As String, ByVal AliquotaIva As String, ByVal UM As String, ByVal PXC As Double, ByVal Tipo As String, ByVal Taglie As String, ByVal TagliaMin As Integer, ByVal TagliaMax As Integer, ByVal TagliaMaxPrezzo1 As Integer, ByVal TagliaMaxPrezzo2 As Integer, ByVal TagliaMaxPrezzo3 As Integer, ByVal Obsoleto As Boolean, ByVal DataObsolescenza As Date, ByVal Composizione As String, ByVal Origine As String, ByVal Costo As Double, ByVal Prezzo As Double, ByVal Immagine As String, ByVal ID_Rif As String, ByVal Codice_Rif As String, ByVal ID_Provv As String, ByVal Codice_Provv As String, ByVal Flags As String, ByVal Note As String, ByVal Campagna As String, ByVal Descrizione2 As String, ByVal ColorePrincipale As String, ByVal Disponibilita As Double, ByVal GroupIns As Integer, ByVal UserIns As String, ByVal DtaIns As Date, ByVal GroupMod As Integer, ByVal UserMod As String, ByVal DtaMod As Date, ByVal IDArticolo As Global.System.Guid) As ListinoOrdineRow
            Dim rowListinoOrdineRow As ListinoOrdineRow = CType(Me.NewRow,ListinoOrdineRow)
            Dim columnValuesArray() As Object = New Object() {AnnoStagione, CodiceListino, CodiceColore, DescrizioneColore, Ubicazione, ID, Linea, Codice, Descrizione, Famiglia, Sottofamiglia, SubSottoFamiglia, Categoria, Sottocategoria, TipoConfezione, Confezione, Stato, AliquotaIva, UM, PXC, Tipo, Taglie, TagliaMin, TagliaMax, TagliaMaxPrezzo1, TagliaMaxPrezzo2, TagliaMaxPrezzo3, Obsoleto, DataObsolescenza, Composizione, Origine, Costo, Prezzo, Immagine, ID_Rif, Codice_Rif, ID_Provv, Codice_Provv, Flags, Note, Campagna, Descrizione2, ColorePrincipale, Disponibilita, GroupIns, UserIns, DtaIns, GroupMod, UserMod, DtaMod, IDArticolo}
            rowListinoOrdineRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowListinoOrdineRow)
            Return rowListinoOrdineRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ListinoOrdineDataTable = CType(MyBase.Clone,ListinoOrdineDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ListinoOrdineDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnAnnoStagione = MyBase.Columns("AnnoStagione")
            Me.columnCodiceListino = MyBase.Columns("CodiceListino")
            Me.columnCodiceColore = MyBase.Columns("CodiceColore")
            Me.columnDescrizioneColore = MyBase.Columns("DescrizioneColore")
            Me.columnUbicazione = MyBase.Columns("Ubicazione")
            Me.columnID = MyBase.Columns("ID")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnCodice = MyBase.Columns("Codice")
            Me.columnDescrizione = MyBase.Columns("Descrizione")
            Me.columnFamiglia = MyBase.Columns("Famiglia")
            Me.columnSottofamiglia = MyBase.Columns("Sottofamiglia")
            Me.columnSubSottoFamiglia = MyBase.Columns("SubSottoFamiglia")
            Me.columnCategoria = MyBase.Columns("Categoria")
            Me.columnSottocategoria = MyBase.Columns("Sottocategoria")
            Me.columnTipoConfezione = MyBase.Columns("TipoConfezione")
            Me.columnConfezione = MyBase.Columns("Confezione")
            Me.columnStato = MyBase.Columns("Stato")
            Me.columnAliquotaIva = MyBase.Columns("AliquotaIva")
            Me.columnUM = MyBase.Columns("UM")
            Me.columnPXC = MyBase.Columns("PXC")
            Me.columnTipo = MyBase.Columns("Tipo")
            Me.columnTaglie = MyBase.Columns("Taglie")
            Me.columnTagliaMin = MyBase.Columns("TagliaMin")
            Me.columnTagliaMax = MyBase.Columns("TagliaMax")
            Me.columnTagliaMaxPrezzo1 = MyBase.Columns("TagliaMaxPrezzo1")
            Me.columnTagliaMaxPrezzo2 = MyBase.Columns("TagliaMaxPrezzo2")
            Me.columnTagliaMaxPrezzo3 = MyBase.Columns("TagliaMaxPrezzo3")
            Me.columnObsoleto = MyBase.Columns("Obsoleto")
            Me.columnDataObsolescenza = MyBase.Columns("DataObsolescenza")
            Me.columnComposizione = MyBase.Columns("Composizione")
            Me.columnOrigine = MyBase.Columns("Origine")
            Me.columnCosto = MyBase.Columns("Costo")
            Me.columnPrezzo = MyBase.Columns("Prezzo")
            Me.columnImmagine = MyBase.Columns("Immagine")
            Me.columnID_Rif = MyBase.Columns("ID_Rif")
            Me.columnCodice_Rif = MyBase.Columns("Codice_Rif")
            Me.columnID_Provv = MyBase.Columns("ID_Provv")
            Me.columnCodice_Provv = MyBase.Columns("Codice_Provv")
            Me.columnFlags = MyBase.Columns("Flags")
            Me.columnNote = MyBase.Columns("Note")
            Me.columnCampagna = MyBase.Columns("Campagna")
            Me.columnDescrizione2 = MyBase.Columns("Descrizione2")
            Me.columnColorePrincipale = MyBase.Columns("ColorePrincipale")
            Me.columnDisponibilita = MyBase.Columns("Disponibilita")
            Me.columnGroupIns = MyBase.Columns("GroupIns")
            Me.columnUserIns = MyBase.Columns("UserIns")
            Me.columnDtaIns = MyBase.Columns("DtaIns")
            Me.columnGroupMod = MyBase.Columns("GroupMod")
            Me.columnUserMod = MyBase.Columns("UserMod")
            Me.columnDtaMod = MyBase.Columns("DtaMod")
            Me.columnIDArticolo = MyBase.Columns("IDArticolo")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnAnnoStagione = New Global.System.Data.DataColumn("AnnoStagione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnnoStagione)
            Me.columnCodiceListino = New Global.System.Data.DataColumn("CodiceListino", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceListino)
            Me.columnCodiceColore = New Global.System.Data.DataColumn("CodiceColore", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceColore)
            Me.columnDescrizioneColore = New Global.System.Data.DataColumn("DescrizioneColore", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrizioneColore)
            Me.columnUbicazione = New Global.System.Data.DataColumn("Ubicazione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUbicazione)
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
            Me.columnObsoleto = New Global.System.Data.DataColumn("Obsoleto", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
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
            Me.columnIDArticolo = New Global.System.Data.DataColumn("IDArticolo", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDArticolo)
            Me.columnAnnoStagione.MaxLength = 50
            Me.columnCodiceListino.MaxLength = 50
            Me.columnCodiceColore.MaxLength = 50
            Me.columnDescrizioneColore.MaxLength = 50
            Me.columnUbicazione.MaxLength = 50
            Me.columnID.AllowDBNull = false
            Me.columnLinea.MaxLength = 50
            Me.columnCodice.MaxLength = 50
            Me.columnDescrizione.MaxLength = 50
            Me.columnFamiglia.MaxLength = 50
            Me.columnSottofamiglia.MaxLength = 50
            Me.columnSubSottoFamiglia.MaxLength = 50
            Me.columnCategoria.MaxLength = 50
            Me.columnSottocategoria.MaxLength = 50
            Me.columnTipoConfezione.MaxLength = 50
            Me.columnConfezione.MaxLength = 50
            Me.columnStato.MaxLength = 50
            Me.columnAliquotaIva.MaxLength = 50
            Me.columnUM.MaxLength = 50
            Me.columnPXC.DefaultValue = CType(0,Double)
            Me.columnTipo.MaxLength = 50
            Me.columnTaglie.MaxLength = 50
            Me.columnTagliaMin.DefaultValue = CType(0,Integer)
            Me.columnTagliaMax.DefaultValue = CType(0,Integer)
            Me.columnTagliaMaxPrezzo1.DefaultValue = CType(0,Integer)
            Me.columnTagliaMaxPrezzo2.DefaultValue = CType(0,Integer)
            Me.columnTagliaMaxPrezzo3.DefaultValue = CType(0,Integer)
            Me.columnObsoleto.DefaultValue = CType(false,Boolean)
            Me.columnComposizione.MaxLength = 50
            Me.columnOrigine.MaxLength = 50
            Me.columnCosto.DefaultValue = CType(0,Double)
            Me.columnPrezzo.DefaultValue = CType(0,Double)
            Me.columnImmagine.MaxLength = 255
            Me.columnID_Rif.MaxLength = 50
            Me.columnCodice_Rif.MaxLength = 50
            Me.columnID_Provv.MaxLength = 50
            Me.columnCodice_Provv.MaxLength = 50
            Me.columnFlags.MaxLength = 255
            Me.columnNote.MaxLength = 1073741823
            Me.columnCampagna.MaxLength = 50
            Me.columnDescrizione2.MaxLength = 50
            Me.columnColorePrincipale.MaxLength = 50
            Me.columnDisponibilita.DefaultValue = CType(0,Double)
            Me.columnUserIns.MaxLength = 50
            Me.columnUserMod.MaxLength = 50
            Me.columnIDArticolo.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewListinoOrdineRow() As ListinoOrdineRow
            Return CType(Me.NewRow,ListinoOrdineRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ListinoOrdineRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ListinoOrdineRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ListinoOrdineRowChanged(Me, New ListinoOrdineRowChangeEvent(CType(e.Row,ListinoOrdineRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ListinoOrdineRowChanging(Me, New ListinoOrdineRowChangeEvent(CType(e.Row,ListinoOrdineRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ListinoOrdineRowDeleted(Me, New ListinoOrdineRowChangeEvent(CType(e.Row,ListinoOrdineRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ListinoOrdineRowDeleting(Me, New ListinoOrdineRowChangeEvent(CType(e.Row,ListinoOrdineRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveListinoOrdineRow(ByVal row As ListinoOrdineRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
