Namespace ContactNet
Partial Public Class ContactNetDS
    Inherits Global.System.Data.DataSet
    
    Public Delegate Sub AnagraficaRowChangeEventHandler(ByVal sender As Object, ByVal e As AnagraficaRowChangeEvent)
    
    Public Delegate Sub ArchivioDocumentiRowChangeEventHandler(ByVal sender As Object, ByVal e As ArchivioDocumentiRowChangeEvent)
    
    Public Delegate Sub ArchivioOrdiniRowChangeEventHandler(ByVal sender As Object, ByVal e As ArchivioOrdiniRowChangeEvent)
    
    Public Delegate Sub ArticoliRowChangeEventHandler(ByVal sender As Object, ByVal e As ArticoliRowChangeEvent)
    
    Public Delegate Sub Articoli_CampionarioRowChangeEventHandler(ByVal sender As Object, ByVal e As Articoli_CampionarioRowChangeEvent)
    
    Public Delegate Sub Ar_ColoriRowChangeEventHandler(ByVal sender As Object, ByVal e As Ar_ColoriRowChangeEvent)
    
    Public Delegate Sub Ar_Colori_CampionarioRowChangeEventHandler(ByVal sender As Object, ByVal e As Ar_Colori_CampionarioRowChangeEvent)
    
    Public Delegate Sub Ar_DisponibilitaRowChangeEventHandler(ByVal sender As Object, ByVal e As Ar_DisponibilitaRowChangeEvent)
    
    Public Delegate Sub Ar_ListiniRowChangeEventHandler(ByVal sender As Object, ByVal e As Ar_ListiniRowChangeEvent)
    
    Public Delegate Sub Ar_Listini_tmpRowChangeEventHandler(ByVal sender As Object, ByVal e As Ar_Listini_tmpRowChangeEvent)
    
    Public Delegate Sub CausaleMagazzinoRowChangeEventHandler(ByVal sender As Object, ByVal e As CausaleMagazzinoRowChangeEvent)
    
    Public Delegate Sub ContatoreRowChangeEventHandler(ByVal sender As Object, ByVal e As ContatoreRowChangeEvent)
    
    Public Delegate Sub DesvarRowChangeEventHandler(ByVal sender As Object, ByVal e As DesvarRowChangeEvent)
    
    Public Delegate Sub DocumentoTRowChangeEventHandler(ByVal sender As Object, ByVal e As DocumentoTRowChangeEvent)
    
    Public Delegate Sub DocumentoDRowChangeEventHandler(ByVal sender As Object, ByVal e As DocumentoDRowChangeEvent)
    
    Public Delegate Sub DocumentoD_TagliaColoreRowChangeEventHandler(ByVal sender As Object, ByVal e As DocumentoD_TagliaColoreRowChangeEvent)
    
    Public Delegate Sub ListinoOrdineRowChangeEventHandler(ByVal sender As Object, ByVal e As ListinoOrdineRowChangeEvent)
    
    Public Delegate Sub OrdineAnagraficaRowChangeEventHandler(ByVal sender As Object, ByVal e As OrdineAnagraficaRowChangeEvent)
    
    Public Delegate Sub PackageRowChangeEventHandler(ByVal sender As Object, ByVal e As PackageRowChangeEvent)
    
    Public Delegate Sub OrdineDRowChangeEventHandler(ByVal sender As Object, ByVal e As OrdineDRowChangeEvent)
    
    Public Delegate Sub OrdineD_TagliaColoreRowChangeEventHandler(ByVal sender As Object, ByVal e As OrdineD_TagliaColoreRowChangeEvent)
    
    Public Delegate Sub OrdineTRowChangeEventHandler(ByVal sender As Object, ByVal e As OrdineTRowChangeEvent)
    
    Public Delegate Sub SettingsRowChangeEventHandler(ByVal sender As Object, ByVal e As SettingsRowChangeEvent)
    
    Public Delegate Sub Sk_DomandeRowChangeEventHandler(ByVal sender As Object, ByVal e As Sk_DomandeRowChangeEvent)
    
    Public Delegate Sub Sk_FamiglieRowChangeEventHandler(ByVal sender As Object, ByVal e As Sk_FamiglieRowChangeEvent)
    
    Public Delegate Sub Sk_RisposteRowChangeEventHandler(ByVal sender As Object, ByVal e As Sk_RisposteRowChangeEvent)
    
    Public Delegate Sub Sk_ValoriRowChangeEventHandler(ByVal sender As Object, ByVal e As Sk_ValoriRowChangeEvent)
    
    Public Delegate Sub SkedeRowChangeEventHandler(ByVal sender As Object, ByVal e As SkedeRowChangeEvent)
    
    Public Delegate Sub TaglieRowChangeEventHandler(ByVal sender As Object, ByVal e As TaglieRowChangeEvent)
    
    Public Delegate Sub TipoDocumentoRowChangeEventHandler(ByVal sender As Object, ByVal e As TipoDocumentoRowChangeEvent)
    
    Public Delegate Sub UtenteRowChangeEventHandler(ByVal sender As Object, ByVal e As UtenteRowChangeEvent)
    
    Partial Public Class Articoli_CampionarioRowChangeEvent
        Inherits Global.System.EventArgs
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Ar_Colori_CampionarioRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Ar_Colori_CampionarioRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As Ar_Colori_CampionarioRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As Ar_Colori_CampionarioRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Ar_Listini_tmpRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Ar_Listini_tmpRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As Ar_Listini_tmpRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As Ar_Listini_tmpRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
End Namespace
