Option Strict Off
Option Explicit On

Namespace ContactNet
Partial Public Class ContactNetDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DocumentoD_TagliaColoreRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prezzo3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.Prezzo3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Prezzo3' nella tabella 'DocumentoD_TagliaColore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.Prezzo3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaEvasa3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.QtaEvasa3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaEvasa3' nella tabella 'DocumentoD_TagliaColore' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.QtaEvasa3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.Qta4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta4' nella tabella 'DocumentoD_TagliaColore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.Qta4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prezzo4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.Prezzo4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Prezzo4' nella tabella 'DocumentoD_TagliaColore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.Prezzo4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaEvasa4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.QtaEvasa4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaEvasa4' nella tabella 'DocumentoD_TagliaColore' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.QtaEvasa4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.Qta5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta5' nella tabella 'DocumentoD_TagliaColore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.Qta5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prezzo5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.Prezzo5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Prezzo5' nella tabella 'DocumentoD_TagliaColore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.Prezzo5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaEvasa5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.QtaEvasa5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaEvasa5' nella tabella 'DocumentoD_TagliaColore' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.QtaEvasa5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.Qta6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta6' nella tabella 'DocumentoD_TagliaColore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.Qta6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prezzo6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.Prezzo6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Prezzo6' nella tabella 'DocumentoD_TagliaColore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.Prezzo6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaEvasa6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.QtaEvasa6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaEvasa6' nella tabella 'DocumentoD_TagliaColore' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.QtaEvasa6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.Qta7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta7' nella tabella 'DocumentoD_TagliaColore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.Qta7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prezzo7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.Prezzo7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Prezzo7' nella tabella 'DocumentoD_TagliaColore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.Prezzo7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaEvasa7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.QtaEvasa7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaEvasa7' nella tabella 'DocumentoD_TagliaColore' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.QtaEvasa7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.Qta8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta8' nella tabella 'DocumentoD_TagliaColore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.Qta8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prezzo8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.Prezzo8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Prezzo8' nella tabella 'DocumentoD_TagliaColore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.Prezzo8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaEvasa8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.QtaEvasa8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaEvasa8' nella tabella 'DocumentoD_TagliaColore' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.QtaEvasa8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.Qta9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta9' nella tabella 'DocumentoD_TagliaColore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.Qta9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prezzo9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.Prezzo9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Prezzo9' nella tabella 'DocumentoD_TagliaColore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.Prezzo9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaEvasa9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.QtaEvasa9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaEvasa9' nella tabella 'DocumentoD_TagliaColore' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.QtaEvasa9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.Qta10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta10' nella tabella 'DocumentoD_TagliaColore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.Qta10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prezzo10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.Prezzo10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Prezzo10' nella tabella 'DocumentoD_TagliaColore' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.Prezzo10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaEvasa10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.QtaEvasa10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaEvasa10' nella tabella 'DocumentoD_TagliaColore' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.QtaEvasa10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.Qta11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta11' nella tabella 'DocumentoD_TagliaColore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.Qta11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prezzo11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.Prezzo11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Prezzo11' nella tabella 'DocumentoD_TagliaColore' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.Prezzo11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaEvasa11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.QtaEvasa11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaEvasa11' nella tabella 'DocumentoD_TagliaColore' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.QtaEvasa11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta12() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.Qta12Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta12' nella tabella 'DocumentoD_TagliaColore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.Qta12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prezzo12() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.Prezzo12Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Prezzo12' nella tabella 'DocumentoD_TagliaColore' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.Prezzo12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaEvasa12() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.QtaEvasa12Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaEvasa12' nella tabella 'DocumentoD_TagliaColore' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.QtaEvasa12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta13() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.Qta13Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta13' nella tabella 'DocumentoD_TagliaColore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.Qta13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prezzo13() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.Prezzo13Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Prezzo13' nella tabella 'DocumentoD_TagliaColore' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.Prezzo13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaEvasa13() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.QtaEvasa13Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaEvasa13' nella tabella 'DocumentoD_TagliaColore' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.QtaEvasa13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta14() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.Qta14Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta14' nella tabella 'DocumentoD_TagliaColore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.Qta14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prezzo14() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.Prezzo14Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Prezzo14' nella tabella 'DocumentoD_TagliaColore' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.Prezzo14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaEvasa14() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.QtaEvasa14Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaEvasa14' nella tabella 'DocumentoD_TagliaColore' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.QtaEvasa14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta15() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.Qta15Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta15' nella tabella 'DocumentoD_TagliaColore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.Qta15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prezzo15() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.Prezzo15Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Prezzo15' nella tabella 'DocumentoD_TagliaColore' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.Prezzo15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaEvasa15() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.QtaEvasa15Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaEvasa15' nella tabella 'DocumentoD_TagliaColore' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.QtaEvasa15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta16() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.Qta16Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta16' nella tabella 'DocumentoD_TagliaColore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.Qta16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prezzo16() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.Prezzo16Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Prezzo16' nella tabella 'DocumentoD_TagliaColore' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.Prezzo16Column) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
