Option Strict Off
Option Explicit On

Namespace ContactNet
Partial Public Class ContactNetDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DocumentoD_TagliaColoreRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaEvasa16() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.QtaEvasa16Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaEvasa16' nella tabella 'DocumentoD_TagliaColore' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.QtaEvasa16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta17() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.Qta17Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta17' nella tabella 'DocumentoD_TagliaColore' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.Qta17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prezzo17() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.Prezzo17Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Prezzo17' nella tabella 'DocumentoD_TagliaColore' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.Prezzo17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaEvasa17() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.QtaEvasa17Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaEvasa17' nella tabella 'DocumentoD_TagliaColore' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.QtaEvasa17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta18() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.Qta18Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta18' nella tabella 'DocumentoD_TagliaColore' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.Qta18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prezzo18() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.Prezzo18Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Prezzo18' nella tabella 'DocumentoD_TagliaColore' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.Prezzo18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaEvasa18() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.QtaEvasa18Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaEvasa18' nella tabella 'DocumentoD_TagliaColore' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.QtaEvasa18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta19() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.Qta19Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta19' nella tabella 'DocumentoD_TagliaColore' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.Qta19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prezzo19() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.Prezzo19Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Prezzo19' nella tabella 'DocumentoD_TagliaColore' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.Prezzo19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaEvasa19() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.QtaEvasa19Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaEvasa19' nella tabella 'DocumentoD_TagliaColore' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.QtaEvasa19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta20() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.Qta20Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta20' nella tabella 'DocumentoD_TagliaColore' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.Qta20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prezzo20() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.Prezzo20Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Prezzo20' nella tabella 'DocumentoD_TagliaColore' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.Prezzo20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaEvasa20() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.QtaEvasa20Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaEvasa20' nella tabella 'DocumentoD_TagliaColore' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.QtaEvasa20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta21() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.Qta21Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta21' nella tabella 'DocumentoD_TagliaColore' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.Qta21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prezzo21() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.Prezzo21Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Prezzo21' nella tabella 'DocumentoD_TagliaColore' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.Prezzo21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaEvasa21() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.QtaEvasa21Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaEvasa21' nella tabella 'DocumentoD_TagliaColore' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.QtaEvasa21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta22() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.Qta22Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta22' nella tabella 'DocumentoD_TagliaColore' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.Qta22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prezzo22() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.Prezzo22Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Prezzo22' nella tabella 'DocumentoD_TagliaColore' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.Prezzo22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaEvasa22() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.QtaEvasa22Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaEvasa22' nella tabella 'DocumentoD_TagliaColore' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.QtaEvasa22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta23() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.Qta23Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta23' nella tabella 'DocumentoD_TagliaColore' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.Qta23Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prezzo23() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.Prezzo23Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Prezzo23' nella tabella 'DocumentoD_TagliaColore' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.Prezzo23Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaEvasa23() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.QtaEvasa23Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaEvasa23' nella tabella 'DocumentoD_TagliaColore' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.QtaEvasa23Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta24() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.Qta24Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta24' nella tabella 'DocumentoD_TagliaColore' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.Qta24Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prezzo24() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.Prezzo24Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Prezzo24' nella tabella 'DocumentoD_TagliaColore' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.Prezzo24Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaEvasa24() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.QtaEvasa24Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaEvasa24' nella tabella 'DocumentoD_TagliaColore' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.QtaEvasa24Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta25() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.Qta25Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta25' nella tabella 'DocumentoD_TagliaColore' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.Qta25Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prezzo25() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.Prezzo25Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Prezzo25' nella tabella 'DocumentoD_TagliaColore' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.Prezzo25Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaEvasa25() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.QtaEvasa25Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaEvasa25' nella tabella 'DocumentoD_TagliaColore' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.QtaEvasa25Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta26() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.Qta26Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta26' nella tabella 'DocumentoD_TagliaColore' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.Qta26Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prezzo26() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.Prezzo26Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Prezzo26' nella tabella 'DocumentoD_TagliaColore' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.Prezzo26Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaEvasa26() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.QtaEvasa26Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaEvasa26' nella tabella 'DocumentoD_TagliaColore' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.QtaEvasa26Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta27() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.Qta27Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta27' nella tabella 'DocumentoD_TagliaColore' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.Qta27Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prezzo27() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.Prezzo27Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Prezzo27' nella tabella 'DocumentoD_TagliaColore' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.Prezzo27Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaEvasa27() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.QtaEvasa27Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaEvasa27' nella tabella 'DocumentoD_TagliaColore' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.QtaEvasa27Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta28() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.Qta28Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta28' nella tabella 'DocumentoD_TagliaColore' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.Qta28Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prezzo28() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.Prezzo28Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Prezzo28' nella tabella 'DocumentoD_TagliaColore' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.Prezzo28Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaEvasa28() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.QtaEvasa28Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaEvasa28' nella tabella 'DocumentoD_TagliaColore' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.QtaEvasa28Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta29() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.Qta29Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta29' nella tabella 'DocumentoD_TagliaColore' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.Qta29Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prezzo29() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.Prezzo29Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Prezzo29' nella tabella 'DocumentoD_TagliaColore' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.Prezzo29Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaEvasa29() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.QtaEvasa29Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaEvasa29' nella tabella 'DocumentoD_TagliaColore' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.QtaEvasa29Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta30() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.Qta30Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta30' nella tabella 'DocumentoD_TagliaColore' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.Qta30Column) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
