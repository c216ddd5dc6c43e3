Option Strict Off
Option Explicit On

Namespace ContactNet
Partial Public Class ContactNetDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DocumentoD_TagliaColoreRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrezzo19Null() As Boolean
            Return Me.IsNull(Me.tableDocumentoD_TagliaColore.Prezzo19Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrezzo19Null()
            Me(Me.tableDocumentoD_TagliaColore.Prezzo19Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaEvasa19Null() As Boolean
            Return Me.IsNull(Me.tableDocumentoD_TagliaColore.QtaEvasa19Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaEvasa19Null()
            Me(Me.tableDocumentoD_TagliaColore.QtaEvasa19Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQta20Null() As Boolean
            Return Me.IsNull(Me.tableDocumentoD_TagliaColore.Qta20Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQta20Null()
            Me(Me.tableDocumentoD_TagliaColore.Qta20Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrezzo20Null() As Boolean
            Return Me.IsNull(Me.tableDocumentoD_TagliaColore.Prezzo20Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrezzo20Null()
            Me(Me.tableDocumentoD_TagliaColore.Prezzo20Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaEvasa20Null() As Boolean
            Return Me.IsNull(Me.tableDocumentoD_TagliaColore.QtaEvasa20Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaEvasa20Null()
            Me(Me.tableDocumentoD_TagliaColore.QtaEvasa20Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQta21Null() As Boolean
            Return Me.IsNull(Me.tableDocumentoD_TagliaColore.Qta21Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQta21Null()
            Me(Me.tableDocumentoD_TagliaColore.Qta21Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrezzo21Null() As Boolean
            Return Me.IsNull(Me.tableDocumentoD_TagliaColore.Prezzo21Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrezzo21Null()
            Me(Me.tableDocumentoD_TagliaColore.Prezzo21Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaEvasa21Null() As Boolean
            Return Me.IsNull(Me.tableDocumentoD_TagliaColore.QtaEvasa21Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaEvasa21Null()
            Me(Me.tableDocumentoD_TagliaColore.QtaEvasa21Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQta22Null() As Boolean
            Return Me.IsNull(Me.tableDocumentoD_TagliaColore.Qta22Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQta22Null()
            Me(Me.tableDocumentoD_TagliaColore.Qta22Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrezzo22Null() As Boolean
            Return Me.IsNull(Me.tableDocumentoD_TagliaColore.Prezzo22Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrezzo22Null()
            Me(Me.tableDocumentoD_TagliaColore.Prezzo22Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaEvasa22Null() As Boolean
            Return Me.IsNull(Me.tableDocumentoD_TagliaColore.QtaEvasa22Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaEvasa22Null()
            Me(Me.tableDocumentoD_TagliaColore.QtaEvasa22Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQta23Null() As Boolean
            Return Me.IsNull(Me.tableDocumentoD_TagliaColore.Qta23Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQta23Null()
            Me(Me.tableDocumentoD_TagliaColore.Qta23Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrezzo23Null() As Boolean
            Return Me.IsNull(Me.tableDocumentoD_TagliaColore.Prezzo23Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrezzo23Null()
            Me(Me.tableDocumentoD_TagliaColore.Prezzo23Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaEvasa23Null() As Boolean
            Return Me.IsNull(Me.tableDocumentoD_TagliaColore.QtaEvasa23Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaEvasa23Null()
            Me(Me.tableDocumentoD_TagliaColore.QtaEvasa23Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQta24Null() As Boolean
            Return Me.IsNull(Me.tableDocumentoD_TagliaColore.Qta24Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQta24Null()
            Me(Me.tableDocumentoD_TagliaColore.Qta24Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrezzo24Null() As Boolean
            Return Me.IsNull(Me.tableDocumentoD_TagliaColore.Prezzo24Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrezzo24Null()
            Me(Me.tableDocumentoD_TagliaColore.Prezzo24Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaEvasa24Null() As Boolean
            Return Me.IsNull(Me.tableDocumentoD_TagliaColore.QtaEvasa24Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaEvasa24Null()
            Me(Me.tableDocumentoD_TagliaColore.QtaEvasa24Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQta25Null() As Boolean
            Return Me.IsNull(Me.tableDocumentoD_TagliaColore.Qta25Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQta25Null()
            Me(Me.tableDocumentoD_TagliaColore.Qta25Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrezzo25Null() As Boolean
            Return Me.IsNull(Me.tableDocumentoD_TagliaColore.Prezzo25Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrezzo25Null()
            Me(Me.tableDocumentoD_TagliaColore.Prezzo25Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaEvasa25Null() As Boolean
            Return Me.IsNull(Me.tableDocumentoD_TagliaColore.QtaEvasa25Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaEvasa25Null()
            Me(Me.tableDocumentoD_TagliaColore.QtaEvasa25Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQta26Null() As Boolean
            Return Me.IsNull(Me.tableDocumentoD_TagliaColore.Qta26Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQta26Null()
            Me(Me.tableDocumentoD_TagliaColore.Qta26Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrezzo26Null() As Boolean
            Return Me.IsNull(Me.tableDocumentoD_TagliaColore.Prezzo26Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrezzo26Null()
            Me(Me.tableDocumentoD_TagliaColore.Prezzo26Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaEvasa26Null() As Boolean
            Return Me.IsNull(Me.tableDocumentoD_TagliaColore.QtaEvasa26Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaEvasa26Null()
            Me(Me.tableDocumentoD_TagliaColore.QtaEvasa26Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQta27Null() As Boolean
            Return Me.IsNull(Me.tableDocumentoD_TagliaColore.Qta27Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQta27Null()
            Me(Me.tableDocumentoD_TagliaColore.Qta27Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrezzo27Null() As Boolean
            Return Me.IsNull(Me.tableDocumentoD_TagliaColore.Prezzo27Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrezzo27Null()
            Me(Me.tableDocumentoD_TagliaColore.Prezzo27Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaEvasa27Null() As Boolean
            Return Me.IsNull(Me.tableDocumentoD_TagliaColore.QtaEvasa27Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaEvasa27Null()
            Me(Me.tableDocumentoD_TagliaColore.QtaEvasa27Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQta28Null() As Boolean
            Return Me.IsNull(Me.tableDocumentoD_TagliaColore.Qta28Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQta28Null()
            Me(Me.tableDocumentoD_TagliaColore.Qta28Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrezzo28Null() As Boolean
            Return Me.IsNull(Me.tableDocumentoD_TagliaColore.Prezzo28Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrezzo28Null()
            Me(Me.tableDocumentoD_TagliaColore.Prezzo28Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaEvasa28Null() As Boolean
            Return Me.IsNull(Me.tableDocumentoD_TagliaColore.QtaEvasa28Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaEvasa28Null()
            Me(Me.tableDocumentoD_TagliaColore.QtaEvasa28Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQta29Null() As Boolean
            Return Me.IsNull(Me.tableDocumentoD_TagliaColore.Qta29Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQta29Null()
            Me(Me.tableDocumentoD_TagliaColore.Qta29Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrezzo29Null() As Boolean
            Return Me.IsNull(Me.tableDocumentoD_TagliaColore.Prezzo29Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrezzo29Null()
            Me(Me.tableDocumentoD_TagliaColore.Prezzo29Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaEvasa29Null() As Boolean
            Return Me.IsNull(Me.tableDocumentoD_TagliaColore.QtaEvasa29Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaEvasa29Null()
            Me(Me.tableDocumentoD_TagliaColore.QtaEvasa29Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQta30Null() As Boolean
            Return Me.IsNull(Me.tableDocumentoD_TagliaColore.Qta30Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQta30Null()
            Me(Me.tableDocumentoD_TagliaColore.Qta30Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrezzo30Null() As Boolean
            Return Me.IsNull(Me.tableDocumentoD_TagliaColore.Prezzo30Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrezzo30Null()
            Me(Me.tableDocumentoD_TagliaColore.Prezzo30Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaEvasa30Null() As Boolean
            Return Me.IsNull(Me.tableDocumentoD_TagliaColore.QtaEvasa30Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaEvasa30Null()
            Me(Me.tableDocumentoD_TagliaColore.QtaEvasa30Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDtaModNull() As Boolean
            Return Me.IsNull(Me.tableDocumentoD_TagliaColore.DtaModColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDtaModNull()
            Me(Me.tableDocumentoD_TagliaColore.DtaModColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatoNull() As Boolean
            Return Me.IsNull(Me.tableDocumentoD_TagliaColore.StatoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatoNull()
            Me(Me.tableDocumentoD_TagliaColore.StatoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaFatturaNull() As Boolean
            Return Me.IsNull(Me.tableDocumentoD_TagliaColore.QtaFatturaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaFatturaNull()
            Me(Me.tableDocumentoD_TagliaColore.QtaFatturaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaFattura1Null() As Boolean
            Return Me.IsNull(Me.tableDocumentoD_TagliaColore.QtaFattura1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaFattura1Null()
            Me(Me.tableDocumentoD_TagliaColore.QtaFattura1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaFattura2Null() As Boolean
            Return Me.IsNull(Me.tableDocumentoD_TagliaColore.QtaFattura2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaFattura2Null()
            Me(Me.tableDocumentoD_TagliaColore.QtaFattura2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaFattura3Null() As Boolean
            Return Me.IsNull(Me.tableDocumentoD_TagliaColore.QtaFattura3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaFattura3Null()
            Me(Me.tableDocumentoD_TagliaColore.QtaFattura3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaFattura4Null() As Boolean
            Return Me.IsNull(Me.tableDocumentoD_TagliaColore.QtaFattura4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaFattura4Null()
            Me(Me.tableDocumentoD_TagliaColore.QtaFattura4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaFattura5Null() As Boolean
            Return Me.IsNull(Me.tableDocumentoD_TagliaColore.QtaFattura5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaFattura5Null()
            Me(Me.tableDocumentoD_TagliaColore.QtaFattura5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaFattura6Null() As Boolean
            Return Me.IsNull(Me.tableDocumentoD_TagliaColore.QtaFattura6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaFattura6Null()
            Me(Me.tableDocumentoD_TagliaColore.QtaFattura6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaFattura7Null() As Boolean
            Return Me.IsNull(Me.tableDocumentoD_TagliaColore.QtaFattura7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaFattura7Null()
            Me(Me.tableDocumentoD_TagliaColore.QtaFattura7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaFattura8Null() As Boolean
            Return Me.IsNull(Me.tableDocumentoD_TagliaColore.QtaFattura8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaFattura8Null()
            Me(Me.tableDocumentoD_TagliaColore.QtaFattura8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaFattura9Null() As Boolean
            Return Me.IsNull(Me.tableDocumentoD_TagliaColore.QtaFattura9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaFattura9Null()
            Me(Me.tableDocumentoD_TagliaColore.QtaFattura9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaFattura10Null() As Boolean
            Return Me.IsNull(Me.tableDocumentoD_TagliaColore.QtaFattura10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaFattura10Null()
            Me(Me.tableDocumentoD_TagliaColore.QtaFattura10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaFattura11Null() As Boolean
            Return Me.IsNull(Me.tableDocumentoD_TagliaColore.QtaFattura11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaFattura11Null()
            Me(Me.tableDocumentoD_TagliaColore.QtaFattura11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaFattura12Null() As Boolean
            Return Me.IsNull(Me.tableDocumentoD_TagliaColore.QtaFattura12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaFattura12Null()
            Me(Me.tableDocumentoD_TagliaColore.QtaFattura12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaFattura13Null() As Boolean
            Return Me.IsNull(Me.tableDocumentoD_TagliaColore.QtaFattura13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaFattura13Null()
            Me(Me.tableDocumentoD_TagliaColore.QtaFattura13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaFattura14Null() As Boolean
            Return Me.IsNull(Me.tableDocumentoD_TagliaColore.QtaFattura14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaFattura14Null()
            Me(Me.tableDocumentoD_TagliaColore.QtaFattura14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaFattura15Null() As Boolean
            Return Me.IsNull(Me.tableDocumentoD_TagliaColore.QtaFattura15Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaFattura15Null()
            Me(Me.tableDocumentoD_TagliaColore.QtaFattura15Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaFattura16Null() As Boolean
            Return Me.IsNull(Me.tableDocumentoD_TagliaColore.QtaFattura16Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaFattura16Null()
            Me(Me.tableDocumentoD_TagliaColore.QtaFattura16Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaFattura17Null() As Boolean
            Return Me.IsNull(Me.tableDocumentoD_TagliaColore.QtaFattura17Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaFattura17Null()
            Me(Me.tableDocumentoD_TagliaColore.QtaFattura17Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaFattura18Null() As Boolean
            Return Me.IsNull(Me.tableDocumentoD_TagliaColore.QtaFattura18Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaFattura18Null()
            Me(Me.tableDocumentoD_TagliaColore.QtaFattura18Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaFattura19Null() As Boolean
            Return Me.IsNull(Me.tableDocumentoD_TagliaColore.QtaFattura19Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaFattura19Null()
            Me(Me.tableDocumentoD_TagliaColore.QtaFattura19Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaFattura20Null() As Boolean
            Return Me.IsNull(Me.tableDocumentoD_TagliaColore.QtaFattura20Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaFattura20Null()
            Me(Me.tableDocumentoD_TagliaColore.QtaFattura20Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaFattura21Null() As Boolean
            Return Me.IsNull(Me.tableDocumentoD_TagliaColore.QtaFattura21Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaFattura21Null()
            Me(Me.tableDocumentoD_TagliaColore.QtaFattura21Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaFattura22Null() As Boolean
            Return Me.IsNull(Me.tableDocumentoD_TagliaColore.QtaFattura22Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaFattura22Null()
            Me(Me.tableDocumentoD_TagliaColore.QtaFattura22Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaFattura23Null() As Boolean
            Return Me.IsNull(Me.tableDocumentoD_TagliaColore.QtaFattura23Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaFattura23Null()
            Me(Me.tableDocumentoD_TagliaColore.QtaFattura23Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaFattura24Null() As Boolean
            Return Me.IsNull(Me.tableDocumentoD_TagliaColore.QtaFattura24Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaFattura24Null()
            Me(Me.tableDocumentoD_TagliaColore.QtaFattura24Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaFattura25Null() As Boolean
            Return Me.IsNull(Me.tableDocumentoD_TagliaColore.QtaFattura25Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaFattura25Null()
            Me(Me.tableDocumentoD_TagliaColore.QtaFattura25Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaFattura26Null() As Boolean
            Return Me.IsNull(Me.tableDocumentoD_TagliaColore.QtaFattura26Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaFattura26Null()
            Me(Me.tableDocumentoD_TagliaColore.QtaFattura26Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaFattura27Null() As Boolean
            Return Me.IsNull(Me.tableDocumentoD_TagliaColore.QtaFattura27Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaFattura27Null()
            Me(Me.tableDocumentoD_TagliaColore.QtaFattura27Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaFattura28Null() As Boolean
            Return Me.IsNull(Me.tableDocumentoD_TagliaColore.QtaFattura28Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaFattura28Null()
            Me(Me.tableDocumentoD_TagliaColore.QtaFattura28Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaFattura29Null() As Boolean
            Return Me.IsNull(Me.tableDocumentoD_TagliaColore.QtaFattura29Column)
        End Function
        
    End Class
    
End Class
End Namespace
