Namespace ContactNet
Partial Public Class ContactNetDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Ar_DisponibilitaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta18() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAr_Disponibilita.Qta18Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta18' nella tabella 'Ar_Disponibilita' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAr_Disponibilita.Qta18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta19() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAr_Disponibilita.Qta19Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta19' nella tabella 'Ar_Disponibilita' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAr_Disponibilita.Qta19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta20() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAr_Disponibilita.Qta20Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta20' nella tabella 'Ar_Disponibilita' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAr_Disponibilita.Qta20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta21() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAr_Disponibilita.Qta21Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta21' nella tabella 'Ar_Disponibilita' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAr_Disponibilita.Qta21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta22() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAr_Disponibilita.Qta22Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta22' nella tabella 'Ar_Disponibilita' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAr_Disponibilita.Qta22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta23() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAr_Disponibilita.Qta23Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta23' nella tabella 'Ar_Disponibilita' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAr_Disponibilita.Qta23Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta24() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAr_Disponibilita.Qta24Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta24' nella tabella 'Ar_Disponibilita' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAr_Disponibilita.Qta24Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta25() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAr_Disponibilita.Qta25Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta25' nella tabella 'Ar_Disponibilita' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAr_Disponibilita.Qta25Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta26() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAr_Disponibilita.Qta26Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta26' nella tabella 'Ar_Disponibilita' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAr_Disponibilita.Qta26Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta27() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAr_Disponibilita.Qta27Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta27' nella tabella 'Ar_Disponibilita' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAr_Disponibilita.Qta27Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta28() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAr_Disponibilita.Qta28Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta28' nella tabella 'Ar_Disponibilita' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAr_Disponibilita.Qta28Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta29() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAr_Disponibilita.Qta29Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta29' nella tabella 'Ar_Disponibilita' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAr_Disponibilita.Qta29Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta30() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAr_Disponibilita.Qta30Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta30' nella tabella 'Ar_Disponibilita' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAr_Disponibilita.Qta30Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Magazzino() As String
            Get
                Try 
                    Return CType(Me(Me.tableAr_Disponibilita.MagazzinoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Magazzino' nella tabella 'Ar_Disponibilita' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAr_Disponibilita.MagazzinoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Note() As String
            Get
                Try 
                    Return CType(Me(Me.tableAr_Disponibilita.NoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Note' nella tabella 'Ar_Disponibilita' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAr_Disponibilita.NoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaNull() As Boolean
            Return Me.IsNull(Me.tableAr_Disponibilita.QtaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaNull()
            Me(Me.tableAr_Disponibilita.QtaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQta1Null() As Boolean
            Return Me.IsNull(Me.tableAr_Disponibilita.Qta1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQta1Null()
            Me(Me.tableAr_Disponibilita.Qta1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQta2Null() As Boolean
            Return Me.IsNull(Me.tableAr_Disponibilita.Qta2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQta2Null()
            Me(Me.tableAr_Disponibilita.Qta2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQta3Null() As Boolean
            Return Me.IsNull(Me.tableAr_Disponibilita.Qta3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQta3Null()
            Me(Me.tableAr_Disponibilita.Qta3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQta4Null() As Boolean
            Return Me.IsNull(Me.tableAr_Disponibilita.Qta4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQta4Null()
            Me(Me.tableAr_Disponibilita.Qta4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQta5Null() As Boolean
            Return Me.IsNull(Me.tableAr_Disponibilita.Qta5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQta5Null()
            Me(Me.tableAr_Disponibilita.Qta5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQta6Null() As Boolean
            Return Me.IsNull(Me.tableAr_Disponibilita.Qta6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQta6Null()
            Me(Me.tableAr_Disponibilita.Qta6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQta7Null() As Boolean
            Return Me.IsNull(Me.tableAr_Disponibilita.Qta7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQta7Null()
            Me(Me.tableAr_Disponibilita.Qta7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQta8Null() As Boolean
            Return Me.IsNull(Me.tableAr_Disponibilita.Qta8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQta8Null()
            Me(Me.tableAr_Disponibilita.Qta8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQta9Null() As Boolean
            Return Me.IsNull(Me.tableAr_Disponibilita.Qta9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQta9Null()
            Me(Me.tableAr_Disponibilita.Qta9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQta10Null() As Boolean
            Return Me.IsNull(Me.tableAr_Disponibilita.Qta10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQta10Null()
            Me(Me.tableAr_Disponibilita.Qta10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQta11Null() As Boolean
            Return Me.IsNull(Me.tableAr_Disponibilita.Qta11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQta11Null()
            Me(Me.tableAr_Disponibilita.Qta11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQta12Null() As Boolean
            Return Me.IsNull(Me.tableAr_Disponibilita.Qta12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQta12Null()
            Me(Me.tableAr_Disponibilita.Qta12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQta13Null() As Boolean
            Return Me.IsNull(Me.tableAr_Disponibilita.Qta13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQta13Null()
            Me(Me.tableAr_Disponibilita.Qta13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQta14Null() As Boolean
            Return Me.IsNull(Me.tableAr_Disponibilita.Qta14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQta14Null()
            Me(Me.tableAr_Disponibilita.Qta14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQta15Null() As Boolean
            Return Me.IsNull(Me.tableAr_Disponibilita.Qta15Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQta15Null()
            Me(Me.tableAr_Disponibilita.Qta15Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQta16Null() As Boolean
            Return Me.IsNull(Me.tableAr_Disponibilita.Qta16Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQta16Null()
            Me(Me.tableAr_Disponibilita.Qta16Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQta17Null() As Boolean
            Return Me.IsNull(Me.tableAr_Disponibilita.Qta17Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQta17Null()
            Me(Me.tableAr_Disponibilita.Qta17Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQta18Null() As Boolean
            Return Me.IsNull(Me.tableAr_Disponibilita.Qta18Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQta18Null()
            Me(Me.tableAr_Disponibilita.Qta18Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQta19Null() As Boolean
            Return Me.IsNull(Me.tableAr_Disponibilita.Qta19Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQta19Null()
            Me(Me.tableAr_Disponibilita.Qta19Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQta20Null() As Boolean
            Return Me.IsNull(Me.tableAr_Disponibilita.Qta20Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQta20Null()
            Me(Me.tableAr_Disponibilita.Qta20Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQta21Null() As Boolean
            Return Me.IsNull(Me.tableAr_Disponibilita.Qta21Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQta21Null()
            Me(Me.tableAr_Disponibilita.Qta21Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQta22Null() As Boolean
            Return Me.IsNull(Me.tableAr_Disponibilita.Qta22Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQta22Null()
            Me(Me.tableAr_Disponibilita.Qta22Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQta23Null() As Boolean
            Return Me.IsNull(Me.tableAr_Disponibilita.Qta23Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQta23Null()
            Me(Me.tableAr_Disponibilita.Qta23Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQta24Null() As Boolean
            Return Me.IsNull(Me.tableAr_Disponibilita.Qta24Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQta24Null()
            Me(Me.tableAr_Disponibilita.Qta24Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQta25Null() As Boolean
            Return Me.IsNull(Me.tableAr_Disponibilita.Qta25Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQta25Null()
            Me(Me.tableAr_Disponibilita.Qta25Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQta26Null() As Boolean
            Return Me.IsNull(Me.tableAr_Disponibilita.Qta26Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQta26Null()
            Me(Me.tableAr_Disponibilita.Qta26Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQta27Null() As Boolean
            Return Me.IsNull(Me.tableAr_Disponibilita.Qta27Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQta27Null()
            Me(Me.tableAr_Disponibilita.Qta27Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQta28Null() As Boolean
            Return Me.IsNull(Me.tableAr_Disponibilita.Qta28Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQta28Null()
            Me(Me.tableAr_Disponibilita.Qta28Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQta29Null() As Boolean
            Return Me.IsNull(Me.tableAr_Disponibilita.Qta29Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQta29Null()
            Me(Me.tableAr_Disponibilita.Qta29Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQta30Null() As Boolean
            Return Me.IsNull(Me.tableAr_Disponibilita.Qta30Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQta30Null()
            Me(Me.tableAr_Disponibilita.Qta30Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMagazzinoNull() As Boolean
            Return Me.IsNull(Me.tableAr_Disponibilita.MagazzinoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMagazzinoNull()
            Me(Me.tableAr_Disponibilita.MagazzinoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoteNull() As Boolean
            Return Me.IsNull(Me.tableAr_Disponibilita.NoteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoteNull()
            Me(Me.tableAr_Disponibilita.NoteColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Ar_ListiniRow
        Inherits Global.System.Data.DataRow
        
        Private tableAr_Listini As Ar_ListiniDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAr_Listini = CType(Me.Table,Ar_ListiniDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableAr_Listini.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableAr_Listini.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AnnoStagione() As String
            Get
                Return CType(Me(Me.tableAr_Listini.AnnoStagioneColumn),String)
            End Get
            Set
                Me(Me.tableAr_Listini.AnnoStagioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodiceListino() As String
            Get
                Return CType(Me(Me.tableAr_Listini.CodiceListinoColumn),String)
            End Get
            Set
                Me(Me.tableAr_Listini.CodiceListinoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Linea() As String
            Get
                Return CType(Me(Me.tableAr_Listini.LineaColumn),String)
            End Get
            Set
                Me(Me.tableAr_Listini.LineaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodiceArticolo() As String
            Get
                Return CType(Me(Me.tableAr_Listini.CodiceArticoloColumn),String)
            End Get
            Set
                Me(Me.tableAr_Listini.CodiceArticoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrezzoFascia1() As Double
            Get
                Return CType(Me(Me.tableAr_Listini.PrezzoFascia1Column),Double)
            End Get
            Set
                Me(Me.tableAr_Listini.PrezzoFascia1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrezzoFascia2() As Double
            Get
                Return CType(Me(Me.tableAr_Listini.PrezzoFascia2Column),Double)
            End Get
            Set
                Me(Me.tableAr_Listini.PrezzoFascia2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrezzoFascia3() As Double
            Get
                Return CType(Me(Me.tableAr_Listini.PrezzoFascia3Column),Double)
            End Get
            Set
                Me(Me.tableAr_Listini.PrezzoFascia3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DtaIns() As Date
            Get
                Return CType(Me(Me.tableAr_Listini.DtaInsColumn),Date)
            End Get
            Set
                Me(Me.tableAr_Listini.DtaInsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DtaMod() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAr_Listini.DtaModColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DtaMod' nella tabella 'Ar_Listini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAr_Listini.DtaModColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDtaModNull() As Boolean
            Return Me.IsNull(Me.tableAr_Listini.DtaModColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDtaModNull()
            Me(Me.tableAr_Listini.DtaModColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ArticoliRow
        Inherits Global.System.Data.DataRow
        
        Private tableArticoli As ArticoliDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableArticoli = CType(Me.Table,ArticoliDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableArticoli.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableArticoli.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Linea() As String
            Get
                Return CType(Me(Me.tableArticoli.LineaColumn),String)
            End Get
            Set
                Me(Me.tableArticoli.LineaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codice() As String
            Get
                Return CType(Me(Me.tableArticoli.CodiceColumn),String)
            End Get
            Set
                Me(Me.tableArticoli.CodiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descrizione() As String
            Get
                Return CType(Me(Me.tableArticoli.DescrizioneColumn),String)
            End Get
            Set
                Me(Me.tableArticoli.DescrizioneColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
