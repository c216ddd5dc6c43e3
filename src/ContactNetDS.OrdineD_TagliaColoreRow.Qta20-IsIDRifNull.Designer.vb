Namespace ContactNet
Partial Public Class ContactNetDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class OrdineD_TagliaColoreRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta20() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.Qta20Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta20' nella tabella 'OrdineD_TagliaColore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.Qta20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prezzo20() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.Prezzo20Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Prezzo20' nella tabella 'OrdineD_TagliaColore' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.Prezzo20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaEvasa20() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.QtaEvasa20Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaEvasa20' nella tabella 'OrdineD_TagliaColore' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.QtaEvasa20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta21() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.Qta21Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta21' nella tabella 'OrdineD_TagliaColore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.Qta21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prezzo21() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.Prezzo21Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Prezzo21' nella tabella 'OrdineD_TagliaColore' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.Prezzo21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaEvasa21() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.QtaEvasa21Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaEvasa21' nella tabella 'OrdineD_TagliaColore' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.QtaEvasa21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta22() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.Qta22Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta22' nella tabella 'OrdineD_TagliaColore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.Qta22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prezzo22() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.Prezzo22Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Prezzo22' nella tabella 'OrdineD_TagliaColore' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.Prezzo22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaEvasa22() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.QtaEvasa22Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaEvasa22' nella tabella 'OrdineD_TagliaColore' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.QtaEvasa22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta23() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.Qta23Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta23' nella tabella 'OrdineD_TagliaColore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.Qta23Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prezzo23() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.Prezzo23Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Prezzo23' nella tabella 'OrdineD_TagliaColore' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.Prezzo23Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaEvasa23() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.QtaEvasa23Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaEvasa23' nella tabella 'OrdineD_TagliaColore' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.QtaEvasa23Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta24() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.Qta24Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta24' nella tabella 'OrdineD_TagliaColore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.Qta24Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prezzo24() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.Prezzo24Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Prezzo24' nella tabella 'OrdineD_TagliaColore' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.Prezzo24Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaEvasa24() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.QtaEvasa24Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaEvasa24' nella tabella 'OrdineD_TagliaColore' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.QtaEvasa24Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta25() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.Qta25Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta25' nella tabella 'OrdineD_TagliaColore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.Qta25Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prezzo25() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.Prezzo25Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Prezzo25' nella tabella 'OrdineD_TagliaColore' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.Prezzo25Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaEvasa25() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.QtaEvasa25Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaEvasa25' nella tabella 'OrdineD_TagliaColore' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.QtaEvasa25Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta26() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.Qta26Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta26' nella tabella 'OrdineD_TagliaColore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.Qta26Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prezzo26() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.Prezzo26Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Prezzo26' nella tabella 'OrdineD_TagliaColore' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.Prezzo26Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaEvasa26() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.QtaEvasa26Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaEvasa26' nella tabella 'OrdineD_TagliaColore' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.QtaEvasa26Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta27() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.Qta27Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta27' nella tabella 'OrdineD_TagliaColore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.Qta27Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prezzo27() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.Prezzo27Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Prezzo27' nella tabella 'OrdineD_TagliaColore' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.Prezzo27Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaEvasa27() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.QtaEvasa27Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaEvasa27' nella tabella 'OrdineD_TagliaColore' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.QtaEvasa27Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta28() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.Qta28Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta28' nella tabella 'OrdineD_TagliaColore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.Qta28Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prezzo28() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.Prezzo28Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Prezzo28' nella tabella 'OrdineD_TagliaColore' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.Prezzo28Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaEvasa28() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.QtaEvasa28Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaEvasa28' nella tabella 'OrdineD_TagliaColore' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.QtaEvasa28Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta29() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.Qta29Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta29' nella tabella 'OrdineD_TagliaColore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.Qta29Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaEvasa29() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.QtaEvasa29Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaEvasa29' nella tabella 'OrdineD_TagliaColore' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.QtaEvasa29Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta30() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.Qta30Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta30' nella tabella 'OrdineD_TagliaColore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.Qta30Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prezzo30() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.Prezzo30Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Prezzo30' nella tabella 'OrdineD_TagliaColore' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.Prezzo30Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaEvasa30() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.QtaEvasa30Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaEvasa30' nella tabella 'OrdineD_TagliaColore' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.QtaEvasa30Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DtaIns() As Date
            Get
                Return CType(Me(Me.tableOrdineD_TagliaColore.DtaInsColumn),Date)
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.DtaInsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DtaMod() As Date
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.DtaModColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DtaMod' nella tabella 'OrdineD_TagliaColore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.DtaModColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Stato() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.StatoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Stato' nella tabella 'OrdineD_TagliaColore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.StatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prezzo29() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.Prezzo29Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Prezzo29' nella tabella 'OrdineD_TagliaColore' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.Prezzo29Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GroupIns() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.GroupInsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'GroupIns' nella tabella 'OrdineD_TagliaColore' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.GroupInsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserIns() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.UserInsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'UserIns' nella tabella 'OrdineD_TagliaColore' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.UserInsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GroupMod() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.GroupModColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'GroupMod' nella tabella 'OrdineD_TagliaColore' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.GroupModColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserMod() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.UserModColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'UserMod' nella tabella 'OrdineD_TagliaColore' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.UserModColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChiaveColore() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.ChiaveColoreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ChiaveColore' nella tabella 'OrdineD_TagliaColore' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.ChiaveColoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OrdineDRowParent() As OrdineDRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_OrdineD_TagliaColore_OrdineD")),OrdineDRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_OrdineD_TagliaColore_OrdineD"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDRifNull() As Boolean
            Return Me.IsNull(Me.tableOrdineD_TagliaColore.IDRifColumn)
        End Function
        
    End Class
    
End Class
End Namespace
