Option Strict Off
Option Explicit On

Namespace ContactNet
Partial Public Class ContactNetDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class OrdineD_TagliaColoreRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prezzo6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.Prezzo6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Prezzo6' nella tabella 'OrdineD_TagliaColore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.Prezzo6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaEvasa6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.QtaEvasa6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaEvasa6' nella tabella 'OrdineD_TagliaColore' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.QtaEvasa6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.Qta7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta7' nella tabella 'OrdineD_TagliaColore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.Qta7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prezzo7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.Prezzo7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Prezzo7' nella tabella 'OrdineD_TagliaColore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.Prezzo7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaEvasa7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.QtaEvasa7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaEvasa7' nella tabella 'OrdineD_TagliaColore' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.QtaEvasa7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.Qta8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta8' nella tabella 'OrdineD_TagliaColore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.Qta8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prezzo8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.Prezzo8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Prezzo8' nella tabella 'OrdineD_TagliaColore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.Prezzo8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaEvasa8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.QtaEvasa8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaEvasa8' nella tabella 'OrdineD_TagliaColore' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.QtaEvasa8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.Qta9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta9' nella tabella 'OrdineD_TagliaColore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.Qta9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prezzo9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.Prezzo9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Prezzo9' nella tabella 'OrdineD_TagliaColore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.Prezzo9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaEvasa9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.QtaEvasa9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaEvasa9' nella tabella 'OrdineD_TagliaColore' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.QtaEvasa9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.Qta10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta10' nella tabella 'OrdineD_TagliaColore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.Qta10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prezzo10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.Prezzo10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Prezzo10' nella tabella 'OrdineD_TagliaColore' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.Prezzo10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaEvasa10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.QtaEvasa10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaEvasa10' nella tabella 'OrdineD_TagliaColore' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.QtaEvasa10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.Qta11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta11' nella tabella 'OrdineD_TagliaColore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.Qta11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prezzo11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.Prezzo11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Prezzo11' nella tabella 'OrdineD_TagliaColore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.Prezzo11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaEvasa11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.QtaEvasa11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaEvasa11' nella tabella 'OrdineD_TagliaColore' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.QtaEvasa11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta12() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.Qta12Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta12' nella tabella 'OrdineD_TagliaColore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.Qta12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prezzo12() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.Prezzo12Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Prezzo12' nella tabella 'OrdineD_TagliaColore' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.Prezzo12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaEvasa12() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.QtaEvasa12Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaEvasa12' nella tabella 'OrdineD_TagliaColore' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.QtaEvasa12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta13() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.Qta13Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta13' nella tabella 'OrdineD_TagliaColore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.Qta13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prezzo13() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.Prezzo13Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Prezzo13' nella tabella 'OrdineD_TagliaColore' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.Prezzo13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaEvasa13() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.QtaEvasa13Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaEvasa13' nella tabella 'OrdineD_TagliaColore' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.QtaEvasa13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta14() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.Qta14Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta14' nella tabella 'OrdineD_TagliaColore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.Qta14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prezzo14() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.Prezzo14Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Prezzo14' nella tabella 'OrdineD_TagliaColore' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.Prezzo14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaEvasa14() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.QtaEvasa14Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaEvasa14' nella tabella 'OrdineD_TagliaColore' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.QtaEvasa14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta15() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.Qta15Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta15' nella tabella 'OrdineD_TagliaColore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.Qta15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prezzo15() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.Prezzo15Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Prezzo15' nella tabella 'OrdineD_TagliaColore' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.Prezzo15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaEvasa15() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.QtaEvasa15Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaEvasa15' nella tabella 'OrdineD_TagliaColore' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.QtaEvasa15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta16() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.Qta16Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta16' nella tabella 'OrdineD_TagliaColore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.Qta16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prezzo16() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.Prezzo16Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Prezzo16' nella tabella 'OrdineD_TagliaColore' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.Prezzo16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaEvasa16() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.QtaEvasa16Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaEvasa16' nella tabella 'OrdineD_TagliaColore' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.QtaEvasa16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta17() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.Qta17Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta17' nella tabella 'OrdineD_TagliaColore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.Qta17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prezzo17() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.Prezzo17Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Prezzo17' nella tabella 'OrdineD_TagliaColore' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.Prezzo17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaEvasa17() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.QtaEvasa17Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaEvasa17' nella tabella 'OrdineD_TagliaColore' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.QtaEvasa17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta18() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.Qta18Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta18' nella tabella 'OrdineD_TagliaColore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.Qta18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prezzo18() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.Prezzo18Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Prezzo18' nella tabella 'OrdineD_TagliaColore' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.Prezzo18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaEvasa18() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.QtaEvasa18Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaEvasa18' nella tabella 'OrdineD_TagliaColore' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.QtaEvasa18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta19() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.Qta19Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta19' nella tabella 'OrdineD_TagliaColore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.Qta19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prezzo19() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.Prezzo19Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Prezzo19' nella tabella 'OrdineD_TagliaColore' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.Prezzo19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaEvasa19() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.QtaEvasa19Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaEvasa19' nella tabella 'OrdineD_TagliaColore' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.QtaEvasa19Column) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
