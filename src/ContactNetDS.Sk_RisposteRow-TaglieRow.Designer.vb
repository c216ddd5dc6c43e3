Namespace ContactNet
Partial Public Class ContactNetDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Sk_RisposteRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetValoreRispostaNull()
            Me(Me.tableSk_Risposte.ValoreRispostaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Sk_ValoriRow
        Inherits Global.System.Data.DataRow
        
        Private tableSk_Valori As Sk_ValoriDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSk_Valori = CType(Me.Table,Sk_ValoriDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDValore() As System.Guid
            Get
                Dim Value As Object = Me(Me.tableSk_Valori.IDValoreColumn)
                If (Value Is Nothing) Then
                    Return New System.Guid()
                Else
                    Return CType(Value,System.Guid)
                End If
            End Get
            Set
                Me(Me.tableSk_Valori.IDValoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDDomanda() As System.Guid
            Get
                Try 
                    Dim Value As Object = Me(Me.tableSk_Valori.IDDomandaColumn)
                    If (Value Is Nothing) Then
                        Return New System.Guid()
                    Else
                        Return CType(Value,System.Guid)
                    End If
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IDDomanda' nella tabella 'Sk_Valori' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSk_Valori.IDDomandaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sequenza() As Integer
            Get
                Return CType(Me(Me.tableSk_Valori.SequenzaColumn),Integer)
            End Get
            Set
                Me(Me.tableSk_Valori.SequenzaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Valore() As String
            Get
                Return CType(Me(Me.tableSk_Valori.ValoreColumn),String)
            End Get
            Set
                Me(Me.tableSk_Valori.ValoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sk_DomandeRow() As Sk_DomandeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Sk_Valori_Sk_Domande")),Sk_DomandeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Sk_Valori_Sk_Domande"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDDomandaNull() As Boolean
            Return Me.IsNull(Me.tableSk_Valori.IDDomandaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDDomandaNull()
            Me(Me.tableSk_Valori.IDDomandaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SkedeRow
        Inherits Global.System.Data.DataRow
        
        Private tableSkede As SkedeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSkede = CType(Me.Table,SkedeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDSkeda() As System.Guid
            Get
                Dim Value As Object = Me(Me.tableSkede.IDSkedaColumn)
                If (Value Is Nothing) Then
                    Return New System.Guid()
                Else
                    Return CType(Value,System.Guid)
                End If
            End Get
            Set
                Me(Me.tableSkede.IDSkedaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tabella() As String
            Get
                Return CType(Me(Me.tableSkede.TabellaColumn),String)
            End Get
            Set
                Me(Me.tableSkede.TabellaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sequenza() As Integer
            Get
                Return CType(Me(Me.tableSkede.SequenzaColumn),Integer)
            End Get
            Set
                Me(Me.tableSkede.SequenzaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesSkeda() As String
            Get
                Return CType(Me(Me.tableSkede.DesSkedaColumn),String)
            End Get
            Set
                Me(Me.tableSkede.DesSkedaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetSk_FamiglieRows() As Sk_FamiglieRow()
            If (Me.Table.ChildRelations("FK_Sk_Famiglie_Skede") Is Nothing) Then
                Return New Sk_FamiglieRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_Sk_Famiglie_Skede")),Sk_FamiglieRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TaglieRow
        Inherits Global.System.Data.DataRow
        
        Private tableTaglie As TaglieDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTaglie = CType(Me.Table,TaglieDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As System.Guid
            Get
                Dim Value As Object = Me(Me.tableTaglie.IDColumn)
                If (Value Is Nothing) Then
                    Return New System.Guid()
                Else
                    Return CType(Value,System.Guid)
                End If
            End Get
            Set
                Me(Me.tableTaglie.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codice() As String
            Get
                Return CType(Me(Me.tableTaglie.CodiceColumn),String)
            End Get
            Set
                Me(Me.tableTaglie.CodiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descrizione() As String
            Get
                Try 
                    Return CType(Me(Me.tableTaglie.DescrizioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Descrizione' nella tabella 'Taglie' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaglie.DescrizioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Taglia1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTaglie.Taglia1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Taglia1' nella tabella 'Taglie' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaglie.Taglia1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Taglia2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTaglie.Taglia2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Taglia2' nella tabella 'Taglie' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaglie.Taglia2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Taglia3() As String
            Get
                Try 
                    Return CType(Me(Me.tableTaglie.Taglia3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Taglia3' nella tabella 'Taglie' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaglie.Taglia3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Taglia4() As String
            Get
                Try 
                    Return CType(Me(Me.tableTaglie.Taglia4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Taglia4' nella tabella 'Taglie' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaglie.Taglia4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Taglia5() As String
            Get
                Try 
                    Return CType(Me(Me.tableTaglie.Taglia5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Taglia5' nella tabella 'Taglie' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaglie.Taglia5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Taglia6() As String
            Get
                Try 
                    Return CType(Me(Me.tableTaglie.Taglia6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Taglia6' nella tabella 'Taglie' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaglie.Taglia6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Taglia7() As String
            Get
                Try 
                    Return CType(Me(Me.tableTaglie.Taglia7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Taglia7' nella tabella 'Taglie' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaglie.Taglia7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Taglia8() As String
            Get
                Try 
                    Return CType(Me(Me.tableTaglie.Taglia8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Taglia8' nella tabella 'Taglie' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaglie.Taglia8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Taglia9() As String
            Get
                Try 
                    Return CType(Me(Me.tableTaglie.Taglia9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Taglia9' nella tabella 'Taglie' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaglie.Taglia9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Taglia10() As String
            Get
                Try 
                    Return CType(Me(Me.tableTaglie.Taglia10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Taglia10' nella tabella 'Taglie' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaglie.Taglia10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Taglia11() As String
            Get
                Try 
                    Return CType(Me(Me.tableTaglie.Taglia11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Taglia11' nella tabella 'Taglie' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaglie.Taglia11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Taglia12() As String
            Get
                Try 
                    Return CType(Me(Me.tableTaglie.Taglia12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Taglia12' nella tabella 'Taglie' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaglie.Taglia12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Taglia13() As String
            Get
                Try 
                    Return CType(Me(Me.tableTaglie.Taglia13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Taglia13' nella tabella 'Taglie' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaglie.Taglia13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Taglia14() As String
            Get
                Try 
                    Return CType(Me(Me.tableTaglie.Taglia14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Taglia14' nella tabella 'Taglie' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaglie.Taglia14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Taglia15() As String
            Get
                Try 
                    Return CType(Me(Me.tableTaglie.Taglia15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Taglia15' nella tabella 'Taglie' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaglie.Taglia15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Taglia16() As String
            Get
                Try 
                    Return CType(Me(Me.tableTaglie.Taglia16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Taglia16' nella tabella 'Taglie' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaglie.Taglia16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Taglia17() As String
            Get
                Try 
                    Return CType(Me(Me.tableTaglie.Taglia17Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Taglia17' nella tabella 'Taglie' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaglie.Taglia17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Taglia18() As String
            Get
                Try 
                    Return CType(Me(Me.tableTaglie.Taglia18Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Taglia18' nella tabella 'Taglie' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaglie.Taglia18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Taglia19() As String
            Get
                Try 
                    Return CType(Me(Me.tableTaglie.Taglia19Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Taglia19' nella tabella 'Taglie' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaglie.Taglia19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Taglia20() As String
            Get
                Try 
                    Return CType(Me(Me.tableTaglie.Taglia20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Taglia20' nella tabella 'Taglie' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaglie.Taglia20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Taglia21() As String
            Get
                Try 
                    Return CType(Me(Me.tableTaglie.Taglia21Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Taglia21' nella tabella 'Taglie' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaglie.Taglia21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Taglia22() As String
            Get
                Try 
                    Return CType(Me(Me.tableTaglie.Taglia22Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Taglia22' nella tabella 'Taglie' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaglie.Taglia22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Taglia23() As String
            Get
                Try 
                    Return CType(Me(Me.tableTaglie.Taglia23Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Taglia23' nella tabella 'Taglie' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaglie.Taglia23Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Taglia24() As String
            Get
                Try 
                    Return CType(Me(Me.tableTaglie.Taglia24Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Taglia24' nella tabella 'Taglie' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaglie.Taglia24Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Taglia25() As String
            Get
                Try 
                    Return CType(Me(Me.tableTaglie.Taglia25Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Taglia25' nella tabella 'Taglie' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaglie.Taglia25Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Taglia26() As String
            Get
                Try 
                    Return CType(Me(Me.tableTaglie.Taglia26Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Taglia26' nella tabella 'Taglie' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaglie.Taglia26Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Taglia27() As String
            Get
                Try 
                    Return CType(Me(Me.tableTaglie.Taglia27Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Taglia27' nella tabella 'Taglie' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaglie.Taglia27Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Taglia28() As String
            Get
                Try 
                    Return CType(Me(Me.tableTaglie.Taglia28Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Taglia28' nella tabella 'Taglie' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaglie.Taglia28Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Taglia29() As String
            Get
                Try 
                    Return CType(Me(Me.tableTaglie.Taglia29Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Taglia29' nella tabella 'Taglie' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaglie.Taglia29Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Taglia30() As String
            Get
                Try 
                    Return CType(Me(Me.tableTaglie.Taglia30Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Taglia30' nella tabella 'Taglie' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaglie.Taglia30Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DtaIns() As Date
            Get
                Return CType(Me(Me.tableTaglie.DtaInsColumn),Date)
            End Get
            Set
                Me(Me.tableTaglie.DtaInsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DtaMod() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTaglie.DtaModColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DtaMod' nella tabella 'Taglie' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaglie.DtaModColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescrizioneNull() As Boolean
            Return Me.IsNull(Me.tableTaglie.DescrizioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescrizioneNull()
            Me(Me.tableTaglie.DescrizioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaglia1Null() As Boolean
            Return Me.IsNull(Me.tableTaglie.Taglia1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaglia1Null()
            Me(Me.tableTaglie.Taglia1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaglia2Null() As Boolean
            Return Me.IsNull(Me.tableTaglie.Taglia2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaglia2Null()
            Me(Me.tableTaglie.Taglia2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaglia3Null() As Boolean
            Return Me.IsNull(Me.tableTaglie.Taglia3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaglia3Null()
            Me(Me.tableTaglie.Taglia3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaglia4Null() As Boolean
            Return Me.IsNull(Me.tableTaglie.Taglia4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaglia4Null()
            Me(Me.tableTaglie.Taglia4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaglia5Null() As Boolean
            Return Me.IsNull(Me.tableTaglie.Taglia5Column)
        End Function
        
    End Class
    
End Class
End Namespace
