Option Strict Off
Option Explicit On

Namespace ContactNet
Partial Public Class ContactNetDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AnagraficaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRagioneSociale2Null()
            Me(Me.tableAnagrafica.RagioneSociale2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIndirizzoNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.IndirizzoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIndirizzoNull()
            Me(Me.tableAnagrafica.IndirizzoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCapNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.CapColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCapNull()
            Me(Me.tableAnagrafica.CapColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLocalitaNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.LocalitaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLocalitaNull()
            Me(Me.tableAnagrafica.LocalitaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProvinciaNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.ProvinciaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProvinciaNull()
            Me(Me.tableAnagrafica.ProvinciaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPartitaIvaNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.PartitaIvaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPartitaIvaNull()
            Me(Me.tableAnagrafica.PartitaIvaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodiceFiscaleNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.CodiceFiscaleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodiceFiscaleNull()
            Me(Me.tableAnagrafica.CodiceFiscaleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTelUfficio1Null() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.TelUfficio1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTelUfficio1Null()
            Me(Me.tableAnagrafica.TelUfficio1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTelUfficio2Null() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.TelUfficio2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTelUfficio2Null()
            Me(Me.tableAnagrafica.TelUfficio2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTelUfficio3Null() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.TelUfficio3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTelUfficio3Null()
            Me(Me.tableAnagrafica.TelUfficio3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFaxUfficio1Null() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.FaxUfficio1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFaxUfficio1Null()
            Me(Me.tableAnagrafica.FaxUfficio1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFaxUfficio2Null() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.FaxUfficio2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFaxUfficio2Null()
            Me(Me.tableAnagrafica.FaxUfficio2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsE_Mail1Null() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.E_Mail1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetE_Mail1Null()
            Me(Me.tableAnagrafica.E_Mail1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsE_Mail2Null() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.E_Mail2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetE_Mail2Null()
            Me(Me.tableAnagrafica.E_Mail2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWeb1Null() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.Web1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWeb1Null()
            Me(Me.tableAnagrafica.Web1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWeb2Null() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.Web2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWeb2Null()
            Me(Me.tableAnagrafica.Web2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAgenteNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.AgenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAgenteNull()
            Me(Me.tableAnagrafica.AgenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCategoriaNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.CategoriaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCategoriaNull()
            Me(Me.tableAnagrafica.CategoriaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAttivitaNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.AttivitaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAttivitaNull()
            Me(Me.tableAnagrafica.AttivitaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpec_AttivitaNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.Spec_AttivitaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpec_AttivitaNull()
            Me(Me.tableAnagrafica.Spec_AttivitaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRapportoNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.RapportoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRapportoNull()
            Me(Me.tableAnagrafica.RapportoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZonaNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.ZonaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZonaNull()
            Me(Me.tableAnagrafica.ZonaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAreaNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.AreaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAreaNull()
            Me(Me.tableAnagrafica.AreaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNs_ReferenteNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.Ns_ReferenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNs_ReferenteNull()
            Me(Me.tableAnagrafica.Ns_ReferenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsResponsabileNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.ResponsabileColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetResponsabileNull()
            Me(Me.tableAnagrafica.ResponsabileColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProfiloNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.ProfiloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProfiloNull()
            Me(Me.tableAnagrafica.ProfiloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatoNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.StatoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatoNull()
            Me(Me.tableAnagrafica.StatoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsID_FattNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.ID_FattColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetID_FattNull()
            Me(Me.tableAnagrafica.ID_FattColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodice_FattNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.Codice_FattColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodice_FattNull()
            Me(Me.tableAnagrafica.Codice_FattColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRagioneSociale_FattNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.RagioneSociale_FattColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRagioneSociale_FattNull()
            Me(Me.tableAnagrafica.RagioneSociale_FattColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRagioneSociale2_FattNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.RagioneSociale2_FattColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRagioneSociale2_FattNull()
            Me(Me.tableAnagrafica.RagioneSociale2_FattColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIndirizzo_FattNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.Indirizzo_FattColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIndirizzo_FattNull()
            Me(Me.tableAnagrafica.Indirizzo_FattColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCap_FattNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.Cap_FattColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCap_FattNull()
            Me(Me.tableAnagrafica.Cap_FattColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLocalita_FattNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.Localita_FattColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLocalita_FattNull()
            Me(Me.tableAnagrafica.Localita_FattColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProvincia_FattNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.Provincia_FattColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProvincia_FattNull()
            Me(Me.tableAnagrafica.Provincia_FattColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsID_SpedNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.ID_SpedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetID_SpedNull()
            Me(Me.tableAnagrafica.ID_SpedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodice_SpedNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.Codice_SpedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodice_SpedNull()
            Me(Me.tableAnagrafica.Codice_SpedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRagioneSociale_SpedNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.RagioneSociale_SpedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRagioneSociale_SpedNull()
            Me(Me.tableAnagrafica.RagioneSociale_SpedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRagioneSociale2_SpedNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.RagioneSociale2_SpedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRagioneSociale2_SpedNull()
            Me(Me.tableAnagrafica.RagioneSociale2_SpedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIndirizzo_SpedNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.Indirizzo_SpedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIndirizzo_SpedNull()
            Me(Me.tableAnagrafica.Indirizzo_SpedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCap_SpedNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.Cap_SpedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCap_SpedNull()
            Me(Me.tableAnagrafica.Cap_SpedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLocalita_SpedNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.Localita_SpedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLocalita_SpedNull()
            Me(Me.tableAnagrafica.Localita_SpedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProvincia_SpedNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.Provincia_SpedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProvincia_SpedNull()
            Me(Me.tableAnagrafica.Provincia_SpedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDListinoNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.IDListinoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDListinoNull()
            Me(Me.tableAnagrafica.IDListinoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsScontoClienteNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.ScontoClienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetScontoClienteNull()
            Me(Me.tableAnagrafica.ScontoClienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsScontoCassaNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.ScontoCassaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetScontoCassaNull()
            Me(Me.tableAnagrafica.ScontoCassaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReperibilitaNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.ReperibilitaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReperibilitaNull()
            Me(Me.tableAnagrafica.ReperibilitaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRicevimentoMerciNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.RicevimentoMerciColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRicevimentoMerciNull()
            Me(Me.tableAnagrafica.RicevimentoMerciColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRicevimentoAgentiNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.RicevimentoAgentiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRicevimentoAgentiNull()
            Me(Me.tableAnagrafica.RicevimentoAgentiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAliquotaIvaNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.AliquotaIvaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAliquotaIvaNull()
            Me(Me.tableAnagrafica.AliquotaIvaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPagamentoNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.PagamentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPagamentoNull()
            Me(Me.tableAnagrafica.PagamentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBancaAppoggioNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.BancaAppoggioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBancaAppoggioNull()
            Me(Me.tableAnagrafica.BancaAppoggioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAgenziaNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.AgenziaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAgenziaNull()
            Me(Me.tableAnagrafica.AgenziaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsABINull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.ABIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetABINull()
            Me(Me.tableAnagrafica.ABIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCABNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.CABColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCABNull()
            Me(Me.tableAnagrafica.CABColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumeroCCNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.NumeroCCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumeroCCNull()
            Me(Me.tableAnagrafica.NumeroCCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpeseTrasportoNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.SpeseTrasportoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpeseTrasportoNull()
            Me(Me.tableAnagrafica.SpeseTrasportoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpeseIncassoNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.SpeseIncassoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpeseIncassoNull()
            Me(Me.tableAnagrafica.SpeseIncassoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsID_RifNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.ID_RifColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetID_RifNull()
            Me(Me.tableAnagrafica.ID_RifColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodice_RifNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.Codice_RifColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodice_RifNull()
            Me(Me.tableAnagrafica.Codice_RifColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsID_ProvvNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.ID_ProvvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetID_ProvvNull()
            Me(Me.tableAnagrafica.ID_ProvvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodice_ProvvNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.Codice_ProvvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodice_ProvvNull()
            Me(Me.tableAnagrafica.Codice_ProvvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoteNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.NoteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoteNull()
            Me(Me.tableAnagrafica.NoteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTrasportoNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.TrasportoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTrasportoNull()
            Me(Me.tableAnagrafica.TrasportoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFidoNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.FidoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFidoNull()
            Me(Me.tableAnagrafica.FidoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIndiceSolvibilitaNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.IndiceSolvibilitaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIndiceSolvibilitaNull()
            Me(Me.tableAnagrafica.IndiceSolvibilitaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProvvigioneNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.ProvvigioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProvvigioneNull()
            Me(Me.tableAnagrafica.ProvvigioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDivisaNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.DivisaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDivisaNull()
            Me(Me.tableAnagrafica.DivisaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNazioneNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.NazioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNazioneNull()
            Me(Me.tableAnagrafica.NazioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSconto1Null() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.Sconto1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSconto1Null()
            Me(Me.tableAnagrafica.Sconto1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSconto2Null() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.Sconto2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSconto2Null()
            Me(Me.tableAnagrafica.Sconto2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSconto3Null() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.Sconto3Column)
        End Function
        
    End Class
    
End Class
End Namespace
