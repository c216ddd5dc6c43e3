Option Strict Off
Option Explicit On

Namespace ContactNet
Partial Public Class ContactNetDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DocumentoTRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NoteMagazzino() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoT.NoteMagazzinoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NoteMagazzino' nella tabella 'DocumentoT' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoT.NoteMagazzinoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GroupIns() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoT.GroupInsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'GroupIns' nella tabella 'DocumentoT' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoT.GroupInsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserIns() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoT.UserInsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'UserIns' nella tabella 'DocumentoT' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoT.UserInsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DtaIns() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoT.DtaInsColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DtaIns' nella tabella 'DocumentoT' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoT.DtaInsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GroupMod() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoT.GroupModColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'GroupMod' nella tabella 'DocumentoT' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoT.GroupModColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserMod() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoT.UserModColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'UserMod' nella tabella 'DocumentoT' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoT.UserModColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DtaMod() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoT.DtaModColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DtaMod' nella tabella 'DocumentoT' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoT.DtaModColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumeroRiferimento() As String
            Get
                If Me.IsNumeroRiferimentoNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableDocumentoT.NumeroRiferimentoColumn),String)
                End If
            End Get
            Set
                Me(Me.tableDocumentoT.NumeroRiferimentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalePezziFattura() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoT.TotalePezziFatturaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TotalePezziFattura' nella tabella 'DocumentoT' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoT.TotalePezziFatturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDataNull() As Boolean
            Return Me.IsNull(Me.tableDocumentoT.DataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDataNull()
            Me(Me.tableDocumentoT.DataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAnnoStagioneNull() As Boolean
            Return Me.IsNull(Me.tableDocumentoT.AnnoStagioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAnnoStagioneNull()
            Me(Me.tableDocumentoT.AnnoStagioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipoNull() As Boolean
            Return Me.IsNull(Me.tableDocumentoT.TipoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipoNull()
            Me(Me.tableDocumentoT.TipoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCausaleNull() As Boolean
            Return Me.IsNull(Me.tableDocumentoT.CausaleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCausaleNull()
            Me(Me.tableDocumentoT.CausaleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDAnagraficaNull() As Boolean
            Return Me.IsNull(Me.tableDocumentoT.IDAnagraficaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDAnagraficaNull()
            Me(Me.tableDocumentoT.IDAnagraficaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatoNull() As Boolean
            Return Me.IsNull(Me.tableDocumentoT.StatoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatoNull()
            Me(Me.tableDocumentoT.StatoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatoEvasioneNull() As Boolean
            Return Me.IsNull(Me.tableDocumentoT.StatoEvasioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatoEvasioneNull()
            Me(Me.tableDocumentoT.StatoEvasioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAgenteNull() As Boolean
            Return Me.IsNull(Me.tableDocumentoT.AgenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAgenteNull()
            Me(Me.tableDocumentoT.AgenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProvvigioneNull() As Boolean
            Return Me.IsNull(Me.tableDocumentoT.ProvvigioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProvvigioneNull()
            Me(Me.tableDocumentoT.ProvvigioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSubAgenteNull() As Boolean
            Return Me.IsNull(Me.tableDocumentoT.SubAgenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSubAgenteNull()
            Me(Me.tableDocumentoT.SubAgenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSubAgente_ProvvNull() As Boolean
            Return Me.IsNull(Me.tableDocumentoT.SubAgente_ProvvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSubAgente_ProvvNull()
            Me(Me.tableDocumentoT.SubAgente_ProvvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDListinoNull() As Boolean
            Return Me.IsNull(Me.tableDocumentoT.IDListinoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDListinoNull()
            Me(Me.tableDocumentoT.IDListinoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDataConsegnaNull() As Boolean
            Return Me.IsNull(Me.tableDocumentoT.DataConsegnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDataConsegnaNull()
            Me(Me.tableDocumentoT.DataConsegnaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPagamentoNull() As Boolean
            Return Me.IsNull(Me.tableDocumentoT.PagamentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPagamentoNull()
            Me(Me.tableDocumentoT.PagamentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDecorrenzaPagamentoNull() As Boolean
            Return Me.IsNull(Me.tableDocumentoT.DecorrenzaPagamentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDecorrenzaPagamentoNull()
            Me(Me.tableDocumentoT.DecorrenzaPagamentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodiceSconto1Null() As Boolean
            Return Me.IsNull(Me.tableDocumentoT.CodiceSconto1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodiceSconto1Null()
            Me(Me.tableDocumentoT.CodiceSconto1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSconto1Null() As Boolean
            Return Me.IsNull(Me.tableDocumentoT.Sconto1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSconto1Null()
            Me(Me.tableDocumentoT.Sconto1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodiceSconto2Null() As Boolean
            Return Me.IsNull(Me.tableDocumentoT.CodiceSconto2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodiceSconto2Null()
            Me(Me.tableDocumentoT.CodiceSconto2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSconto2Null() As Boolean
            Return Me.IsNull(Me.tableDocumentoT.Sconto2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSconto2Null()
            Me(Me.tableDocumentoT.Sconto2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodiceSconto3Null() As Boolean
            Return Me.IsNull(Me.tableDocumentoT.CodiceSconto3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodiceSconto3Null()
            Me(Me.tableDocumentoT.CodiceSconto3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSconto3Null() As Boolean
            Return Me.IsNull(Me.tableDocumentoT.Sconto3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSconto3Null()
            Me(Me.tableDocumentoT.Sconto3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodiceSconto4Null() As Boolean
            Return Me.IsNull(Me.tableDocumentoT.CodiceSconto4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodiceSconto4Null()
            Me(Me.tableDocumentoT.CodiceSconto4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSconto4Null() As Boolean
            Return Me.IsNull(Me.tableDocumentoT.Sconto4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSconto4Null()
            Me(Me.tableDocumentoT.Sconto4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsResaNull() As Boolean
            Return Me.IsNull(Me.tableDocumentoT.ResaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetResaNull()
            Me(Me.tableDocumentoT.ResaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsConsegnaNull() As Boolean
            Return Me.IsNull(Me.tableDocumentoT.ConsegnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetConsegnaNull()
            Me(Me.tableDocumentoT.ConsegnaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCorriereNull() As Boolean
            Return Me.IsNull(Me.tableDocumentoT.CorriereColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCorriereNull()
            Me(Me.tableDocumentoT.CorriereColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMagazzinoNull() As Boolean
            Return Me.IsNull(Me.tableDocumentoT.MagazzinoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMagazzinoNull()
            Me(Me.tableDocumentoT.MagazzinoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalePezziNull() As Boolean
            Return Me.IsNull(Me.tableDocumentoT.TotalePezziColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalePezziNull()
            Me(Me.tableDocumentoT.TotalePezziColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalePezziEvasiNull() As Boolean
            Return Me.IsNull(Me.tableDocumentoT.TotalePezziEvasiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalePezziEvasiNull()
            Me(Me.tableDocumentoT.TotalePezziEvasiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotaleValoreLordoNull() As Boolean
            Return Me.IsNull(Me.tableDocumentoT.TotaleValoreLordoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotaleValoreLordoNull()
            Me(Me.tableDocumentoT.TotaleValoreLordoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotaleValoreNettoNull() As Boolean
            Return Me.IsNull(Me.tableDocumentoT.TotaleValoreNettoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotaleValoreNettoNull()
            Me(Me.tableDocumentoT.TotaleValoreNettoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsControlloNull() As Boolean
            Return Me.IsNull(Me.tableDocumentoT.ControlloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetControlloNull()
            Me(Me.tableDocumentoT.ControlloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsID_SpedNull() As Boolean
            Return Me.IsNull(Me.tableDocumentoT.ID_SpedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetID_SpedNull()
            Me(Me.tableDocumentoT.ID_SpedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodice_SpedNull() As Boolean
            Return Me.IsNull(Me.tableDocumentoT.Codice_SpedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodice_SpedNull()
            Me(Me.tableDocumentoT.Codice_SpedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRagioneSociale_SpedNull() As Boolean
            Return Me.IsNull(Me.tableDocumentoT.RagioneSociale_SpedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRagioneSociale_SpedNull()
            Me(Me.tableDocumentoT.RagioneSociale_SpedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRagioneSociale2_SpedNull() As Boolean
            Return Me.IsNull(Me.tableDocumentoT.RagioneSociale2_SpedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRagioneSociale2_SpedNull()
            Me(Me.tableDocumentoT.RagioneSociale2_SpedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIndirizzo_SpedNull() As Boolean
            Return Me.IsNull(Me.tableDocumentoT.Indirizzo_SpedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIndirizzo_SpedNull()
            Me(Me.tableDocumentoT.Indirizzo_SpedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCap_SpedNull() As Boolean
            Return Me.IsNull(Me.tableDocumentoT.Cap_SpedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCap_SpedNull()
            Me(Me.tableDocumentoT.Cap_SpedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLocalita_SpedNull() As Boolean
            Return Me.IsNull(Me.tableDocumentoT.Localita_SpedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLocalita_SpedNull()
            Me(Me.tableDocumentoT.Localita_SpedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProvincia_SpedNull() As Boolean
            Return Me.IsNull(Me.tableDocumentoT.Provincia_SpedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProvincia_SpedNull()
            Me(Me.tableDocumentoT.Provincia_SpedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoteNull() As Boolean
            Return Me.IsNull(Me.tableDocumentoT.NoteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoteNull()
            Me(Me.tableDocumentoT.NoteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoteSedeNull() As Boolean
            Return Me.IsNull(Me.tableDocumentoT.NoteSedeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoteSedeNull()
            Me(Me.tableDocumentoT.NoteSedeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoteMagazzinoNull() As Boolean
            Return Me.IsNull(Me.tableDocumentoT.NoteMagazzinoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoteMagazzinoNull()
            Me(Me.tableDocumentoT.NoteMagazzinoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGroupInsNull() As Boolean
            Return Me.IsNull(Me.tableDocumentoT.GroupInsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGroupInsNull()
            Me(Me.tableDocumentoT.GroupInsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserInsNull() As Boolean
            Return Me.IsNull(Me.tableDocumentoT.UserInsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserInsNull()
            Me(Me.tableDocumentoT.UserInsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDtaInsNull() As Boolean
            Return Me.IsNull(Me.tableDocumentoT.DtaInsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDtaInsNull()
            Me(Me.tableDocumentoT.DtaInsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGroupModNull() As Boolean
            Return Me.IsNull(Me.tableDocumentoT.GroupModColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGroupModNull()
            Me(Me.tableDocumentoT.GroupModColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserModNull() As Boolean
            Return Me.IsNull(Me.tableDocumentoT.UserModColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserModNull()
            Me(Me.tableDocumentoT.UserModColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDtaModNull() As Boolean
            Return Me.IsNull(Me.tableDocumentoT.DtaModColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDtaModNull()
            Me(Me.tableDocumentoT.DtaModColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumeroRiferimentoNull() As Boolean
            Return Me.IsNull(Me.tableDocumentoT.NumeroRiferimentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumeroRiferimentoNull()
            Me(Me.tableDocumentoT.NumeroRiferimentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalePezziFatturaNull() As Boolean
            Return Me.IsNull(Me.tableDocumentoT.TotalePezziFatturaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalePezziFatturaNull()
            Me(Me.tableDocumentoT.TotalePezziFatturaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetDocumentoDRows() As DocumentoDRow()
            If (Me.Table.ChildRelations("FK_DocumentoD_DocumentoT") Is Nothing) Then
                Return New DocumentoDRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_DocumentoD_DocumentoT")),DocumentoDRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ArchivioDocumentiRow
        Inherits Global.System.Data.DataRow
        
        Private tableArchivioDocumenti As ArchivioDocumentiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableArchivioDocumenti = CType(Me.Table,ArchivioDocumentiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codice() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivioDocumenti.CodiceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Codice' nella tabella 'ArchivioDocumenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioDocumenti.CodiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RagioneSociale() As String
            Get
                Return CType(Me(Me.tableArchivioDocumenti.RagioneSocialeColumn),String)
            End Get
            Set
                Me(Me.tableArchivioDocumenti.RagioneSocialeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
