Option Strict Off
Option Explicit On

Namespace ContactNet
Partial Public Class ContactNetDS
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class OrdineD_TagliaColoreDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
        Public ReadOnly Property Prezzo29Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrezzo29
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
        Public ReadOnly Property ChiaveColoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChiaveColore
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As OrdineD_TagliaColoreRow
            Get
                Return CType(Me.Rows(index),OrdineD_TagliaColoreRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddOrdineD_TagliaColoreRow(ByVal row As OrdineD_TagliaColoreRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddOrdineD_TagliaColoreRow( _
                    ByVal ID As System.Guid,  _
                    ByVal IDRif As System.Guid,  _
                    ByVal NumeroOrdineT As String,  _
                    ByVal Riga As Integer,  _
                    ByVal Sequenza As Integer,  _
                    ByVal Colore As String,  _
                    ByVal DataConsegna As Date,  _
                    ByVal Moltiplicatore As Integer,  _
                    ByVal Qta As Decimal,  _
                    ByVal ValoreLordo As Decimal,  _
                    ByVal ValoreNetto As Decimal,  _
                    ByVal QtaFascia1 As Decimal,  _
                    ByVal QtaFascia2 As Decimal,  _
                    ByVal QtaFascia3 As Decimal,  _
                    ByVal TaglieArticolo As String,  _
                    ByVal TagliaMinArticolo As Integer,  _
                    ByVal TagliaMaxArticolo As Integer,  _
                    ByVal TagliaMaxPrezzo1Articolo As Integer,  _
                    ByVal TagliaMaxPrezzo2Articolo As Integer,  _
                    ByVal TagliaMaxPrezzo3Articolo As Integer,  _
                    ByVal PrezzoFascia1 As Decimal,  _
                    ByVal PrezzoFascia2 As Decimal,  _
                    ByVal PrezzoFascia3 As Decimal,  _
                    ByVal Qta1 As Decimal,  _
                    ByVal Prezzo1 As Decimal,  _
                    ByVal QtaEvasa1 As Decimal,  _
                    ByVal Qta2 As Decimal,  _
                    ByVal Prezzo2 As Decimal,  _
                    ByVal QtaEvasa2 As Decimal,  _
                    ByVal Qta3 As Decimal,  _
                    ByVal Prezzo3 As Decimal,  _
                    ByVal QtaEvasa3 As Decimal,  _
                    ByVal Qta4 As Decimal,  _
                    ByVal Prezzo4 As Decimal,  _
                    ByVal QtaEvasa4 As Decimal,  _
                    ByVal Qta5 As Decimal,  _
                    ByVal Prezzo5 As Decimal,  _
                    ByVal QtaEvasa5 As Decimal,  _
                    ByVal Qta6 As Decimal,  _
                    ByVal Prezzo6 As Decimal,  _
                    ByVal QtaEvasa6 As Decimal,  _
                    ByVal Qta7 As Decimal,  _
                    ByVal Prezzo7 As Decimal,  _
                    ByVal QtaEvasa7 As Decimal,  _
                    ByVal Qta8 As Decimal,  _
                    ByVal Prezzo8 As Decimal,  _
                    ByVal QtaEvasa8 As Decimal,  _
                    ByVal Qta9 As Decimal,  _
                    ByVal Prezzo9 As Decimal,  _
                    ByVal QtaEvasa9 As Decimal,  _
                    ByVal Qta10 As Decimal,  _
                    ByVal Prezzo10 As Decimal,  _
                    ByVal QtaEvasa10 As Decimal,  _
                    ByVal Qta11 As Decimal,  _
                    ByVal Prezzo11 As Decimal,  _
                    ByVal QtaEvasa11 As Decimal,  _
                    ByVal Qta12 As Decimal,  _
                    ByVal Prezzo12 As Decimal,  _
                    ByVal QtaEvasa12 As Decimal,  _
                    ByVal Qta13 As Decimal,  _
                    ByVal Prezzo13 As Decimal,  _
                    ByVal QtaEvasa13 As Decimal,  _
                    ByVal Qta14 As Decimal,  _
                    ByVal Prezzo14 As Decimal,  _
                    ByVal QtaEvasa14 As Decimal,  _
                    ByVal Qta15 As Decimal,  _
                    ByVal Prezzo15 As Decimal,  _
                    ByVal QtaEvasa15 As Decimal,  _
                    ByVal Qta16 As Decimal,  _
                    ByVal Prezzo16 As Decimal,  _
                    ByVal QtaEvasa16 As Decimal,  _
                    ByVal Qta17 As Decimal,  _
                    ByVal Prezzo17 As Decimal,  _
                    ByVal QtaEvasa17 As Decimal,  _
                    ByVal Qta18 As Decimal,  _
                    ByVal Prezzo18 As Decimal,  _
                    ByVal QtaEvasa18 As Decimal,  _
                    ByVal Qta19 As Decimal,  _
                    ByVal Prezzo19 As Decimal,  _
                    ByVal QtaEvasa19 As Decimal,  _
                    ByVal Qta20 As Decimal,  _
                    ByVal Prezzo20 As Decimal,  _
                    ByVal QtaEvasa20 As Decimal,  _
                    ByVal Qta21 As Decimal,  _
                    ByVal Prezzo21 As Decimal,  _
                    ByVal QtaEvasa21 As Decimal,  _
                    ByVal Qta22 As Decimal,  _
                    ByVal Prezzo22 As Decimal,  _
                    ByVal QtaEvasa22 As Decimal,  _
                    ByVal Qta23 As Decimal,  _
                    ByVal Prezzo23 As Decimal,  _
                    ByVal QtaEvasa23 As Decimal,  _
                    ByVal Qta24 As Decimal,  _
                    ByVal Prezzo24 As Decimal,  _
                    ByVal QtaEvasa24 As Decimal,  _
                    ByVal Qta25 As Decimal,  _
                    ByVal Prezzo25 As Decimal,  _
                    ByVal QtaEvasa25 As Decimal,  _
                    ByVal Qta26 As Decimal,  _
                    ByVal Prezzo26 As Decimal,  _
                    ByVal QtaEvasa26 As Decimal,  _
                    ByVal Qta27 As Decimal,  _
                    ByVal Prezzo27 As Decimal,  _
                    ByVal QtaEvasa27 As Decimal,  _
                    ByVal Qta28 As Decimal,  _
                    ByVal Prezzo28 As Decimal,  _
                    ByVal QtaEvasa28 As Decimal,  _
                    ByVal Qta29 As Decimal,  _
                    ByVal QtaEvasa29 As Decimal,  _
                    ByVal Qta30 As Decimal,  _
                    ByVal Prezzo30 As Decimal,  _
                    ByVal QtaEvasa30 As Decimal,  _
                    ByVal DtaIns As Date,  _
                    ByVal DtaMod As Date,  _
                    ByVal Stato As String,  _
                    ByVal Prezzo29 As Decimal,  _
                    ByVal GroupIns As Integer,  _
                    ByVal UserIns As String,  _
                    ByVal GroupMod As Integer,  _
                    ByVal UserMod As String,  _
                    ByVal ChiaveColore As String) As OrdineD_TagliaColoreRow
            Dim rowOrdineD_TagliaColoreRow As OrdineD_TagliaColoreRow = CType(Me.NewRow,OrdineD_TagliaColoreRow)
            Dim columnValuesArray() As Object = New Object() {ID, IDRif, NumeroOrdineT, Riga, Sequenza, Colore, DataConsegna, Moltiplicatore, Qta, ValoreLordo, ValoreNetto, QtaFascia1, QtaFascia2, QtaFascia3, TaglieArticolo, TagliaMinArticolo, TagliaMaxArticolo, TagliaMaxPrezzo1Articolo, TagliaMaxPrezzo2Articolo, TagliaMaxPrezzo3Articolo, PrezzoFascia1, PrezzoFascia2, PrezzoFascia3, Qta1, Prezzo1, QtaEvasa1, Qta2, Prezzo2, QtaEvasa2, Qta3, Prezzo3, QtaEvasa3, Qta4, Prezzo4, QtaEvasa4, Qta5, Prezzo5, QtaEvasa5, Qta6, Prezzo6, QtaEvasa6, Qta7, Prezzo7, QtaEvasa7, Qta8, Prezzo8, QtaEvasa8, Qta9, Prezzo9, QtaEvasa9, Qta10, Prezzo10, QtaEvasa10, Qta11, Prezzo11, QtaEvasa11, Qta12, Prezzo12, QtaEvasa12, Qta13, Prezzo13, QtaEvasa13, Qta14, Prezzo14, QtaEvasa14, Qta15, Prezzo15, QtaEvasa15, Qta16, Prezzo16, QtaEvasa16, Qta17, Prezzo17, QtaEvasa17, Qta18, Prezzo18, QtaEvasa18, Qta19, Prezzo19, QtaEvasa19, Qta20, Prezzo20, QtaEvasa20, Qta21, Prezzo21, QtaEvasa21, Qta22, Prezzo22, QtaEvasa22, Qta23, Prezzo23, QtaEvasa23, Qta24, Prezzo24, QtaEvasa24, Qta25, Prezzo25, QtaEvasa25, Qta26, Prezzo26, QtaEvasa26, Qta27, Prezzo27, QtaEvasa27, Qta28, Prezzo28, QtaEvasa28, Qta29, QtaEvasa29, Qta30, Prezzo30, QtaEvasa30, DtaIns, DtaMod, Stato, Prezzo29, GroupIns, UserIns, GroupMod, UserMod, ChiaveColore}
            rowOrdineD_TagliaColoreRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowOrdineD_TagliaColoreRow)
            Return rowOrdineD_TagliaColoreRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByNumeroOrdineTRiga(ByVal NumeroOrdineT As String, ByVal Riga As Integer) As OrdineD_TagliaColoreRow
            Return CType(Me.Rows.Find(New Object() {NumeroOrdineT, Riga}),OrdineD_TagliaColoreRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As OrdineD_TagliaColoreDataTable = CType(MyBase.Clone,OrdineD_TagliaColoreDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New OrdineD_TagliaColoreDataTable()
        End Function
        
    End Class
    
End Class
End Namespace
