Option Strict Off
Option Explicit On

Namespace ContactNet
Partial Public Class ContactNetDS
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class OrdineDRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGroupInsNull() As Boolean
            Return Me.IsNull(Me.tableOrdineD.GroupInsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGroupInsNull()
            Me(Me.tableOrdineD.GroupInsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGroupModNull() As Boolean
            Return Me.IsNull(Me.tableOrdineD.GroupModColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGroupModNull()
            Me(Me.tableOrdineD.GroupModColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserModNull() As Boolean
            Return Me.IsNull(Me.tableOrdineD.UserModColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserModNull()
            Me(Me.tableOrdineD.UserModColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDtaModNull() As Boolean
            Return Me.IsNull(Me.tableOrdineD.DtaModColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDtaModNull()
            Me(Me.tableOrdineD.DtaModColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetOrdineD_TagliaColoreRows() As OrdineD_TagliaColoreRow()
            If (Me.Table.ChildRelations("FK_OrdineD_TagliaColore_OrdineD") Is Nothing) Then
                Return New OrdineD_TagliaColoreRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_OrdineD_TagliaColore_OrdineD")),OrdineD_TagliaColoreRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class OrdineD_TagliaColoreRow
        Inherits Global.System.Data.DataRow
        
        Private tableOrdineD_TagliaColore As OrdineD_TagliaColoreDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOrdineD_TagliaColore = CType(Me.Table,OrdineD_TagliaColoreDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As System.Guid
            Get
                Return CType(Me(Me.tableOrdineD_TagliaColore.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDRif() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.IDRifColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IDRif' nella tabella 'OrdineD_TagliaColore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.IDRifColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumeroOrdineT() As String
            Get
                Return CType(Me(Me.tableOrdineD_TagliaColore.NumeroOrdineTColumn),String)
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.NumeroOrdineTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Riga() As Integer
            Get
                Return CType(Me(Me.tableOrdineD_TagliaColore.RigaColumn),Integer)
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.RigaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sequenza() As Integer
            Get
                Return CType(Me(Me.tableOrdineD_TagliaColore.SequenzaColumn),Integer)
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.SequenzaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Colore() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.ColoreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Colore' nella tabella 'OrdineD_TagliaColore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.ColoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DataConsegna() As Date
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.DataConsegnaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataConsegna' nella tabella 'OrdineD_TagliaColore' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.DataConsegnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Moltiplicatore() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.MoltiplicatoreColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Moltiplicatore' nella tabella 'OrdineD_TagliaColore' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.MoltiplicatoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.QtaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta' nella tabella 'OrdineD_TagliaColore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.QtaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ValoreLordo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.ValoreLordoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ValoreLordo' nella tabella 'OrdineD_TagliaColore' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.ValoreLordoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ValoreNetto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.ValoreNettoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ValoreNetto' nella tabella 'OrdineD_TagliaColore' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.ValoreNettoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaFascia1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.QtaFascia1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaFascia1' nella tabella 'OrdineD_TagliaColore' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.QtaFascia1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaFascia2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.QtaFascia2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaFascia2' nella tabella 'OrdineD_TagliaColore' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.QtaFascia2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaFascia3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.QtaFascia3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaFascia3' nella tabella 'OrdineD_TagliaColore' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.QtaFascia3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TaglieArticolo() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.TaglieArticoloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TaglieArticolo' nella tabella 'OrdineD_TagliaColore' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.TaglieArticoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TagliaMinArticolo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.TagliaMinArticoloColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TagliaMinArticolo' nella tabella 'OrdineD_TagliaColore' "& _ 
                            "è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.TagliaMinArticoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TagliaMaxArticolo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.TagliaMaxArticoloColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TagliaMaxArticolo' nella tabella 'OrdineD_TagliaColore' "& _ 
                            "è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.TagliaMaxArticoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TagliaMaxPrezzo1Articolo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.TagliaMaxPrezzo1ArticoloColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TagliaMaxPrezzo1Articolo' nella tabella 'OrdineD_TagliaCo"& _ 
                            "lore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.TagliaMaxPrezzo1ArticoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TagliaMaxPrezzo2Articolo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.TagliaMaxPrezzo2ArticoloColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TagliaMaxPrezzo2Articolo' nella tabella 'OrdineD_TagliaCo"& _ 
                            "lore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.TagliaMaxPrezzo2ArticoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TagliaMaxPrezzo3Articolo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.TagliaMaxPrezzo3ArticoloColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TagliaMaxPrezzo3Articolo' nella tabella 'OrdineD_TagliaCo"& _ 
                            "lore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.TagliaMaxPrezzo3ArticoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrezzoFascia1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.PrezzoFascia1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PrezzoFascia1' nella tabella 'OrdineD_TagliaColore' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.PrezzoFascia1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrezzoFascia2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.PrezzoFascia2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PrezzoFascia2' nella tabella 'OrdineD_TagliaColore' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.PrezzoFascia2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrezzoFascia3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.PrezzoFascia3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PrezzoFascia3' nella tabella 'OrdineD_TagliaColore' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.PrezzoFascia3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.Qta1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta1' nella tabella 'OrdineD_TagliaColore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.Qta1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prezzo1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.Prezzo1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Prezzo1' nella tabella 'OrdineD_TagliaColore' è DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.Prezzo1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaEvasa1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.QtaEvasa1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaEvasa1' nella tabella 'OrdineD_TagliaColore' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.QtaEvasa1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.Qta2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta2' nella tabella 'OrdineD_TagliaColore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.Qta2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prezzo2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.Prezzo2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Prezzo2' nella tabella 'OrdineD_TagliaColore' è DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.Prezzo2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaEvasa2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.QtaEvasa2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaEvasa2' nella tabella 'OrdineD_TagliaColore' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.QtaEvasa2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.Qta3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta3' nella tabella 'OrdineD_TagliaColore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.Qta3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prezzo3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.Prezzo3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Prezzo3' nella tabella 'OrdineD_TagliaColore' è DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.Prezzo3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaEvasa3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.QtaEvasa3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaEvasa3' nella tabella 'OrdineD_TagliaColore' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.QtaEvasa3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.Qta4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta4' nella tabella 'OrdineD_TagliaColore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.Qta4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prezzo4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.Prezzo4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Prezzo4' nella tabella 'OrdineD_TagliaColore' è DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.Prezzo4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaEvasa4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.QtaEvasa4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaEvasa4' nella tabella 'OrdineD_TagliaColore' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.QtaEvasa4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.Qta5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta5' nella tabella 'OrdineD_TagliaColore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.Qta5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prezzo5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.Prezzo5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Prezzo5' nella tabella 'OrdineD_TagliaColore' è DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.Prezzo5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaEvasa5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.QtaEvasa5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaEvasa5' nella tabella 'OrdineD_TagliaColore' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.QtaEvasa5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD_TagliaColore.Qta6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta6' nella tabella 'OrdineD_TagliaColore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD_TagliaColore.Qta6Column) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
