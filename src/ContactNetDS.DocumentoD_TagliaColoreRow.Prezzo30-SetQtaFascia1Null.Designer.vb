Option Strict Off
Option Explicit On

Namespace ContactNet
Partial Public Class ContactNetDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DocumentoD_TagliaColoreRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prezzo30() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.Prezzo30Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Prezzo30' nella tabella 'DocumentoD_TagliaColore' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.Prezzo30Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaEvasa30() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.QtaEvasa30Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaEvasa30' nella tabella 'DocumentoD_TagliaColore' è"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.QtaEvasa30Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DtaIns() As Date
            Get
                Return CType(Me(Me.tableDocumentoD_TagliaColore.DtaInsColumn),Date)
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.DtaInsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DtaMod() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.DtaModColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DtaMod' nella tabella 'DocumentoD_TagliaColore' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.DtaModColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Stato() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.StatoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Stato' nella tabella 'DocumentoD_TagliaColore' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.StatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaFattura() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.QtaFatturaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaFattura' nella tabella 'DocumentoD_TagliaColore' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.QtaFatturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaFattura1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.QtaFattura1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaFattura1' nella tabella 'DocumentoD_TagliaColore' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.QtaFattura1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaFattura2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.QtaFattura2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaFattura2' nella tabella 'DocumentoD_TagliaColore' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.QtaFattura2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaFattura3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.QtaFattura3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaFattura3' nella tabella 'DocumentoD_TagliaColore' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.QtaFattura3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaFattura4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.QtaFattura4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaFattura4' nella tabella 'DocumentoD_TagliaColore' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.QtaFattura4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaFattura5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.QtaFattura5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaFattura5' nella tabella 'DocumentoD_TagliaColore' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.QtaFattura5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaFattura6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.QtaFattura6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaFattura6' nella tabella 'DocumentoD_TagliaColore' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.QtaFattura6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaFattura7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.QtaFattura7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaFattura7' nella tabella 'DocumentoD_TagliaColore' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.QtaFattura7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaFattura8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.QtaFattura8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaFattura8' nella tabella 'DocumentoD_TagliaColore' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.QtaFattura8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaFattura9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.QtaFattura9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaFattura9' nella tabella 'DocumentoD_TagliaColore' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.QtaFattura9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaFattura10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.QtaFattura10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaFattura10' nella tabella 'DocumentoD_TagliaColore' è"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.QtaFattura10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaFattura11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.QtaFattura11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaFattura11' nella tabella 'DocumentoD_TagliaColore' è"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.QtaFattura11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaFattura12() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.QtaFattura12Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaFattura12' nella tabella 'DocumentoD_TagliaColore' è"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.QtaFattura12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaFattura13() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.QtaFattura13Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaFattura13' nella tabella 'DocumentoD_TagliaColore' è"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.QtaFattura13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaFattura14() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.QtaFattura14Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaFattura14' nella tabella 'DocumentoD_TagliaColore' è"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.QtaFattura14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaFattura15() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.QtaFattura15Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaFattura15' nella tabella 'DocumentoD_TagliaColore' è"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.QtaFattura15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaFattura16() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.QtaFattura16Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaFattura16' nella tabella 'DocumentoD_TagliaColore' è"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.QtaFattura16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaFattura17() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.QtaFattura17Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaFattura17' nella tabella 'DocumentoD_TagliaColore' è"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.QtaFattura17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaFattura18() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.QtaFattura18Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaFattura18' nella tabella 'DocumentoD_TagliaColore' è"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.QtaFattura18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaFattura19() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.QtaFattura19Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaFattura19' nella tabella 'DocumentoD_TagliaColore' è"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.QtaFattura19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaFattura20() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.QtaFattura20Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaFattura20' nella tabella 'DocumentoD_TagliaColore' è"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.QtaFattura20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaFattura21() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.QtaFattura21Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaFattura21' nella tabella 'DocumentoD_TagliaColore' è"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.QtaFattura21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaFattura22() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.QtaFattura22Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaFattura22' nella tabella 'DocumentoD_TagliaColore' è"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.QtaFattura22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaFattura23() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.QtaFattura23Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaFattura23' nella tabella 'DocumentoD_TagliaColore' è"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.QtaFattura23Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaFattura24() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.QtaFattura24Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaFattura24' nella tabella 'DocumentoD_TagliaColore' è"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.QtaFattura24Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaFattura25() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.QtaFattura25Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaFattura25' nella tabella 'DocumentoD_TagliaColore' è"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.QtaFattura25Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaFattura26() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.QtaFattura26Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaFattura26' nella tabella 'DocumentoD_TagliaColore' è"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.QtaFattura26Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaFattura27() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.QtaFattura27Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaFattura27' nella tabella 'DocumentoD_TagliaColore' è"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.QtaFattura27Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaFattura28() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.QtaFattura28Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaFattura28' nella tabella 'DocumentoD_TagliaColore' è"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.QtaFattura28Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaFattura29() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.QtaFattura29Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaFattura29' nella tabella 'DocumentoD_TagliaColore' è"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.QtaFattura29Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaFattura30() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.QtaFattura30Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaFattura30' nella tabella 'DocumentoD_TagliaColore' è"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.QtaFattura30Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DocumentoDRowParent() As DocumentoDRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_DocumentoD_TagliaColore_DocumentoD")),DocumentoDRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_DocumentoD_TagliaColore_DocumentoD"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDRifNull() As Boolean
            Return Me.IsNull(Me.tableDocumentoD_TagliaColore.IDRifColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDRifNull()
            Me(Me.tableDocumentoD_TagliaColore.IDRifColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDataConsegnaNull() As Boolean
            Return Me.IsNull(Me.tableDocumentoD_TagliaColore.DataConsegnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDataConsegnaNull()
            Me(Me.tableDocumentoD_TagliaColore.DataConsegnaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMoltiplicatoreNull() As Boolean
            Return Me.IsNull(Me.tableDocumentoD_TagliaColore.MoltiplicatoreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMoltiplicatoreNull()
            Me(Me.tableDocumentoD_TagliaColore.MoltiplicatoreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaNull() As Boolean
            Return Me.IsNull(Me.tableDocumentoD_TagliaColore.QtaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaNull()
            Me(Me.tableDocumentoD_TagliaColore.QtaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsValoreLordoNull() As Boolean
            Return Me.IsNull(Me.tableDocumentoD_TagliaColore.ValoreLordoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetValoreLordoNull()
            Me(Me.tableDocumentoD_TagliaColore.ValoreLordoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsValoreNettoNull() As Boolean
            Return Me.IsNull(Me.tableDocumentoD_TagliaColore.ValoreNettoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetValoreNettoNull()
            Me(Me.tableDocumentoD_TagliaColore.ValoreNettoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaFascia1Null() As Boolean
            Return Me.IsNull(Me.tableDocumentoD_TagliaColore.QtaFascia1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaFascia1Null()
            Me(Me.tableDocumentoD_TagliaColore.QtaFascia1Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
End Namespace
