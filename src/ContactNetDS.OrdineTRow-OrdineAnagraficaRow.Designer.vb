Option Strict Off
Option Explicit On

Namespace ContactNet
Partial Public Class ContactNetDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class OrdineTRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDataConsegnaNull() As Boolean
            Return Me.IsNull(Me.tableOrdineT.DataConsegnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDataConsegnaNull()
            Me(Me.tableOrdineT.DataConsegnaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPagamentoNull() As Boolean
            Return Me.IsNull(Me.tableOrdineT.PagamentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPagamentoNull()
            Me(Me.tableOrdineT.PagamentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDecorrenzaPagamentoNull() As Boolean
            Return Me.IsNull(Me.tableOrdineT.DecorrenzaPagamentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDecorrenzaPagamentoNull()
            Me(Me.tableOrdineT.DecorrenzaPagamentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodiceSconto1Null() As Boolean
            Return Me.IsNull(Me.tableOrdineT.CodiceSconto1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodiceSconto1Null()
            Me(Me.tableOrdineT.CodiceSconto1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSconto1Null() As Boolean
            Return Me.IsNull(Me.tableOrdineT.Sconto1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSconto1Null()
            Me(Me.tableOrdineT.Sconto1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodiceSconto2Null() As Boolean
            Return Me.IsNull(Me.tableOrdineT.CodiceSconto2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodiceSconto2Null()
            Me(Me.tableOrdineT.CodiceSconto2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSconto2Null() As Boolean
            Return Me.IsNull(Me.tableOrdineT.Sconto2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSconto2Null()
            Me(Me.tableOrdineT.Sconto2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodiceSconto3Null() As Boolean
            Return Me.IsNull(Me.tableOrdineT.CodiceSconto3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodiceSconto3Null()
            Me(Me.tableOrdineT.CodiceSconto3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSconto3Null() As Boolean
            Return Me.IsNull(Me.tableOrdineT.Sconto3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSconto3Null()
            Me(Me.tableOrdineT.Sconto3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodiceSconto4Null() As Boolean
            Return Me.IsNull(Me.tableOrdineT.CodiceSconto4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodiceSconto4Null()
            Me(Me.tableOrdineT.CodiceSconto4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSconto4Null() As Boolean
            Return Me.IsNull(Me.tableOrdineT.Sconto4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSconto4Null()
            Me(Me.tableOrdineT.Sconto4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsConsegnaNull() As Boolean
            Return Me.IsNull(Me.tableOrdineT.ConsegnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetConsegnaNull()
            Me(Me.tableOrdineT.ConsegnaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCorriereNull() As Boolean
            Return Me.IsNull(Me.tableOrdineT.CorriereColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCorriereNull()
            Me(Me.tableOrdineT.CorriereColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMagazzinoNull() As Boolean
            Return Me.IsNull(Me.tableOrdineT.MagazzinoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMagazzinoNull()
            Me(Me.tableOrdineT.MagazzinoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalePezziNull() As Boolean
            Return Me.IsNull(Me.tableOrdineT.TotalePezziColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalePezziNull()
            Me(Me.tableOrdineT.TotalePezziColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotaleValoreLordoNull() As Boolean
            Return Me.IsNull(Me.tableOrdineT.TotaleValoreLordoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotaleValoreLordoNull()
            Me(Me.tableOrdineT.TotaleValoreLordoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotaleValoreNettoNull() As Boolean
            Return Me.IsNull(Me.tableOrdineT.TotaleValoreNettoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotaleValoreNettoNull()
            Me(Me.tableOrdineT.TotaleValoreNettoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsControlloNull() As Boolean
            Return Me.IsNull(Me.tableOrdineT.ControlloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetControlloNull()
            Me(Me.tableOrdineT.ControlloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsID_SpedNull() As Boolean
            Return Me.IsNull(Me.tableOrdineT.ID_SpedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetID_SpedNull()
            Me(Me.tableOrdineT.ID_SpedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodice_SpedNull() As Boolean
            Return Me.IsNull(Me.tableOrdineT.Codice_SpedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodice_SpedNull()
            Me(Me.tableOrdineT.Codice_SpedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRagioneSociale_SpedNull() As Boolean
            Return Me.IsNull(Me.tableOrdineT.RagioneSociale_SpedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRagioneSociale_SpedNull()
            Me(Me.tableOrdineT.RagioneSociale_SpedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRagioneSociale2_SpedNull() As Boolean
            Return Me.IsNull(Me.tableOrdineT.RagioneSociale2_SpedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRagioneSociale2_SpedNull()
            Me(Me.tableOrdineT.RagioneSociale2_SpedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIndirizzo_SpedNull() As Boolean
            Return Me.IsNull(Me.tableOrdineT.Indirizzo_SpedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIndirizzo_SpedNull()
            Me(Me.tableOrdineT.Indirizzo_SpedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCap_SpedNull() As Boolean
            Return Me.IsNull(Me.tableOrdineT.Cap_SpedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCap_SpedNull()
            Me(Me.tableOrdineT.Cap_SpedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLocalita_SpedNull() As Boolean
            Return Me.IsNull(Me.tableOrdineT.Localita_SpedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLocalita_SpedNull()
            Me(Me.tableOrdineT.Localita_SpedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProvincia_SpedNull() As Boolean
            Return Me.IsNull(Me.tableOrdineT.Provincia_SpedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProvincia_SpedNull()
            Me(Me.tableOrdineT.Provincia_SpedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoteNull() As Boolean
            Return Me.IsNull(Me.tableOrdineT.NoteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoteNull()
            Me(Me.tableOrdineT.NoteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoteSedeNull() As Boolean
            Return Me.IsNull(Me.tableOrdineT.NoteSedeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoteSedeNull()
            Me(Me.tableOrdineT.NoteSedeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoteMagazzinoNull() As Boolean
            Return Me.IsNull(Me.tableOrdineT.NoteMagazzinoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoteMagazzinoNull()
            Me(Me.tableOrdineT.NoteMagazzinoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGroupInsNull() As Boolean
            Return Me.IsNull(Me.tableOrdineT.GroupInsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGroupInsNull()
            Me(Me.tableOrdineT.GroupInsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserInsNull() As Boolean
            Return Me.IsNull(Me.tableOrdineT.UserInsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserInsNull()
            Me(Me.tableOrdineT.UserInsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDtaInsNull() As Boolean
            Return Me.IsNull(Me.tableOrdineT.DtaInsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDtaInsNull()
            Me(Me.tableOrdineT.DtaInsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGroupModNull() As Boolean
            Return Me.IsNull(Me.tableOrdineT.GroupModColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGroupModNull()
            Me(Me.tableOrdineT.GroupModColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserModNull() As Boolean
            Return Me.IsNull(Me.tableOrdineT.UserModColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserModNull()
            Me(Me.tableOrdineT.UserModColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDtaModNull() As Boolean
            Return Me.IsNull(Me.tableOrdineT.DtaModColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDtaModNull()
            Me(Me.tableOrdineT.DtaModColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsResaNull() As Boolean
            Return Me.IsNull(Me.tableOrdineT.ResaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetResaNull()
            Me(Me.tableOrdineT.ResaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetOrdineDRows() As OrdineDRow()
            If (Me.Table.ChildRelations("FK_OrdineD_OrdineT") Is Nothing) Then
                Return New OrdineDRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_OrdineD_OrdineT")),OrdineDRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class UtenteRow
        Inherits Global.System.Data.DataRow
        
        Private tableUtente As UtenteDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableUtente = CType(Me.Table,UtenteDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nome() As String
            Get
                Return CType(Me(Me.tableUtente.NomeColumn),String)
            End Get
            Set
                Me(Me.tableUtente.NomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Password() As String
            Get
                Return CType(Me(Me.tableUtente.PasswordColumn),String)
            End Get
            Set
                Me(Me.tableUtente.PasswordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descrizione() As String
            Get
                Try 
                    Return CType(Me(Me.tableUtente.DescrizioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Descrizione' nella tabella 'Utente' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUtente.DescrizioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserIns() As String
            Get
                Return CType(Me(Me.tableUtente.UserInsColumn),String)
            End Get
            Set
                Me(Me.tableUtente.UserInsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DataIns() As Date
            Get
                Return CType(Me(Me.tableUtente.DataInsColumn),Date)
            End Get
            Set
                Me(Me.tableUtente.DataInsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tipo() As String
            Get
                Return CType(Me(Me.tableUtente.TipoColumn),String)
            End Get
            Set
                Me(Me.tableUtente.TipoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserMod() As String
            Get
                Try 
                    Return CType(Me(Me.tableUtente.UserModColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'UserMod' nella tabella 'Utente' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUtente.UserModColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DataMod() As Date
            Get
                Try 
                    Return CType(Me(Me.tableUtente.DataModColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataMod' nella tabella 'Utente' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUtente.DataModColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescrizioneNull() As Boolean
            Return Me.IsNull(Me.tableUtente.DescrizioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescrizioneNull()
            Me(Me.tableUtente.DescrizioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserModNull() As Boolean
            Return Me.IsNull(Me.tableUtente.UserModColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserModNull()
            Me(Me.tableUtente.UserModColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDataModNull() As Boolean
            Return Me.IsNull(Me.tableUtente.DataModColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDataModNull()
            Me(Me.tableUtente.DataModColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class OrdineAnagraficaRow
        Inherits Global.System.Data.DataRow
        
        Private tableOrdineAnagrafica As OrdineAnagraficaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOrdineAnagrafica = CType(Me.Table,OrdineAnagraficaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codice() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdineAnagrafica.CodiceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Codice' nella tabella 'OrdineAnagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineAnagrafica.CodiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RagioneSociale() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdineAnagrafica.RagioneSocialeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'RagioneSociale' nella tabella 'OrdineAnagrafica' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineAnagrafica.RagioneSocialeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumeroOrdineT() As String
            Get
                Return CType(Me(Me.tableOrdineAnagrafica.NumeroOrdineTColumn),String)
            End Get
            Set
                Me(Me.tableOrdineAnagrafica.NumeroOrdineTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Data() As Date
            Get
                Try 
                    Return CType(Me(Me.tableOrdineAnagrafica.DataColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Data' nella tabella 'OrdineAnagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineAnagrafica.DataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AnnoStagione() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdineAnagrafica.AnnoStagioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnnoStagione' nella tabella 'OrdineAnagrafica' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineAnagrafica.AnnoStagioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StatoOrdine() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdineAnagrafica.StatoOrdineColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'StatoOrdine' nella tabella 'OrdineAnagrafica' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineAnagrafica.StatoOrdineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StatoEvasione() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdineAnagrafica.StatoEvasioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'StatoEvasione' nella tabella 'OrdineAnagrafica' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineAnagrafica.StatoEvasioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Agente() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdineAnagrafica.AgenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Agente' nella tabella 'OrdineAnagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineAnagrafica.AgenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalePezzi() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineAnagrafica.TotalePezziColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TotalePezzi' nella tabella 'OrdineAnagrafica' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineAnagrafica.TotalePezziColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotaleValoreLordo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdineAnagrafica.TotaleValoreLordoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TotaleValoreLordo' nella tabella 'OrdineAnagrafica' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineAnagrafica.TotaleValoreLordoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codice_Sped() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdineAnagrafica.Codice_SpedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Codice_Sped' nella tabella 'OrdineAnagrafica' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineAnagrafica.Codice_SpedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RagioneSociale_Sped() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdineAnagrafica.RagioneSociale_SpedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'RagioneSociale_Sped' nella tabella 'OrdineAnagrafica' è"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineAnagrafica.RagioneSociale_SpedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Indirizzo_Sped() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdineAnagrafica.Indirizzo_SpedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Indirizzo_Sped' nella tabella 'OrdineAnagrafica' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineAnagrafica.Indirizzo_SpedColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
