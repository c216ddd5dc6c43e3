Namespace ContactNet
Partial Public Class ContactNetDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ArchivioOrdiniRow
        Inherits Global.System.Data.DataRow
        
        Private tableArchivioOrdini As ArchivioOrdiniDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodiceSconto2() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivioOrdini.CodiceSconto2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceSconto2' nella tabella 'ArchivioOrdini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioOrdini.CodiceSconto2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sconto2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArchivioOrdini.Sconto2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Sconto2' nella tabella 'ArchivioOrdini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioOrdini.Sconto2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodiceSconto3() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivioOrdini.CodiceSconto3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceSconto3' nella tabella 'ArchivioOrdini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioOrdini.CodiceSconto3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sconto3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArchivioOrdini.Sconto3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Sconto3' nella tabella 'ArchivioOrdini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioOrdini.Sconto3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodiceSconto4() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivioOrdini.CodiceSconto4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceSconto4' nella tabella 'ArchivioOrdini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioOrdini.CodiceSconto4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sconto4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArchivioOrdini.Sconto4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Sconto4' nella tabella 'ArchivioOrdini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioOrdini.Sconto4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Resa() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableArchivioOrdini.ResaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Resa' nella tabella 'ArchivioOrdini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioOrdini.ResaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Consegna() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivioOrdini.ConsegnaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Consegna' nella tabella 'ArchivioOrdini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioOrdini.ConsegnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Corriere() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivioOrdini.CorriereColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Corriere' nella tabella 'ArchivioOrdini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioOrdini.CorriereColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Magazzino() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivioOrdini.MagazzinoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Magazzino' nella tabella 'ArchivioOrdini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioOrdini.MagazzinoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalePezzi() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArchivioOrdini.TotalePezziColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TotalePezzi' nella tabella 'ArchivioOrdini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioOrdini.TotalePezziColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotaleValoreLordo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArchivioOrdini.TotaleValoreLordoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TotaleValoreLordo' nella tabella 'ArchivioOrdini' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioOrdini.TotaleValoreLordoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotaleValoreNetto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArchivioOrdini.TotaleValoreNettoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TotaleValoreNetto' nella tabella 'ArchivioOrdini' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioOrdini.TotaleValoreNettoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Controllo() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivioOrdini.ControlloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Controllo' nella tabella 'ArchivioOrdini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioOrdini.ControlloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Sped() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivioOrdini.ID_SpedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ID_Sped' nella tabella 'ArchivioOrdini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioOrdini.ID_SpedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codice_Sped() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivioOrdini.Codice_SpedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Codice_Sped' nella tabella 'ArchivioOrdini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioOrdini.Codice_SpedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RagioneSociale_Sped() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivioOrdini.RagioneSociale_SpedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'RagioneSociale_Sped' nella tabella 'ArchivioOrdini' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioOrdini.RagioneSociale_SpedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RagioneSociale2_Sped() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivioOrdini.RagioneSociale2_SpedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'RagioneSociale2_Sped' nella tabella 'ArchivioOrdini' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioOrdini.RagioneSociale2_SpedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Indirizzo_Sped() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivioOrdini.Indirizzo_SpedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Indirizzo_Sped' nella tabella 'ArchivioOrdini' è DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioOrdini.Indirizzo_SpedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cap_Sped() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivioOrdini.Cap_SpedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Cap_Sped' nella tabella 'ArchivioOrdini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioOrdini.Cap_SpedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Localita_Sped() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivioOrdini.Localita_SpedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Localita_Sped' nella tabella 'ArchivioOrdini' è DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioOrdini.Localita_SpedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Provincia_Sped() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivioOrdini.Provincia_SpedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Provincia_Sped' nella tabella 'ArchivioOrdini' è DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioOrdini.Provincia_SpedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Note() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivioOrdini.NoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Note' nella tabella 'ArchivioOrdini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioOrdini.NoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NoteSede() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivioOrdini.NoteSedeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NoteSede' nella tabella 'ArchivioOrdini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioOrdini.NoteSedeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NoteMagazzino() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivioOrdini.NoteMagazzinoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NoteMagazzino' nella tabella 'ArchivioOrdini' è DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioOrdini.NoteMagazzinoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GroupIns() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArchivioOrdini.GroupInsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'GroupIns' nella tabella 'ArchivioOrdini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioOrdini.GroupInsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserIns() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivioOrdini.UserInsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'UserIns' nella tabella 'ArchivioOrdini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioOrdini.UserInsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DtaIns() As Date
            Get
                Try 
                    Return CType(Me(Me.tableArchivioOrdini.DtaInsColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DtaIns' nella tabella 'ArchivioOrdini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioOrdini.DtaInsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GroupMod() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArchivioOrdini.GroupModColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'GroupMod' nella tabella 'ArchivioOrdini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioOrdini.GroupModColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserMod() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivioOrdini.UserModColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'UserMod' nella tabella 'ArchivioOrdini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioOrdini.UserModColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DtaMod() As Date
            Get
                Try 
                    Return CType(Me(Me.tableArchivioOrdini.DtaModColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DtaMod' nella tabella 'ArchivioOrdini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioOrdini.DtaModColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodiceNull() As Boolean
            Return Me.IsNull(Me.tableArchivioOrdini.CodiceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodiceNull()
            Me(Me.tableArchivioOrdini.CodiceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRagioneSociale2Null() As Boolean
            Return Me.IsNull(Me.tableArchivioOrdini.RagioneSociale2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRagioneSociale2Null()
            Me(Me.tableArchivioOrdini.RagioneSociale2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIndirizzoNull() As Boolean
            Return Me.IsNull(Me.tableArchivioOrdini.IndirizzoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIndirizzoNull()
            Me(Me.tableArchivioOrdini.IndirizzoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCapNull() As Boolean
            Return Me.IsNull(Me.tableArchivioOrdini.CapColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCapNull()
            Me(Me.tableArchivioOrdini.CapColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLocalitaNull() As Boolean
            Return Me.IsNull(Me.tableArchivioOrdini.LocalitaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLocalitaNull()
            Me(Me.tableArchivioOrdini.LocalitaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProvinciaNull() As Boolean
            Return Me.IsNull(Me.tableArchivioOrdini.ProvinciaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProvinciaNull()
            Me(Me.tableArchivioOrdini.ProvinciaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPartitaIvaNull() As Boolean
            Return Me.IsNull(Me.tableArchivioOrdini.PartitaIvaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPartitaIvaNull()
            Me(Me.tableArchivioOrdini.PartitaIvaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodiceFiscaleNull() As Boolean
            Return Me.IsNull(Me.tableArchivioOrdini.CodiceFiscaleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodiceFiscaleNull()
            Me(Me.tableArchivioOrdini.CodiceFiscaleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTelUfficio1Null() As Boolean
            Return Me.IsNull(Me.tableArchivioOrdini.TelUfficio1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTelUfficio1Null()
            Me(Me.tableArchivioOrdini.TelUfficio1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDataNull() As Boolean
            Return Me.IsNull(Me.tableArchivioOrdini.DataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDataNull()
            Me(Me.tableArchivioOrdini.DataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAnnoStagioneNull() As Boolean
            Return Me.IsNull(Me.tableArchivioOrdini.AnnoStagioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAnnoStagioneNull()
            Me(Me.tableArchivioOrdini.AnnoStagioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipoNull() As Boolean
            Return Me.IsNull(Me.tableArchivioOrdini.TipoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipoNull()
            Me(Me.tableArchivioOrdini.TipoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCausaleNull() As Boolean
            Return Me.IsNull(Me.tableArchivioOrdini.CausaleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCausaleNull()
            Me(Me.tableArchivioOrdini.CausaleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDAnagraficaNull() As Boolean
            Return Me.IsNull(Me.tableArchivioOrdini.IDAnagraficaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDAnagraficaNull()
            Me(Me.tableArchivioOrdini.IDAnagraficaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatoOrdineNull() As Boolean
            Return Me.IsNull(Me.tableArchivioOrdini.StatoOrdineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatoOrdineNull()
            Me(Me.tableArchivioOrdini.StatoOrdineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatoEvasioneNull() As Boolean
            Return Me.IsNull(Me.tableArchivioOrdini.StatoEvasioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatoEvasioneNull()
            Me(Me.tableArchivioOrdini.StatoEvasioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAgenteNull() As Boolean
            Return Me.IsNull(Me.tableArchivioOrdini.AgenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAgenteNull()
            Me(Me.tableArchivioOrdini.AgenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProvvigioneNull() As Boolean
            Return Me.IsNull(Me.tableArchivioOrdini.ProvvigioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProvvigioneNull()
            Me(Me.tableArchivioOrdini.ProvvigioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSubAgenteNull() As Boolean
            Return Me.IsNull(Me.tableArchivioOrdini.SubAgenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSubAgenteNull()
            Me(Me.tableArchivioOrdini.SubAgenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSubAgente_ProvvNull() As Boolean
            Return Me.IsNull(Me.tableArchivioOrdini.SubAgente_ProvvColumn)
        End Function
        
    End Class
    
End Class
End Namespace
