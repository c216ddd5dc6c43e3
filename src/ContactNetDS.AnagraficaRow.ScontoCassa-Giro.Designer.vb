Option Strict Off
Option Explicit On

Namespace ContactNet
Partial Public Class ContactNetDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AnagraficaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ScontoCassa() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.ScontoCassaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ScontoCassa' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.ScontoCassaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Reperibilita() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.ReperibilitaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Reperibilita' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.ReperibilitaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RicevimentoMerci() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.RicevimentoMerciColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'RicevimentoMerci' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.RicevimentoMerciColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RicevimentoAgenti() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.RicevimentoAgentiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'RicevimentoAgenti' nella tabella 'Anagrafica' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.RicevimentoAgentiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AliquotaIva() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.AliquotaIvaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AliquotaIva' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.AliquotaIvaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pagamento() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.PagamentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Pagamento' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.PagamentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BancaAppoggio() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.BancaAppoggioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'BancaAppoggio' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.BancaAppoggioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Agenzia() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.AgenziaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Agenzia' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.AgenziaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ABI() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.ABIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ABI' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.ABIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CAB() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.CABColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CAB' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.CABColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumeroCC() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.NumeroCCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NumeroCC' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.NumeroCCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SpeseTrasporto() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.SpeseTrasportoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SpeseTrasporto' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.SpeseTrasportoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SpeseIncasso() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.SpeseIncassoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SpeseIncasso' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.SpeseIncassoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Rif() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.ID_RifColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ID_Rif' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.ID_RifColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codice_Rif() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.Codice_RifColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Codice_Rif' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.Codice_RifColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Provv() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.ID_ProvvColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ID_Provv' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.ID_ProvvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codice_Provv() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.Codice_ProvvColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Codice_Provv' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.Codice_ProvvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Note() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.NoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Note' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.NoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Trasporto() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.TrasportoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Trasporto' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.TrasportoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fido() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.FidoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fido' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.FidoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IndiceSolvibilita() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.IndiceSolvibilitaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IndiceSolvibilita' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.IndiceSolvibilitaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Provvigione() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.ProvvigioneColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Provvigione' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.ProvvigioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Divisa() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.DivisaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Divisa' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.DivisaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nazione() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.NazioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Nazione' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.NazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sconto1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.Sconto1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Sconto1' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.Sconto1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sconto2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.Sconto2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Sconto2' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.Sconto2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sconto3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.Sconto3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Sconto3' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.Sconto3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MeseEsclusione1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.MeseEsclusione1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MeseEsclusione1' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.MeseEsclusione1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MeseEsclusione2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.MeseEsclusione2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MeseEsclusione2' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.MeseEsclusione2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Provvigione1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.Provvigione1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Provvigione1' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.Provvigione1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Provvigione2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.Provvigione2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Provvigione2' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.Provvigione2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Provvigione3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.Provvigione3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Provvigione3' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.Provvigione3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sconto1Max() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.Sconto1MaxColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Sconto1Max' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.Sconto1MaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Provvigione1Min() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.Provvigione1MinColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Provvigione1Min' nella tabella 'Anagrafica' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.Provvigione1MinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sconto2Max() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.Sconto2MaxColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Sconto2Max' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.Sconto2MaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Provvigione2Min() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.Provvigione2MinColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Provvigione2Min' nella tabella 'Anagrafica' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.Provvigione2MinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sconto3Max() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.Sconto3MaxColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Sconto3Max' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.Sconto3MaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Provvigione3Min() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.Provvigione3MinColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Provvigione3Min' nella tabella 'Anagrafica' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.Provvigione3MinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sinonimo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.SinonimoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Sinonimo' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.SinonimoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SpeseTrasportoMax() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.SpeseTrasportoMaxColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SpeseTrasportoMax' nella tabella 'Anagrafica' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.SpeseTrasportoMaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SpeseTrasportoPerc() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.SpeseTrasportoPercColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SpeseTrasportoPerc' nella tabella 'Anagrafica' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.SpeseTrasportoPercColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MezzoPreferenziale() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.MezzoPreferenzialeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MezzoPreferenziale' nella tabella 'Anagrafica' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.MezzoPreferenzialeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HostName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.HostNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'HostName' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.HostNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Giro() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.GiroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Giro' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.GiroColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
