Option Strict Off
Option Explicit On

Namespace ContactNet
Partial Public Class ContactNetDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DocumentoD_TagliaColoreDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TaglieArticoloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaglieArticolo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TagliaMinArticoloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTagliaMinArticolo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TagliaMaxArticoloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTagliaMaxArticolo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TagliaMaxPrezzo1ArticoloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTagliaMaxPrezzo1Articolo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TagliaMaxPrezzo2ArticoloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTagliaMaxPrezzo2Articolo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TagliaMaxPrezzo3ArticoloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTagliaMaxPrezzo3Articolo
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
        Public ReadOnly Property Qta1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQta1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Prezzo1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrezzo1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaEvasa1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaEvasa1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Qta2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQta2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Prezzo2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrezzo2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaEvasa2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaEvasa2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Qta3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQta3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Prezzo3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrezzo3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaEvasa3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaEvasa3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Qta4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQta4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Prezzo4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrezzo4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaEvasa4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaEvasa4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Qta5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQta5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Prezzo5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrezzo5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaEvasa5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaEvasa5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Qta6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQta6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Prezzo6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrezzo6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaEvasa6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaEvasa6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Qta7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQta7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Prezzo7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrezzo7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaEvasa7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaEvasa7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Qta8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQta8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Prezzo8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrezzo8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaEvasa8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaEvasa8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Qta9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQta9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Prezzo9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrezzo9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaEvasa9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaEvasa9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Qta10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQta10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Prezzo10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrezzo10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaEvasa10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaEvasa10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Qta11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQta11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Prezzo11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrezzo11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaEvasa11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaEvasa11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Qta12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQta12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Prezzo12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrezzo12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaEvasa12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaEvasa12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Qta13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQta13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Prezzo13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrezzo13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaEvasa13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaEvasa13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Qta14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQta14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Prezzo14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrezzo14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaEvasa14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaEvasa14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Qta15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQta15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Prezzo15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrezzo15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaEvasa15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaEvasa15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Qta16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQta16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Prezzo16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrezzo16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaEvasa16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaEvasa16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Qta17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQta17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Prezzo17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrezzo17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaEvasa17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaEvasa17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Qta18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQta18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Prezzo18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrezzo18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaEvasa18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaEvasa18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Qta19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQta19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Prezzo19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrezzo19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaEvasa19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaEvasa19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Qta20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQta20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Prezzo20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrezzo20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaEvasa20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaEvasa20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Qta21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQta21
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Prezzo21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrezzo21
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaEvasa21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaEvasa21
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Qta22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQta22
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Prezzo22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrezzo22
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaEvasa22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaEvasa22
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Qta23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQta23
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Prezzo23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrezzo23
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaEvasa23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaEvasa23
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Qta24Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQta24
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Prezzo24Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrezzo24
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaEvasa24Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaEvasa24
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Qta25Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQta25
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Prezzo25Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrezzo25
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaEvasa25Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaEvasa25
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Qta26Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQta26
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Prezzo26Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrezzo26
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaEvasa26Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaEvasa26
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Qta27Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQta27
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Prezzo27Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrezzo27
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaEvasa27Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaEvasa27
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Qta28Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQta28
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Prezzo28Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrezzo28
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaEvasa28Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaEvasa28
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Qta29Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQta29
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Prezzo29Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrezzo29
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaEvasa29Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaEvasa29
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Qta30Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQta30
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Prezzo30Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrezzo30
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaEvasa30Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaEvasa30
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStato
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaFatturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaFattura
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaFattura1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaFattura1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaFattura2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaFattura2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaFattura3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaFattura3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaFattura4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaFattura4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaFattura5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaFattura5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaFattura6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaFattura6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaFattura7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaFattura7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaFattura8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaFattura8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaFattura9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaFattura9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaFattura10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaFattura10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaFattura11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaFattura11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaFattura12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaFattura12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaFattura13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaFattura13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaFattura14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaFattura14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaFattura15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaFattura15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaFattura16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaFattura16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaFattura17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaFattura17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaFattura18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaFattura18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaFattura19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaFattura19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaFattura20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaFattura20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaFattura21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaFattura21
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaFattura22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaFattura22
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaFattura23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaFattura23
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaFattura24Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaFattura24
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaFattura25Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaFattura25
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaFattura26Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaFattura26
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaFattura27Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaFattura27
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaFattura28Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaFattura28
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaFattura29Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaFattura29
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtaFattura30Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaFattura30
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As DocumentoD_TagliaColoreRow
            Get
                Return CType(Me.Rows(index),DocumentoD_TagliaColoreRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDocumentoD_TagliaColoreRow(ByVal row As DocumentoD_TagliaColoreRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
End Namespace
