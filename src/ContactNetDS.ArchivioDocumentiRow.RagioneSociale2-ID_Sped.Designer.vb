Namespace ContactNet
Partial Public Class ContactNetDS
    Inherits Global.System.Data.DataSet
    
    Public Partial Class ArchivioDocumentiRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RagioneSociale2() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivioDocumenti.RagioneSociale2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'RagioneSociale2' nella tabella 'ArchivioDocumenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioDocumenti.RagioneSociale2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Indirizzo() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivioDocumenti.IndirizzoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Indirizzo' nella tabella 'ArchivioDocumenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioDocumenti.IndirizzoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cap() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivioDocumenti.CapColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Cap' nella tabella 'ArchivioDocumenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioDocumenti.CapColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Localita() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivioDocumenti.LocalitaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Localita' nella tabella 'ArchivioDocumenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioDocumenti.LocalitaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Provincia() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivioDocumenti.ProvinciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Provincia' nella tabella 'ArchivioDocumenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioDocumenti.ProvinciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PartitaIva() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivioDocumenti.PartitaIvaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PartitaIva' nella tabella 'ArchivioDocumenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioDocumenti.PartitaIvaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodiceFiscale() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivioDocumenti.CodiceFiscaleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceFiscale' nella tabella 'ArchivioDocumenti' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioDocumenti.CodiceFiscaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TelUfficio1() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivioDocumenti.TelUfficio1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TelUfficio1' nella tabella 'ArchivioDocumenti' è DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioDocumenti.TelUfficio1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumeroDocumentoT() As String
            Get
                Return CType(Me(Me.tableArchivioDocumenti.NumeroDocumentoTColumn),String)
            End Get
            Set
                Me(Me.tableArchivioDocumenti.NumeroDocumentoTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumeroRiferimento() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivioDocumenti.NumeroRiferimentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NumeroRiferimento' nella tabella 'ArchivioDocumenti' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioDocumenti.NumeroRiferimentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Data() As Date
            Get
                Try 
                    Return CType(Me(Me.tableArchivioDocumenti.DataColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Data' nella tabella 'ArchivioDocumenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioDocumenti.DataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AnnoStagione() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivioDocumenti.AnnoStagioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnnoStagione' nella tabella 'ArchivioDocumenti' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioDocumenti.AnnoStagioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tipo() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivioDocumenti.TipoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Tipo' nella tabella 'ArchivioDocumenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioDocumenti.TipoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Causale() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivioDocumenti.CausaleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Causale' nella tabella 'ArchivioDocumenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioDocumenti.CausaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDAnagrafica() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableArchivioDocumenti.IDAnagraficaColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IDAnagrafica' nella tabella 'ArchivioDocumenti' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioDocumenti.IDAnagraficaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Stato() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivioDocumenti.StatoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Stato' nella tabella 'ArchivioDocumenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioDocumenti.StatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StatoEvasione() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivioDocumenti.StatoEvasioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'StatoEvasione' nella tabella 'ArchivioDocumenti' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioDocumenti.StatoEvasioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Agente() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivioDocumenti.AgenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Agente' nella tabella 'ArchivioDocumenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioDocumenti.AgenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Provvigione() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArchivioDocumenti.ProvvigioneColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Provvigione' nella tabella 'ArchivioDocumenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioDocumenti.ProvvigioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubAgente() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivioDocumenti.SubAgenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SubAgente' nella tabella 'ArchivioDocumenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioDocumenti.SubAgenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubAgente_Provv() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArchivioDocumenti.SubAgente_ProvvColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SubAgente_Provv' nella tabella 'ArchivioDocumenti' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioDocumenti.SubAgente_ProvvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDListino() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivioDocumenti.IDListinoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IDListino' nella tabella 'ArchivioDocumenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioDocumenti.IDListinoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DataConsegna() As Date
            Get
                Try 
                    Return CType(Me(Me.tableArchivioDocumenti.DataConsegnaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataConsegna' nella tabella 'ArchivioDocumenti' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioDocumenti.DataConsegnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pagamento() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivioDocumenti.PagamentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Pagamento' nella tabella 'ArchivioDocumenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioDocumenti.PagamentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DecorrenzaPagamento() As Date
            Get
                Try 
                    Return CType(Me(Me.tableArchivioDocumenti.DecorrenzaPagamentoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DecorrenzaPagamento' nella tabella 'ArchivioDocumenti' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioDocumenti.DecorrenzaPagamentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodiceSconto1() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivioDocumenti.CodiceSconto1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceSconto1' nella tabella 'ArchivioDocumenti' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioDocumenti.CodiceSconto1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sconto1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArchivioDocumenti.Sconto1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Sconto1' nella tabella 'ArchivioDocumenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioDocumenti.Sconto1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodiceSconto2() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivioDocumenti.CodiceSconto2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceSconto2' nella tabella 'ArchivioDocumenti' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioDocumenti.CodiceSconto2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sconto2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArchivioDocumenti.Sconto2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Sconto2' nella tabella 'ArchivioDocumenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioDocumenti.Sconto2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodiceSconto3() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivioDocumenti.CodiceSconto3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceSconto3' nella tabella 'ArchivioDocumenti' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioDocumenti.CodiceSconto3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sconto3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArchivioDocumenti.Sconto3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Sconto3' nella tabella 'ArchivioDocumenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioDocumenti.Sconto3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodiceSconto4() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivioDocumenti.CodiceSconto4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceSconto4' nella tabella 'ArchivioDocumenti' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioDocumenti.CodiceSconto4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sconto4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArchivioDocumenti.Sconto4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Sconto4' nella tabella 'ArchivioDocumenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioDocumenti.Sconto4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Resa() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableArchivioDocumenti.ResaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Resa' nella tabella 'ArchivioDocumenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioDocumenti.ResaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Consegna() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivioDocumenti.ConsegnaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Consegna' nella tabella 'ArchivioDocumenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioDocumenti.ConsegnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Corriere() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivioDocumenti.CorriereColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Corriere' nella tabella 'ArchivioDocumenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioDocumenti.CorriereColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Magazzino() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivioDocumenti.MagazzinoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Magazzino' nella tabella 'ArchivioDocumenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioDocumenti.MagazzinoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalePezzi() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArchivioDocumenti.TotalePezziColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TotalePezzi' nella tabella 'ArchivioDocumenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioDocumenti.TotalePezziColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalePezziEvasi() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArchivioDocumenti.TotalePezziEvasiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TotalePezziEvasi' nella tabella 'ArchivioDocumenti' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioDocumenti.TotalePezziEvasiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotaleValoreLordo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArchivioDocumenti.TotaleValoreLordoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TotaleValoreLordo' nella tabella 'ArchivioDocumenti' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioDocumenti.TotaleValoreLordoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotaleValoreNetto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArchivioDocumenti.TotaleValoreNettoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TotaleValoreNetto' nella tabella 'ArchivioDocumenti' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioDocumenti.TotaleValoreNettoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Controllo() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivioDocumenti.ControlloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Controllo' nella tabella 'ArchivioDocumenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioDocumenti.ControlloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Sped() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivioDocumenti.ID_SpedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ID_Sped' nella tabella 'ArchivioDocumenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioDocumenti.ID_SpedColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
