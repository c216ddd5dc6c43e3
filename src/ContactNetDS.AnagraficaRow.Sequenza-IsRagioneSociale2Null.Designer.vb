Namespace ContactNet
Partial Public Class ContactNetDS
    Inherits Global.System.Data.DataSet

    Partial Public Class AnagraficaRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Sequenza() As Integer
            Get
                Try
                    Return CType(Me(Me.tableAnagrafica.SequenzaColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Sequenza' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableAnagrafica.SequenzaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Frequenza() As Integer
            Get
                Try
                    Return CType(Me(Me.tableAnagrafica.FrequenzaColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Frequenza' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableAnagrafica.FrequenzaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Nuovo() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableAnagrafica.NuovoColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Nuovo' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableAnagrafica.NuovoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Modificato() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableAnagrafica.ModificatoColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Modificato' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableAnagrafica.ModificatoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Segnalare() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableAnagrafica.SegnalareColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Segnalare' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableAnagrafica.SegnalareColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SubAgente() As String
            Get
                Try
                    Return CType(Me(Me.tableAnagrafica.SubAgenteColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SubAgente' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAnagrafica.SubAgenteColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ProvvSubAgente() As Double
            Get
                Try
                    Return CType(Me(Me.tableAnagrafica.ProvvSubAgenteColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ProvvSubAgente' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tableAnagrafica.ProvvSubAgenteColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CodiceSconto1() As String
            Get
                Try
                    Return CType(Me(Me.tableAnagrafica.CodiceSconto1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceSconto1' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAnagrafica.CodiceSconto1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CodiceSconto2() As String
            Get
                Try
                    Return CType(Me(Me.tableAnagrafica.CodiceSconto2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceSconto2' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAnagrafica.CodiceSconto2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CodiceSconto3() As String
            Get
                Try
                    Return CType(Me(Me.tableAnagrafica.CodiceSconto3Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceSconto3' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAnagrafica.CodiceSconto3Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CodiceSconto4() As String
            Get
                Try
                    Return CType(Me(Me.tableAnagrafica.CodiceSconto4Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceSconto4' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAnagrafica.CodiceSconto4Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Sconto4() As Double
            Get
                Try
                    Return CType(Me(Me.tableAnagrafica.Sconto4Column), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Sconto4' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tableAnagrafica.Sconto4Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Sconto4Max() As String
            Get
                Try
                    Return CType(Me(Me.tableAnagrafica.Sconto4MaxColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Sconto4Max' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAnagrafica.Sconto4MaxColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Provvigione4() As Double
            Get
                Try
                    Return CType(Me(Me.tableAnagrafica.Provvigione4Column), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Provvigione4' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tableAnagrafica.Provvigione4Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Provvigione4Min() As Double
            Get
                Try
                    Return CType(Me(Me.tableAnagrafica.Provvigione4MinColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Provvigione4Min' nella tabella 'Anagrafica' è DBNul" & _
                            "l.", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tableAnagrafica.Provvigione4MinColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Resa() As String
            Get
                Try
                    Return CType(Me(Me.tableAnagrafica.ResaColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Resa' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAnagrafica.ResaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Consegna() As String
            Get
                Try
                    Return CType(Me(Me.tableAnagrafica.ConsegnaColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Consegna' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAnagrafica.ConsegnaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Causale() As String
            Get
                Try
                    Return CType(Me(Me.tableAnagrafica.CausaleColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Causale' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAnagrafica.CausaleColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Corriere() As String
            Get
                Try
                    Return CType(Me(Me.tableAnagrafica.CorriereColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Corriere' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAnagrafica.CorriereColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Magazzino() As String
            Get
                Try
                    Return CType(Me(Me.tableAnagrafica.MagazzinoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Magazzino' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAnagrafica.MagazzinoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DecorrenzaPagamento() As Date
            Get
                Try
                    Return CType(Me(Me.tableAnagrafica.DecorrenzaPagamentoColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DecorrenzaPagamento' nella tabella 'Anagrafica' è DBN" & _
                            "ull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableAnagrafica.DecorrenzaPagamentoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Flags() As String
            Get
                Try
                    Return CType(Me(Me.tableAnagrafica.FlagsColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Flags' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAnagrafica.FlagsColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property GroupIns() As Integer
            Get
                Return CType(Me(Me.tableAnagrafica.GroupInsColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableAnagrafica.GroupInsColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property UserIns() As String
            Get
                Return CType(Me(Me.tableAnagrafica.UserInsColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAnagrafica.UserInsColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DtaIns() As Date
            Get
                Return CType(Me(Me.tableAnagrafica.DtaInsColumn), Date)
            End Get
            Set(ByVal value As Date)
                Me(Me.tableAnagrafica.DtaInsColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property GroupMod() As Integer
            Get
                Try
                    Return CType(Me(Me.tableAnagrafica.GroupModColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'GroupMod' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableAnagrafica.GroupModColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property UserMod() As String
            Get
                Try
                    Return CType(Me(Me.tableAnagrafica.UserModColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'UserMod' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAnagrafica.UserModColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DtaMod() As Date
            Get
                Try
                    Return CType(Me(Me.tableAnagrafica.DtaModColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DtaMod' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableAnagrafica.DtaModColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Proprietari() As String
            Get
                Try
                    Return CType(Me(Me.tableAnagrafica.ProprietariColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Proprietari' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAnagrafica.ProprietariColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property IpotesiOrdine() As Double
            Get
                Try
                    Return CType(Me(Me.tableAnagrafica.IpotesiOrdineColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IpotesiOrdine' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tableAnagrafica.IpotesiOrdineColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property NumDipendenti() As Double
            Get
                Try
                    Return CType(Me(Me.tableAnagrafica.NumDipendentiColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NumDipendenti' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tableAnagrafica.NumDipendentiColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DaQuando() As String
            Get
                Try
                    Return CType(Me(Me.tableAnagrafica.DaQuandoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DaQuando' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAnagrafica.DaQuandoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Beni() As String
            Get
                Try
                    Return CType(Me(Me.tableAnagrafica.BeniColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Beni' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAnagrafica.BeniColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property AltreAttivita() As String
            Get
                Try
                    Return CType(Me(Me.tableAnagrafica.AltreAttivitaColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AltreAttivita' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAnagrafica.AltreAttivitaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property AltriPuntiVendita() As String
            Get
                Try
                    Return CType(Me(Me.tableAnagrafica.AltriPuntiVenditaColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AltriPuntiVendita' nella tabella 'Anagrafica' è DBNull" & _
                            ".", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAnagrafica.AltriPuntiVenditaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FatturatoStimato() As String
            Get
                Try
                    Return CType(Me(Me.tableAnagrafica.FatturatoStimatoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'FatturatoStimato' nella tabella 'Anagrafica' è DBNull." & _
                            "", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAnagrafica.FatturatoStimatoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Tipologia() As String
            Get
                Try
                    Return CType(Me(Me.tableAnagrafica.TipologiaColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Tipologia' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAnagrafica.TipologiaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Posizione() As String
            Get
                Try
                    Return CType(Me(Me.tableAnagrafica.PosizioneColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Posizione' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAnagrafica.PosizioneColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property NumeroVetrine() As Double
            Get
                Try
                    Return CType(Me(Me.tableAnagrafica.NumeroVetrineColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NumeroVetrine' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tableAnagrafica.NumeroVetrineColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Abitanti() As Double
            Get
                Try
                    Return CType(Me(Me.tableAnagrafica.AbitantiColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Abitanti' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tableAnagrafica.AbitantiColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Dimensioninegozio() As String
            Get
                Try
                    Return CType(Me(Me.tableAnagrafica.DimensioninegozioColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Dimensioninegozio' nella tabella 'Anagrafica' è DBNull" & _
                            ".", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAnagrafica.DimensioninegozioColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property LivelloPrezzi() As String
            Get
                Try
                    Return CType(Me(Me.tableAnagrafica.LivelloPrezziColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'LivelloPrezzi' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAnagrafica.LivelloPrezziColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property AltriMarchi() As String
            Get
                Try
                    Return CType(Me(Me.tableAnagrafica.AltriMarchiColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AltriMarchi' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAnagrafica.AltriMarchiColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Classifica() As String
            Get
                Try
                    Return CType(Me(Me.tableAnagrafica.ClassificaColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Classifica' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAnagrafica.ClassificaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property IBAN() As String
            Get
                Try
                    Return CType(Me(Me.tableAnagrafica.IBANColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IBAN' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAnagrafica.IBANColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCodiceNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.CodiceColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCodiceNull()
            Me(Me.tableAnagrafica.CodiceColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsRagioneSociale2Null() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.RagioneSociale2Column)
        End Function

    End Class

End Class
End Namespace
