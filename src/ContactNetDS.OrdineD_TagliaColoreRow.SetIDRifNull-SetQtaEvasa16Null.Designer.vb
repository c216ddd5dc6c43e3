Option Strict Off
Option Explicit On

Namespace ContactNet
Partial Public Class ContactNetDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class OrdineD_TagliaColoreRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDRifNull()
            Me(Me.tableOrdineD_TagliaColore.IDRifColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColoreNull() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.ColoreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColoreNull()
            Me(Me.tableOrdineD_TagliaColore.ColoreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDataConsegnaNull() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.DataConsegnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDataConsegnaNull()
            Me(Me.tableOrdineD_TagliaColore.DataConsegnaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMoltiplicatoreNull() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.MoltiplicatoreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMoltiplicatoreNull()
            Me(Me.tableOrdineD_TagliaColore.MoltiplicatoreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaNull() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.QtaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaNull()
            Me(Me.tableOrdineD_TagliaColore.QtaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsValoreLordoNull() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.ValoreLordoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetValoreLordoNull()
            Me(Me.tableOrdineD_TagliaColore.ValoreLordoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsValoreNettoNull() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.ValoreNettoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetValoreNettoNull()
            Me(Me.tableOrdineD_TagliaColore.ValoreNettoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaFascia1Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.QtaFascia1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaFascia1Null()
            Me(Me.tableOrdineD_TagliaColore.QtaFascia1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaFascia2Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.QtaFascia2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaFascia2Null()
            Me(Me.tableOrdineD_TagliaColore.QtaFascia2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaFascia3Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.QtaFascia3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaFascia3Null()
            Me(Me.tableOrdineD_TagliaColore.QtaFascia3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaglieArticoloNull() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.TaglieArticoloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaglieArticoloNull()
            Me(Me.tableOrdineD_TagliaColore.TaglieArticoloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTagliaMinArticoloNull() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.TagliaMinArticoloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTagliaMinArticoloNull()
            Me(Me.tableOrdineD_TagliaColore.TagliaMinArticoloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTagliaMaxArticoloNull() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.TagliaMaxArticoloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTagliaMaxArticoloNull()
            Me(Me.tableOrdineD_TagliaColore.TagliaMaxArticoloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTagliaMaxPrezzo1ArticoloNull() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.TagliaMaxPrezzo1ArticoloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTagliaMaxPrezzo1ArticoloNull()
            Me(Me.tableOrdineD_TagliaColore.TagliaMaxPrezzo1ArticoloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTagliaMaxPrezzo2ArticoloNull() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.TagliaMaxPrezzo2ArticoloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTagliaMaxPrezzo2ArticoloNull()
            Me(Me.tableOrdineD_TagliaColore.TagliaMaxPrezzo2ArticoloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTagliaMaxPrezzo3ArticoloNull() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.TagliaMaxPrezzo3ArticoloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTagliaMaxPrezzo3ArticoloNull()
            Me(Me.tableOrdineD_TagliaColore.TagliaMaxPrezzo3ArticoloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrezzoFascia1Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.PrezzoFascia1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrezzoFascia1Null()
            Me(Me.tableOrdineD_TagliaColore.PrezzoFascia1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrezzoFascia2Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.PrezzoFascia2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrezzoFascia2Null()
            Me(Me.tableOrdineD_TagliaColore.PrezzoFascia2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrezzoFascia3Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.PrezzoFascia3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrezzoFascia3Null()
            Me(Me.tableOrdineD_TagliaColore.PrezzoFascia3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQta1Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.Qta1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQta1Null()
            Me(Me.tableOrdineD_TagliaColore.Qta1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrezzo1Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.Prezzo1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrezzo1Null()
            Me(Me.tableOrdineD_TagliaColore.Prezzo1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaEvasa1Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.QtaEvasa1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaEvasa1Null()
            Me(Me.tableOrdineD_TagliaColore.QtaEvasa1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQta2Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.Qta2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQta2Null()
            Me(Me.tableOrdineD_TagliaColore.Qta2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrezzo2Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.Prezzo2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrezzo2Null()
            Me(Me.tableOrdineD_TagliaColore.Prezzo2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaEvasa2Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.QtaEvasa2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaEvasa2Null()
            Me(Me.tableOrdineD_TagliaColore.QtaEvasa2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQta3Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.Qta3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQta3Null()
            Me(Me.tableOrdineD_TagliaColore.Qta3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrezzo3Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.Prezzo3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrezzo3Null()
            Me(Me.tableOrdineD_TagliaColore.Prezzo3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaEvasa3Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.QtaEvasa3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaEvasa3Null()
            Me(Me.tableOrdineD_TagliaColore.QtaEvasa3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQta4Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.Qta4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQta4Null()
            Me(Me.tableOrdineD_TagliaColore.Qta4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrezzo4Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.Prezzo4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrezzo4Null()
            Me(Me.tableOrdineD_TagliaColore.Prezzo4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaEvasa4Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.QtaEvasa4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaEvasa4Null()
            Me(Me.tableOrdineD_TagliaColore.QtaEvasa4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQta5Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.Qta5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQta5Null()
            Me(Me.tableOrdineD_TagliaColore.Qta5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrezzo5Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.Prezzo5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrezzo5Null()
            Me(Me.tableOrdineD_TagliaColore.Prezzo5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaEvasa5Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.QtaEvasa5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaEvasa5Null()
            Me(Me.tableOrdineD_TagliaColore.QtaEvasa5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQta6Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.Qta6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQta6Null()
            Me(Me.tableOrdineD_TagliaColore.Qta6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrezzo6Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.Prezzo6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrezzo6Null()
            Me(Me.tableOrdineD_TagliaColore.Prezzo6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaEvasa6Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.QtaEvasa6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaEvasa6Null()
            Me(Me.tableOrdineD_TagliaColore.QtaEvasa6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQta7Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.Qta7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQta7Null()
            Me(Me.tableOrdineD_TagliaColore.Qta7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrezzo7Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.Prezzo7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrezzo7Null()
            Me(Me.tableOrdineD_TagliaColore.Prezzo7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaEvasa7Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.QtaEvasa7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaEvasa7Null()
            Me(Me.tableOrdineD_TagliaColore.QtaEvasa7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQta8Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.Qta8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQta8Null()
            Me(Me.tableOrdineD_TagliaColore.Qta8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrezzo8Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.Prezzo8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrezzo8Null()
            Me(Me.tableOrdineD_TagliaColore.Prezzo8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaEvasa8Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.QtaEvasa8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaEvasa8Null()
            Me(Me.tableOrdineD_TagliaColore.QtaEvasa8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQta9Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.Qta9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQta9Null()
            Me(Me.tableOrdineD_TagliaColore.Qta9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrezzo9Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.Prezzo9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrezzo9Null()
            Me(Me.tableOrdineD_TagliaColore.Prezzo9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaEvasa9Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.QtaEvasa9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaEvasa9Null()
            Me(Me.tableOrdineD_TagliaColore.QtaEvasa9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQta10Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.Qta10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQta10Null()
            Me(Me.tableOrdineD_TagliaColore.Qta10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrezzo10Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.Prezzo10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrezzo10Null()
            Me(Me.tableOrdineD_TagliaColore.Prezzo10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaEvasa10Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.QtaEvasa10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaEvasa10Null()
            Me(Me.tableOrdineD_TagliaColore.QtaEvasa10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQta11Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.Qta11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQta11Null()
            Me(Me.tableOrdineD_TagliaColore.Qta11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrezzo11Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.Prezzo11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrezzo11Null()
            Me(Me.tableOrdineD_TagliaColore.Prezzo11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaEvasa11Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.QtaEvasa11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaEvasa11Null()
            Me(Me.tableOrdineD_TagliaColore.QtaEvasa11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQta12Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.Qta12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQta12Null()
            Me(Me.tableOrdineD_TagliaColore.Qta12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrezzo12Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.Prezzo12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrezzo12Null()
            Me(Me.tableOrdineD_TagliaColore.Prezzo12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaEvasa12Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.QtaEvasa12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaEvasa12Null()
            Me(Me.tableOrdineD_TagliaColore.QtaEvasa12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQta13Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.Qta13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQta13Null()
            Me(Me.tableOrdineD_TagliaColore.Qta13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrezzo13Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.Prezzo13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrezzo13Null()
            Me(Me.tableOrdineD_TagliaColore.Prezzo13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaEvasa13Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.QtaEvasa13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaEvasa13Null()
            Me(Me.tableOrdineD_TagliaColore.QtaEvasa13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQta14Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.Qta14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQta14Null()
            Me(Me.tableOrdineD_TagliaColore.Qta14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrezzo14Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.Prezzo14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrezzo14Null()
            Me(Me.tableOrdineD_TagliaColore.Prezzo14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaEvasa14Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.QtaEvasa14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaEvasa14Null()
            Me(Me.tableOrdineD_TagliaColore.QtaEvasa14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQta15Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.Qta15Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQta15Null()
            Me(Me.tableOrdineD_TagliaColore.Qta15Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrezzo15Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.Prezzo15Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrezzo15Null()
            Me(Me.tableOrdineD_TagliaColore.Prezzo15Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaEvasa15Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.QtaEvasa15Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaEvasa15Null()
            Me(Me.tableOrdineD_TagliaColore.QtaEvasa15Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQta16Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.Qta16Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQta16Null()
            Me(Me.tableOrdineD_TagliaColore.Qta16Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrezzo16Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.Prezzo16Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrezzo16Null()
            Me(Me.tableOrdineD_TagliaColore.Prezzo16Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaEvasa16Null() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.QtaEvasa16Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaEvasa16Null()
            Me(Me.tableOrdineD_TagliaColore.QtaEvasa16Column) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
End Namespace
