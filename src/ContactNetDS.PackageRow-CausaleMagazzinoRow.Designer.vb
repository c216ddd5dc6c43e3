Namespace ContactNet
Partial Public Class ContactNetDS
    Inherits Global.System.Data.DataSet
    
    Public Partial Class PackageRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaTaglia18() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePackage.QtaTaglia18Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaTaglia18' nella tabella 'Package' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePackage.QtaTaglia18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaTaglia19() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePackage.QtaTaglia19Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaTaglia19' nella tabella 'Package' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePackage.QtaTaglia19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaTaglia20() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePackage.QtaTaglia20Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaTaglia20' nella tabella 'Package' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePackage.QtaTaglia20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaTaglia21() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePackage.QtaTaglia21Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaTaglia21' nella tabella 'Package' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePackage.QtaTaglia21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaTaglia22() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePackage.QtaTaglia22Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaTaglia22' nella tabella 'Package' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePackage.QtaTaglia22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaTaglia23() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePackage.QtaTaglia23Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaTaglia23' nella tabella 'Package' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePackage.QtaTaglia23Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaTaglia24() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePackage.QtaTaglia24Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaTaglia24' nella tabella 'Package' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePackage.QtaTaglia24Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaTaglia25() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePackage.QtaTaglia25Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaTaglia25' nella tabella 'Package' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePackage.QtaTaglia25Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaTaglia26() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePackage.QtaTaglia26Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaTaglia26' nella tabella 'Package' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePackage.QtaTaglia26Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaTaglia27() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePackage.QtaTaglia27Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaTaglia27' nella tabella 'Package' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePackage.QtaTaglia27Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaTaglia28() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePackage.QtaTaglia28Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaTaglia28' nella tabella 'Package' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePackage.QtaTaglia28Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaTaglia29() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePackage.QtaTaglia29Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaTaglia29' nella tabella 'Package' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePackage.QtaTaglia29Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaTaglia30() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePackage.QtaTaglia30Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaTaglia30' nella tabella 'Package' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePackage.QtaTaglia30Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodiceSetTaglie() As String
            Get
                Try 
                    Return CType(Me(Me.tablePackage.CodiceSetTaglieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceSetTaglie' nella tabella 'Package' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePackage.CodiceSetTaglieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DtaIns() As Date
            Get
                Return CType(Me(Me.tablePackage.DtaInsColumn),Date)
            End Get
            Set
                Me(Me.tablePackage.DtaInsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DtaMod() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePackage.DtaModColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DtaMod' nella tabella 'Package' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePackage.DtaModColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescrizioneNull() As Boolean
            Return Me.IsNull(Me.tablePackage.DescrizioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescrizioneNull()
            Me(Me.tablePackage.DescrizioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaTaglia1Null() As Boolean
            Return Me.IsNull(Me.tablePackage.QtaTaglia1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaTaglia1Null()
            Me(Me.tablePackage.QtaTaglia1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaTaglia2Null() As Boolean
            Return Me.IsNull(Me.tablePackage.QtaTaglia2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaTaglia2Null()
            Me(Me.tablePackage.QtaTaglia2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaTaglia3Null() As Boolean
            Return Me.IsNull(Me.tablePackage.QtaTaglia3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaTaglia3Null()
            Me(Me.tablePackage.QtaTaglia3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaTaglia4Null() As Boolean
            Return Me.IsNull(Me.tablePackage.QtaTaglia4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaTaglia4Null()
            Me(Me.tablePackage.QtaTaglia4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaTaglia5Null() As Boolean
            Return Me.IsNull(Me.tablePackage.QtaTaglia5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaTaglia5Null()
            Me(Me.tablePackage.QtaTaglia5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaTaglia6Null() As Boolean
            Return Me.IsNull(Me.tablePackage.QtaTaglia6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaTaglia6Null()
            Me(Me.tablePackage.QtaTaglia6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaTaglia7Null() As Boolean
            Return Me.IsNull(Me.tablePackage.QtaTaglia7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaTaglia7Null()
            Me(Me.tablePackage.QtaTaglia7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaTaglia8Null() As Boolean
            Return Me.IsNull(Me.tablePackage.QtaTaglia8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaTaglia8Null()
            Me(Me.tablePackage.QtaTaglia8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaTaglia9Null() As Boolean
            Return Me.IsNull(Me.tablePackage.QtaTaglia9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaTaglia9Null()
            Me(Me.tablePackage.QtaTaglia9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaTaglia10Null() As Boolean
            Return Me.IsNull(Me.tablePackage.QtaTaglia10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaTaglia10Null()
            Me(Me.tablePackage.QtaTaglia10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaTaglia11Null() As Boolean
            Return Me.IsNull(Me.tablePackage.QtaTaglia11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaTaglia11Null()
            Me(Me.tablePackage.QtaTaglia11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaTaglia12Null() As Boolean
            Return Me.IsNull(Me.tablePackage.QtaTaglia12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaTaglia12Null()
            Me(Me.tablePackage.QtaTaglia12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaTaglia13Null() As Boolean
            Return Me.IsNull(Me.tablePackage.QtaTaglia13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaTaglia13Null()
            Me(Me.tablePackage.QtaTaglia13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaTaglia14Null() As Boolean
            Return Me.IsNull(Me.tablePackage.QtaTaglia14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaTaglia14Null()
            Me(Me.tablePackage.QtaTaglia14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaTaglia15Null() As Boolean
            Return Me.IsNull(Me.tablePackage.QtaTaglia15Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaTaglia15Null()
            Me(Me.tablePackage.QtaTaglia15Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaTaglia16Null() As Boolean
            Return Me.IsNull(Me.tablePackage.QtaTaglia16Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaTaglia16Null()
            Me(Me.tablePackage.QtaTaglia16Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaTaglia17Null() As Boolean
            Return Me.IsNull(Me.tablePackage.QtaTaglia17Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaTaglia17Null()
            Me(Me.tablePackage.QtaTaglia17Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaTaglia18Null() As Boolean
            Return Me.IsNull(Me.tablePackage.QtaTaglia18Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaTaglia18Null()
            Me(Me.tablePackage.QtaTaglia18Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaTaglia19Null() As Boolean
            Return Me.IsNull(Me.tablePackage.QtaTaglia19Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaTaglia19Null()
            Me(Me.tablePackage.QtaTaglia19Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaTaglia20Null() As Boolean
            Return Me.IsNull(Me.tablePackage.QtaTaglia20Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaTaglia20Null()
            Me(Me.tablePackage.QtaTaglia20Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaTaglia21Null() As Boolean
            Return Me.IsNull(Me.tablePackage.QtaTaglia21Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaTaglia21Null()
            Me(Me.tablePackage.QtaTaglia21Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaTaglia22Null() As Boolean
            Return Me.IsNull(Me.tablePackage.QtaTaglia22Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaTaglia22Null()
            Me(Me.tablePackage.QtaTaglia22Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaTaglia23Null() As Boolean
            Return Me.IsNull(Me.tablePackage.QtaTaglia23Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaTaglia23Null()
            Me(Me.tablePackage.QtaTaglia23Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaTaglia24Null() As Boolean
            Return Me.IsNull(Me.tablePackage.QtaTaglia24Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaTaglia24Null()
            Me(Me.tablePackage.QtaTaglia24Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaTaglia25Null() As Boolean
            Return Me.IsNull(Me.tablePackage.QtaTaglia25Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaTaglia25Null()
            Me(Me.tablePackage.QtaTaglia25Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaTaglia26Null() As Boolean
            Return Me.IsNull(Me.tablePackage.QtaTaglia26Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaTaglia26Null()
            Me(Me.tablePackage.QtaTaglia26Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaTaglia27Null() As Boolean
            Return Me.IsNull(Me.tablePackage.QtaTaglia27Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaTaglia27Null()
            Me(Me.tablePackage.QtaTaglia27Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaTaglia28Null() As Boolean
            Return Me.IsNull(Me.tablePackage.QtaTaglia28Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaTaglia28Null()
            Me(Me.tablePackage.QtaTaglia28Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaTaglia29Null() As Boolean
            Return Me.IsNull(Me.tablePackage.QtaTaglia29Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaTaglia29Null()
            Me(Me.tablePackage.QtaTaglia29Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaTaglia30Null() As Boolean
            Return Me.IsNull(Me.tablePackage.QtaTaglia30Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaTaglia30Null()
            Me(Me.tablePackage.QtaTaglia30Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodiceSetTaglieNull() As Boolean
            Return Me.IsNull(Me.tablePackage.CodiceSetTaglieColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodiceSetTaglieNull()
            Me(Me.tablePackage.CodiceSetTaglieColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDtaModNull() As Boolean
            Return Me.IsNull(Me.tablePackage.DtaModColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDtaModNull()
            Me(Me.tablePackage.DtaModColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class CausaleMagazzinoRow
        Inherits Global.System.Data.DataRow
        
        Private tableCausaleMagazzino As CausaleMagazzinoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCausaleMagazzino = CType(Me.Table,CausaleMagazzinoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableCausaleMagazzino.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableCausaleMagazzino.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codice() As String
            Get
                Return CType(Me(Me.tableCausaleMagazzino.CodiceColumn),String)
            End Get
            Set
                Me(Me.tableCausaleMagazzino.CodiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descrizione() As String
            Get
                Return CType(Me(Me.tableCausaleMagazzino.DescrizioneColumn),String)
            End Get
            Set
                Me(Me.tableCausaleMagazzino.DescrizioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoMovimento() As String
            Get
                Return CType(Me(Me.tableCausaleMagazzino.TipoMovimentoColumn),String)
            End Get
            Set
                Me(Me.tableCausaleMagazzino.TipoMovimentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ConsideraQta() As Boolean
            Get
                Return CType(Me(Me.tableCausaleMagazzino.ConsideraQtaColumn),Boolean)
            End Get
            Set
                Me(Me.tableCausaleMagazzino.ConsideraQtaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ConsideraValore() As Boolean
            Get
                Return CType(Me(Me.tableCausaleMagazzino.ConsideraValoreColumn),Boolean)
            End Get
            Set
                Me(Me.tableCausaleMagazzino.ConsideraValoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ConsideraInEC() As Boolean
            Get
                Return CType(Me(Me.tableCausaleMagazzino.ConsideraInECColumn),Boolean)
            End Get
            Set
                Me(Me.tableCausaleMagazzino.ConsideraInECColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MovimentaGiacenza() As Boolean
            Get
                Return CType(Me(Me.tableCausaleMagazzino.MovimentaGiacenzaColumn),Boolean)
            End Get
            Set
                Me(Me.tableCausaleMagazzino.MovimentaGiacenzaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Controparte() As String
            Get
                Try 
                    Return CType(Me(Me.tableCausaleMagazzino.ControparteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Controparte' nella tabella 'CausaleMagazzino' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCausaleMagazzino.ControparteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CausaleCollegata() As String
            Get
                Try 
                    Return CType(Me(Me.tableCausaleMagazzino.CausaleCollegataColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CausaleCollegata' nella tabella 'CausaleMagazzino' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCausaleMagazzino.CausaleCollegataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoCausale() As String
            Get
                Try 
                    Return CType(Me(Me.tableCausaleMagazzino.TipoCausaleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TipoCausale' nella tabella 'CausaleMagazzino' è DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableCausaleMagazzino.TipoCausaleColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
