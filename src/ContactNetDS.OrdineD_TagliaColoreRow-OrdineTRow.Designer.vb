Namespace ContactNet
Partial Public Class ContactNetDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class OrdineD_TagliaColoreRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQta17Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.Qta17Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQta17Null()
            Me(Me.tableOrdineD_TagliaColore.Qta17Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrezzo17Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.Prezzo17Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrezzo17Null()
            Me(Me.tableOrdineD_TagliaColore.Prezzo17Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaEvasa17Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.QtaEvasa17Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaEvasa17Null()
            Me(Me.tableOrdineD_TagliaColore.QtaEvasa17Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQta18Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.Qta18Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQta18Null()
            Me(Me.tableOrdineD_TagliaColore.Qta18Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrezzo18Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.Prezzo18Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrezzo18Null()
            Me(Me.tableOrdineD_TagliaColore.Prezzo18Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaEvasa18Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.QtaEvasa18Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaEvasa18Null()
            Me(Me.tableOrdineD_TagliaColore.QtaEvasa18Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQta19Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.Qta19Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQta19Null()
            Me(Me.tableOrdineD_TagliaColore.Qta19Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrezzo19Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.Prezzo19Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrezzo19Null()
            Me(Me.tableOrdineD_TagliaColore.Prezzo19Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaEvasa19Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.QtaEvasa19Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaEvasa19Null()
            Me(Me.tableOrdineD_TagliaColore.QtaEvasa19Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQta20Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.Qta20Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQta20Null()
            Me(Me.tableOrdineD_TagliaColore.Qta20Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrezzo20Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.Prezzo20Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrezzo20Null()
            Me(Me.tableOrdineD_TagliaColore.Prezzo20Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaEvasa20Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.QtaEvasa20Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaEvasa20Null()
            Me(Me.tableOrdineD_TagliaColore.QtaEvasa20Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQta21Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.Qta21Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQta21Null()
            Me(Me.tableOrdineD_TagliaColore.Qta21Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrezzo21Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.Prezzo21Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrezzo21Null()
            Me(Me.tableOrdineD_TagliaColore.Prezzo21Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaEvasa21Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.QtaEvasa21Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaEvasa21Null()
            Me(Me.tableOrdineD_TagliaColore.QtaEvasa21Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQta22Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.Qta22Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQta22Null()
            Me(Me.tableOrdineD_TagliaColore.Qta22Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrezzo22Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.Prezzo22Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrezzo22Null()
            Me(Me.tableOrdineD_TagliaColore.Prezzo22Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaEvasa22Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.QtaEvasa22Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaEvasa22Null()
            Me(Me.tableOrdineD_TagliaColore.QtaEvasa22Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQta23Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.Qta23Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQta23Null()
            Me(Me.tableOrdineD_TagliaColore.Qta23Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrezzo23Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.Prezzo23Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrezzo23Null()
            Me(Me.tableOrdineD_TagliaColore.Prezzo23Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaEvasa23Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.QtaEvasa23Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaEvasa23Null()
            Me(Me.tableOrdineD_TagliaColore.QtaEvasa23Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQta24Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.Qta24Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQta24Null()
            Me(Me.tableOrdineD_TagliaColore.Qta24Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrezzo24Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.Prezzo24Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrezzo24Null()
            Me(Me.tableOrdineD_TagliaColore.Prezzo24Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaEvasa24Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.QtaEvasa24Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaEvasa24Null()
            Me(Me.tableOrdineD_TagliaColore.QtaEvasa24Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQta25Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.Qta25Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQta25Null()
            Me(Me.tableOrdineD_TagliaColore.Qta25Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrezzo25Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.Prezzo25Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrezzo25Null()
            Me(Me.tableOrdineD_TagliaColore.Prezzo25Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaEvasa25Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.QtaEvasa25Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaEvasa25Null()
            Me(Me.tableOrdineD_TagliaColore.QtaEvasa25Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQta26Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.Qta26Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQta26Null()
            Me(Me.tableOrdineD_TagliaColore.Qta26Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrezzo26Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.Prezzo26Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrezzo26Null()
            Me(Me.tableOrdineD_TagliaColore.Prezzo26Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaEvasa26Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.QtaEvasa26Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaEvasa26Null()
            Me(Me.tableOrdineD_TagliaColore.QtaEvasa26Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQta27Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.Qta27Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQta27Null()
            Me(Me.tableOrdineD_TagliaColore.Qta27Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrezzo27Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.Prezzo27Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrezzo27Null()
            Me(Me.tableOrdineD_TagliaColore.Prezzo27Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaEvasa27Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.QtaEvasa27Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaEvasa27Null()
            Me(Me.tableOrdineD_TagliaColore.QtaEvasa27Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQta28Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.Qta28Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQta28Null()
            Me(Me.tableOrdineD_TagliaColore.Qta28Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrezzo28Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.Prezzo28Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrezzo28Null()
            Me(Me.tableOrdineD_TagliaColore.Prezzo28Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaEvasa28Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.QtaEvasa28Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaEvasa28Null()
            Me(Me.tableOrdineD_TagliaColore.QtaEvasa28Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQta29Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.Qta29Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQta29Null()
            Me(Me.tableOrdineD_TagliaColore.Qta29Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaEvasa29Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.QtaEvasa29Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaEvasa29Null()
            Me(Me.tableOrdineD_TagliaColore.QtaEvasa29Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQta30Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.Qta30Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQta30Null()
            Me(Me.tableOrdineD_TagliaColore.Qta30Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrezzo30Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.Prezzo30Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrezzo30Null()
            Me(Me.tableOrdineD_TagliaColore.Prezzo30Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaEvasa30Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.QtaEvasa30Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaEvasa30Null()
            Me(Me.tableOrdineD_TagliaColore.QtaEvasa30Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDtaModNull() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.DtaModColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDtaModNull()
            Me(Me.tableOrdineD_TagliaColore.DtaModColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatoNull() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.StatoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatoNull()
            Me(Me.tableOrdineD_TagliaColore.StatoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrezzo29Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.Prezzo29Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrezzo29Null()
            Me(Me.tableOrdineD_TagliaColore.Prezzo29Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGroupInsNull() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.GroupInsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGroupInsNull()
            Me(Me.tableOrdineD_TagliaColore.GroupInsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserInsNull() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.UserInsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserInsNull()
            Me(Me.tableOrdineD_TagliaColore.UserInsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGroupModNull() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.GroupModColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGroupModNull()
            Me(Me.tableOrdineD_TagliaColore.GroupModColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserModNull() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.UserModColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserModNull()
            Me(Me.tableOrdineD_TagliaColore.UserModColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsChiaveColoreNull() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.ChiaveColoreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetChiaveColoreNull()
            Me(Me.tableOrdineD_TagliaColore.ChiaveColoreColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class OrdineTRow
        Inherits Global.System.Data.DataRow
        
        Private tableOrdineT As OrdineTDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOrdineT = CType(Me.Table,OrdineTDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumeroOrdineT() As String
            Get
                Return CType(Me(Me.tableOrdineT.NumeroOrdineTColumn),String)
            End Get
            Set
                Me(Me.tableOrdineT.NumeroOrdineTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Data() As Date
            Get
                Try 
                    Return CType(Me(Me.tableOrdineT.DataColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Data' nella tabella 'OrdineT' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineT.DataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AnnoStagione() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdineT.AnnoStagioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnnoStagione' nella tabella 'OrdineT' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineT.AnnoStagioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tipo() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdineT.TipoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Tipo' nella tabella 'OrdineT' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineT.TipoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Causale() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdineT.CausaleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Causale' nella tabella 'OrdineT' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineT.CausaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDAnagrafica() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableOrdineT.IDAnagraficaColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IDAnagrafica' nella tabella 'OrdineT' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineT.IDAnagraficaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StatoOrdine() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdineT.StatoOrdineColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'StatoOrdine' nella tabella 'OrdineT' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineT.StatoOrdineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StatoEvasione() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdineT.StatoEvasioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'StatoEvasione' nella tabella 'OrdineT' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineT.StatoEvasioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Agente() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdineT.AgenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Agente' nella tabella 'OrdineT' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineT.AgenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Provvigione() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineT.ProvvigioneColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Provvigione' nella tabella 'OrdineT' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineT.ProvvigioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubAgente() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdineT.SubAgenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SubAgente' nella tabella 'OrdineT' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineT.SubAgenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubAgente_Provv() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineT.SubAgente_ProvvColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SubAgente_Provv' nella tabella 'OrdineT' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineT.SubAgente_ProvvColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
