Option Strict Off
Option Explicit On

Namespace ContactNet
Partial Public Class ContactNetDS
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class CausaleMagazzinoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Magazzino() As String
            Get
                Try 
                    Return CType(Me(Me.tableCausaleMagazzino.MagazzinoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Magazzino' nella tabella 'CausaleMagazzino' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCausaleMagazzino.MagazzinoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserIns() As String
            Get
                Return CType(Me(Me.tableCausaleMagazzino.UserInsColumn),String)
            End Get
            Set
                Me(Me.tableCausaleMagazzino.UserInsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DtaIns() As Date
            Get
                Return CType(Me(Me.tableCausaleMagazzino.DtaInsColumn),Date)
            End Get
            Set
                Me(Me.tableCausaleMagazzino.DtaInsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserMod() As String
            Get
                Try 
                    Return CType(Me(Me.tableCausaleMagazzino.UserModColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'UserMod' nella tabella 'CausaleMagazzino' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCausaleMagazzino.UserModColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DtaMod() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCausaleMagazzino.DtaModColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DtaMod' nella tabella 'CausaleMagazzino' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCausaleMagazzino.DtaModColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsControparteNull() As Boolean
            Return Me.IsNull(Me.tableCausaleMagazzino.ControparteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetControparteNull()
            Me(Me.tableCausaleMagazzino.ControparteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCausaleCollegataNull() As Boolean
            Return Me.IsNull(Me.tableCausaleMagazzino.CausaleCollegataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCausaleCollegataNull()
            Me(Me.tableCausaleMagazzino.CausaleCollegataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipoCausaleNull() As Boolean
            Return Me.IsNull(Me.tableCausaleMagazzino.TipoCausaleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipoCausaleNull()
            Me(Me.tableCausaleMagazzino.TipoCausaleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMagazzinoNull() As Boolean
            Return Me.IsNull(Me.tableCausaleMagazzino.MagazzinoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMagazzinoNull()
            Me(Me.tableCausaleMagazzino.MagazzinoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserModNull() As Boolean
            Return Me.IsNull(Me.tableCausaleMagazzino.UserModColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserModNull()
            Me(Me.tableCausaleMagazzino.UserModColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDtaModNull() As Boolean
            Return Me.IsNull(Me.tableCausaleMagazzino.DtaModColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDtaModNull()
            Me(Me.tableCausaleMagazzino.DtaModColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TipoDocumentoRow
        Inherits Global.System.Data.DataRow
        
        Private tableTipoDocumento As TipoDocumentoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTipoDocumento = CType(Me.Table,TipoDocumentoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableTipoDocumento.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableTipoDocumento.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codice() As String
            Get
                Return CType(Me(Me.tableTipoDocumento.CodiceColumn),String)
            End Get
            Set
                Me(Me.tableTipoDocumento.CodiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descrizione() As String
            Get
                Return CType(Me(Me.tableTipoDocumento.DescrizioneColumn),String)
            End Get
            Set
                Me(Me.tableTipoDocumento.DescrizioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StatoDefault() As String
            Get
                Try 
                    Return CType(Me(Me.tableTipoDocumento.StatoDefaultColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'StatoDefault' nella tabella 'TipoDocumento' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTipoDocumento.StatoDefaultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Magazzino1Default() As String
            Get
                Try 
                    Return CType(Me(Me.tableTipoDocumento.Magazzino1DefaultColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Magazzino1Default' nella tabella 'TipoDocumento' è"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTipoDocumento.Magazzino1DefaultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Magazzino2Default() As String
            Get
                Try 
                    Return CType(Me(Me.tableTipoDocumento.Magazzino2DefaultColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Magazzino2Default' nella tabella 'TipoDocumento' è"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTipoDocumento.Magazzino2DefaultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Causale1Default() As String
            Get
                Try 
                    Return CType(Me(Me.tableTipoDocumento.Causale1DefaultColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Causale1Default' nella tabella 'TipoDocumento' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTipoDocumento.Causale1DefaultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Causale2Default() As String
            Get
                Try 
                    Return CType(Me(Me.tableTipoDocumento.Causale2DefaultColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Causale2Default' nella tabella 'TipoDocumento' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTipoDocumento.Causale2DefaultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AnagraficaDefault() As String
            Get
                Try 
                    Return CType(Me(Me.tableTipoDocumento.AnagraficaDefaultColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnagraficaDefault' nella tabella 'TipoDocumento' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTipoDocumento.AnagraficaDefaultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImportListePrelievo() As Boolean
            Get
                Return CType(Me(Me.tableTipoDocumento.ImportListePrelievoColumn),Boolean)
            End Get
            Set
                Me(Me.tableTipoDocumento.ImportListePrelievoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImportListeAcquisto() As Boolean
            Get
                Return CType(Me(Me.tableTipoDocumento.ImportListeAcquistoColumn),Boolean)
            End Get
            Set
                Me(Me.tableTipoDocumento.ImportListeAcquistoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImportAltriDocumenti() As Boolean
            Get
                Return CType(Me(Me.tableTipoDocumento.ImportAltriDocumentiColumn),Boolean)
            End Get
            Set
                Me(Me.tableTipoDocumento.ImportAltriDocumentiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EvasioneDocumenti() As Boolean
            Get
                Return CType(Me(Me.tableTipoDocumento.EvasioneDocumentiColumn),Boolean)
            End Get
            Set
                Me(Me.tableTipoDocumento.EvasioneDocumentiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ListaControllo() As Boolean
            Get
                Return CType(Me(Me.tableTipoDocumento.ListaControlloColumn),Boolean)
            End Get
            Set
                Me(Me.tableTipoDocumento.ListaControlloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ListaAllocazione() As Boolean
            Get
                Return CType(Me(Me.tableTipoDocumento.ListaAllocazioneColumn),Boolean)
            End Get
            Set
                Me(Me.tableTipoDocumento.ListaAllocazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FiltroAltriDocumenti() As String
            Get
                Return CType(Me(Me.tableTipoDocumento.FiltroAltriDocumentiColumn),String)
            End Get
            Set
                Me(Me.tableTipoDocumento.FiltroAltriDocumentiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ListaMovimentiInterni() As Boolean
            Get
                Return CType(Me(Me.tableTipoDocumento.ListaMovimentiInterniColumn),Boolean)
            End Get
            Set
                Me(Me.tableTipoDocumento.ListaMovimentiInterniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ListaScostamenti() As Boolean
            Get
                Return CType(Me(Me.tableTipoDocumento.ListaScostamentiColumn),Boolean)
            End Get
            Set
                Me(Me.tableTipoDocumento.ListaScostamentiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FiltroEvasioneDocumenti() As String
            Get
                Return CType(Me(Me.tableTipoDocumento.FiltroEvasioneDocumentiColumn),String)
            End Get
            Set
                Me(Me.tableTipoDocumento.FiltroEvasioneDocumentiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NoteObbligatorie() As Boolean
            Get
                Return CType(Me(Me.tableTipoDocumento.NoteObbligatorieColumn),Boolean)
            End Get
            Set
                Me(Me.tableTipoDocumento.NoteObbligatorieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImportMagazzini() As Boolean
            Get
                Return CType(Me(Me.tableTipoDocumento.ImportMagazziniColumn),Boolean)
            End Get
            Set
                Me(Me.tableTipoDocumento.ImportMagazziniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FiltroMagazzini() As String
            Get
                Return CType(Me(Me.tableTipoDocumento.FiltroMagazziniColumn),String)
            End Get
            Set
                Me(Me.tableTipoDocumento.FiltroMagazziniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImportEvasi() As Boolean
            Get
                Return CType(Me(Me.tableTipoDocumento.ImportEvasiColumn),Boolean)
            End Get
            Set
                Me(Me.tableTipoDocumento.ImportEvasiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CausaleTrasporto() As String
            Get
                Return CType(Me(Me.tableTipoDocumento.CausaleTrasportoColumn),String)
            End Get
            Set
                Me(Me.tableTipoDocumento.CausaleTrasportoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Layout() As String
            Get
                Return CType(Me(Me.tableTipoDocumento.LayoutColumn),String)
            End Get
            Set
                Me(Me.tableTipoDocumento.LayoutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserIns() As String
            Get
                Return CType(Me(Me.tableTipoDocumento.UserInsColumn),String)
            End Get
            Set
                Me(Me.tableTipoDocumento.UserInsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DtaIns() As Date
            Get
                Return CType(Me(Me.tableTipoDocumento.DtaInsColumn),Date)
            End Get
            Set
                Me(Me.tableTipoDocumento.DtaInsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserMod() As String
            Get
                Try 
                    Return CType(Me(Me.tableTipoDocumento.UserModColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'UserMod' nella tabella 'TipoDocumento' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTipoDocumento.UserModColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DtaMod() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTipoDocumento.DtaModColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DtaMod' nella tabella 'TipoDocumento' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTipoDocumento.DtaModColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StatoEvasioneDefault() As String
            Get
                Try 
                    Return CType(Me(Me.tableTipoDocumento.StatoEvasioneDefaultColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'StatoEvasioneDefault' nella tabella 'TipoDocumento"& _ 
                            "' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTipoDocumento.StatoEvasioneDefaultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pagamento() As String
            Get
                Return CType(Me(Me.tableTipoDocumento.pagamentoColumn),String)
            End Get
            Set
                Me(Me.tableTipoDocumento.pagamentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sconto1() As Decimal
            Get
                Return CType(Me(Me.tableTipoDocumento.sconto1Column),Decimal)
            End Get
            Set
                Me(Me.tableTipoDocumento.sconto1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sconto2() As Decimal
            Get
                Return CType(Me(Me.tableTipoDocumento.sconto2Column),Decimal)
            End Get
            Set
                Me(Me.tableTipoDocumento.sconto2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sconto3() As Decimal
            Get
                Return CType(Me(Me.tableTipoDocumento.sconto3Column),Decimal)
            End Get
            Set
                Me(Me.tableTipoDocumento.sconto3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sconto4() As Decimal
            Get
                Return CType(Me(Me.tableTipoDocumento.sconto4Column),Decimal)
            End Get
            Set
                Me(Me.tableTipoDocumento.sconto4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property evadiQtaFattura() As Boolean
            Get
                Return CType(Me(Me.tableTipoDocumento.evadiQtaFatturaColumn),Boolean)
            End Get
            Set
                Me(Me.tableTipoDocumento.evadiQtaFatturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatoDefaultNull() As Boolean
            Return Me.IsNull(Me.tableTipoDocumento.StatoDefaultColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatoDefaultNull()
            Me(Me.tableTipoDocumento.StatoDefaultColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMagazzino1DefaultNull() As Boolean
            Return Me.IsNull(Me.tableTipoDocumento.Magazzino1DefaultColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMagazzino1DefaultNull()
            Me(Me.tableTipoDocumento.Magazzino1DefaultColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMagazzino2DefaultNull() As Boolean
            Return Me.IsNull(Me.tableTipoDocumento.Magazzino2DefaultColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMagazzino2DefaultNull()
            Me(Me.tableTipoDocumento.Magazzino2DefaultColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCausale1DefaultNull() As Boolean
            Return Me.IsNull(Me.tableTipoDocumento.Causale1DefaultColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCausale1DefaultNull()
            Me(Me.tableTipoDocumento.Causale1DefaultColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCausale2DefaultNull() As Boolean
            Return Me.IsNull(Me.tableTipoDocumento.Causale2DefaultColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCausale2DefaultNull()
            Me(Me.tableTipoDocumento.Causale2DefaultColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAnagraficaDefaultNull() As Boolean
            Return Me.IsNull(Me.tableTipoDocumento.AnagraficaDefaultColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAnagraficaDefaultNull()
            Me(Me.tableTipoDocumento.AnagraficaDefaultColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserModNull() As Boolean
            Return Me.IsNull(Me.tableTipoDocumento.UserModColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserModNull()
            Me(Me.tableTipoDocumento.UserModColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDtaModNull() As Boolean
            Return Me.IsNull(Me.tableTipoDocumento.DtaModColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDtaModNull()
            Me(Me.tableTipoDocumento.DtaModColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatoEvasioneDefaultNull() As Boolean
            Return Me.IsNull(Me.tableTipoDocumento.StatoEvasioneDefaultColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatoEvasioneDefaultNull()
            Me(Me.tableTipoDocumento.StatoEvasioneDefaultColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ContatoreRow
        Inherits Global.System.Data.DataRow
        
        Private tableContatore As ContatoreDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableContatore = CType(Me.Table,ContatoreDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tipo() As String
            Get
                Return CType(Me(Me.tableContatore.TipoColumn),String)
            End Get
            Set
                Me(Me.tableContatore.TipoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prefisso() As String
            Get
                Return CType(Me(Me.tableContatore.PrefissoColumn),String)
            End Get
            Set
                Me(Me.tableContatore.PrefissoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Contatore() As Integer
            Get
                Return CType(Me(Me.tableContatore.ContatoreColumn),Integer)
            End Get
            Set
                Me(Me.tableContatore.ContatoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Incremento() As Integer
            Get
                Return CType(Me(Me.tableContatore.IncrementoColumn),Integer)
            End Get
            Set
                Me(Me.tableContatore.IncrementoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Formato() As String
            Get
                Return CType(Me(Me.tableContatore.FormatoColumn),String)
            End Get
            Set
                Me(Me.tableContatore.FormatoColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class DocumentoDRow
        Inherits Global.System.Data.DataRow
        
        Private tableDocumentoD As DocumentoDDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDocumentoD = CType(Me.Table,DocumentoDDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableDocumentoD.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableDocumentoD.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumeroDocumentoT() As String
            Get
                Return CType(Me(Me.tableDocumentoD.NumeroDocumentoTColumn),String)
            End Get
            Set
                Me(Me.tableDocumentoD.NumeroDocumentoTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Riga() As Integer
            Get
                Return CType(Me(Me.tableDocumentoD.RigaColumn),Integer)
            End Get
            Set
                Me(Me.tableDocumentoD.RigaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumeroTOrigine() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD.NumeroTOrigineColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NumeroTOrigine' nella tabella 'DocumentoD' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD.NumeroTOrigineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RigaOrigine() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD.RigaOrigineColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'RigaOrigine' nella tabella 'DocumentoD' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD.RigaOrigineColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
