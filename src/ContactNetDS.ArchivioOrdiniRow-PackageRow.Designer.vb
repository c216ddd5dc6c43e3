Option Strict Off
Option Explicit On

Namespace ContactNet
Partial Public Class ContactNetDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ArchivioOrdiniRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSubAgente_ProvvNull()
            Me(Me.tableArchivioOrdini.SubAgente_ProvvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDListinoNull() As Boolean
            Return Me.IsNull(Me.tableArchivioOrdini.IDListinoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDListinoNull()
            Me(Me.tableArchivioOrdini.IDListinoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDataConsegnaNull() As Boolean
            Return Me.IsNull(Me.tableArchivioOrdini.DataConsegnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDataConsegnaNull()
            Me(Me.tableArchivioOrdini.DataConsegnaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPagamentoNull() As Boolean
            Return Me.IsNull(Me.tableArchivioOrdini.PagamentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPagamentoNull()
            Me(Me.tableArchivioOrdini.PagamentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDecorrenzaPagamentoNull() As Boolean
            Return Me.IsNull(Me.tableArchivioOrdini.DecorrenzaPagamentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDecorrenzaPagamentoNull()
            Me(Me.tableArchivioOrdini.DecorrenzaPagamentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodiceSconto1Null() As Boolean
            Return Me.IsNull(Me.tableArchivioOrdini.CodiceSconto1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodiceSconto1Null()
            Me(Me.tableArchivioOrdini.CodiceSconto1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSconto1Null() As Boolean
            Return Me.IsNull(Me.tableArchivioOrdini.Sconto1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSconto1Null()
            Me(Me.tableArchivioOrdini.Sconto1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodiceSconto2Null() As Boolean
            Return Me.IsNull(Me.tableArchivioOrdini.CodiceSconto2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodiceSconto2Null()
            Me(Me.tableArchivioOrdini.CodiceSconto2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSconto2Null() As Boolean
            Return Me.IsNull(Me.tableArchivioOrdini.Sconto2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSconto2Null()
            Me(Me.tableArchivioOrdini.Sconto2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodiceSconto3Null() As Boolean
            Return Me.IsNull(Me.tableArchivioOrdini.CodiceSconto3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodiceSconto3Null()
            Me(Me.tableArchivioOrdini.CodiceSconto3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSconto3Null() As Boolean
            Return Me.IsNull(Me.tableArchivioOrdini.Sconto3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSconto3Null()
            Me(Me.tableArchivioOrdini.Sconto3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodiceSconto4Null() As Boolean
            Return Me.IsNull(Me.tableArchivioOrdini.CodiceSconto4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodiceSconto4Null()
            Me(Me.tableArchivioOrdini.CodiceSconto4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSconto4Null() As Boolean
            Return Me.IsNull(Me.tableArchivioOrdini.Sconto4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSconto4Null()
            Me(Me.tableArchivioOrdini.Sconto4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsResaNull() As Boolean
            Return Me.IsNull(Me.tableArchivioOrdini.ResaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetResaNull()
            Me(Me.tableArchivioOrdini.ResaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsConsegnaNull() As Boolean
            Return Me.IsNull(Me.tableArchivioOrdini.ConsegnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetConsegnaNull()
            Me(Me.tableArchivioOrdini.ConsegnaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCorriereNull() As Boolean
            Return Me.IsNull(Me.tableArchivioOrdini.CorriereColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCorriereNull()
            Me(Me.tableArchivioOrdini.CorriereColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMagazzinoNull() As Boolean
            Return Me.IsNull(Me.tableArchivioOrdini.MagazzinoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMagazzinoNull()
            Me(Me.tableArchivioOrdini.MagazzinoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalePezziNull() As Boolean
            Return Me.IsNull(Me.tableArchivioOrdini.TotalePezziColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalePezziNull()
            Me(Me.tableArchivioOrdini.TotalePezziColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotaleValoreLordoNull() As Boolean
            Return Me.IsNull(Me.tableArchivioOrdini.TotaleValoreLordoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotaleValoreLordoNull()
            Me(Me.tableArchivioOrdini.TotaleValoreLordoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotaleValoreNettoNull() As Boolean
            Return Me.IsNull(Me.tableArchivioOrdini.TotaleValoreNettoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotaleValoreNettoNull()
            Me(Me.tableArchivioOrdini.TotaleValoreNettoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsControlloNull() As Boolean
            Return Me.IsNull(Me.tableArchivioOrdini.ControlloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetControlloNull()
            Me(Me.tableArchivioOrdini.ControlloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsID_SpedNull() As Boolean
            Return Me.IsNull(Me.tableArchivioOrdini.ID_SpedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetID_SpedNull()
            Me(Me.tableArchivioOrdini.ID_SpedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodice_SpedNull() As Boolean
            Return Me.IsNull(Me.tableArchivioOrdini.Codice_SpedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodice_SpedNull()
            Me(Me.tableArchivioOrdini.Codice_SpedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRagioneSociale_SpedNull() As Boolean
            Return Me.IsNull(Me.tableArchivioOrdini.RagioneSociale_SpedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRagioneSociale_SpedNull()
            Me(Me.tableArchivioOrdini.RagioneSociale_SpedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRagioneSociale2_SpedNull() As Boolean
            Return Me.IsNull(Me.tableArchivioOrdini.RagioneSociale2_SpedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRagioneSociale2_SpedNull()
            Me(Me.tableArchivioOrdini.RagioneSociale2_SpedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIndirizzo_SpedNull() As Boolean
            Return Me.IsNull(Me.tableArchivioOrdini.Indirizzo_SpedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIndirizzo_SpedNull()
            Me(Me.tableArchivioOrdini.Indirizzo_SpedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCap_SpedNull() As Boolean
            Return Me.IsNull(Me.tableArchivioOrdini.Cap_SpedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCap_SpedNull()
            Me(Me.tableArchivioOrdini.Cap_SpedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLocalita_SpedNull() As Boolean
            Return Me.IsNull(Me.tableArchivioOrdini.Localita_SpedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLocalita_SpedNull()
            Me(Me.tableArchivioOrdini.Localita_SpedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProvincia_SpedNull() As Boolean
            Return Me.IsNull(Me.tableArchivioOrdini.Provincia_SpedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProvincia_SpedNull()
            Me(Me.tableArchivioOrdini.Provincia_SpedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoteNull() As Boolean
            Return Me.IsNull(Me.tableArchivioOrdini.NoteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoteNull()
            Me(Me.tableArchivioOrdini.NoteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoteSedeNull() As Boolean
            Return Me.IsNull(Me.tableArchivioOrdini.NoteSedeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoteSedeNull()
            Me(Me.tableArchivioOrdini.NoteSedeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoteMagazzinoNull() As Boolean
            Return Me.IsNull(Me.tableArchivioOrdini.NoteMagazzinoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoteMagazzinoNull()
            Me(Me.tableArchivioOrdini.NoteMagazzinoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGroupInsNull() As Boolean
            Return Me.IsNull(Me.tableArchivioOrdini.GroupInsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGroupInsNull()
            Me(Me.tableArchivioOrdini.GroupInsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserInsNull() As Boolean
            Return Me.IsNull(Me.tableArchivioOrdini.UserInsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserInsNull()
            Me(Me.tableArchivioOrdini.UserInsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDtaInsNull() As Boolean
            Return Me.IsNull(Me.tableArchivioOrdini.DtaInsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDtaInsNull()
            Me(Me.tableArchivioOrdini.DtaInsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGroupModNull() As Boolean
            Return Me.IsNull(Me.tableArchivioOrdini.GroupModColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGroupModNull()
            Me(Me.tableArchivioOrdini.GroupModColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserModNull() As Boolean
            Return Me.IsNull(Me.tableArchivioOrdini.UserModColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserModNull()
            Me(Me.tableArchivioOrdini.UserModColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDtaModNull() As Boolean
            Return Me.IsNull(Me.tableArchivioOrdini.DtaModColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDtaModNull()
            Me(Me.tableArchivioOrdini.DtaModColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class PackageRow
        Inherits Global.System.Data.DataRow
        
        Private tablePackage As PackageDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePackage = CType(Me.Table,PackageDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Global.System.Guid
            Get
                Dim emptyValue As System.Guid
                emptyValue = CType(Nothing,System.Guid)
                Dim fieldValue As Object
                fieldValue = Me(Me.tablePackage.IDColumn)
                If (fieldValue Is Nothing) OrElse Global.System.Convert.IsDBNull(fieldValue) Then
                    Return emptyValue
                Else
                    Return CType(fieldValue,System.Guid)
                End If
            End Get
            Set
                Me(Me.tablePackage.IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codice() As String
            Get
                Return CType(Me(Me.tablePackage.CodiceColumn),String)
            End Get
            Set
                Me(Me.tablePackage.CodiceColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descrizione() As String
            Get
                Try 
                    Return CType(Me(Me.tablePackage.DescrizioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Descrizione' nella tabella 'Package' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePackage.DescrizioneColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaTaglia1() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePackage.QtaTaglia1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaTaglia1' nella tabella 'Package' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePackage.QtaTaglia1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaTaglia2() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePackage.QtaTaglia2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaTaglia2' nella tabella 'Package' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePackage.QtaTaglia2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaTaglia3() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePackage.QtaTaglia3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaTaglia3' nella tabella 'Package' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePackage.QtaTaglia3Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaTaglia4() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePackage.QtaTaglia4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaTaglia4' nella tabella 'Package' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePackage.QtaTaglia4Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaTaglia5() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePackage.QtaTaglia5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaTaglia5' nella tabella 'Package' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePackage.QtaTaglia5Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaTaglia6() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePackage.QtaTaglia6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaTaglia6' nella tabella 'Package' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePackage.QtaTaglia6Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaTaglia7() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePackage.QtaTaglia7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaTaglia7' nella tabella 'Package' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePackage.QtaTaglia7Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaTaglia8() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePackage.QtaTaglia8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaTaglia8' nella tabella 'Package' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePackage.QtaTaglia8Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaTaglia9() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePackage.QtaTaglia9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaTaglia9' nella tabella 'Package' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePackage.QtaTaglia9Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaTaglia10() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePackage.QtaTaglia10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaTaglia10' nella tabella 'Package' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePackage.QtaTaglia10Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaTaglia11() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePackage.QtaTaglia11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaTaglia11' nella tabella 'Package' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePackage.QtaTaglia11Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaTaglia12() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePackage.QtaTaglia12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaTaglia12' nella tabella 'Package' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePackage.QtaTaglia12Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaTaglia13() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePackage.QtaTaglia13Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaTaglia13' nella tabella 'Package' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePackage.QtaTaglia13Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaTaglia14() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePackage.QtaTaglia14Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaTaglia14' nella tabella 'Package' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePackage.QtaTaglia14Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaTaglia15() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePackage.QtaTaglia15Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaTaglia15' nella tabella 'Package' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePackage.QtaTaglia15Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaTaglia16() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePackage.QtaTaglia16Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaTaglia16' nella tabella 'Package' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePackage.QtaTaglia16Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaTaglia17() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePackage.QtaTaglia17Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaTaglia17' nella tabella 'Package' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePackage.QtaTaglia17Column) = value
            End Set
        End Property

    End Class

End Class
End Namespace
