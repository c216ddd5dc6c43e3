Namespace ContactNet
Partial Public Class ContactNetDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AnagraficaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSconto3Null()
            Me(Me.tableAnagrafica.Sconto3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMeseEsclusione1Null() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.MeseEsclusione1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMeseEsclusione1Null()
            Me(Me.tableAnagrafica.MeseEsclusione1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMeseEsclusione2Null() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.MeseEsclusione2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMeseEsclusione2Null()
            Me(Me.tableAnagrafica.MeseEsclusione2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProvvigione1Null() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.Provvigione1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProvvigione1Null()
            Me(Me.tableAnagrafica.Provvigione1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProvvigione2Null() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.Provvigione2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProvvigione2Null()
            Me(Me.tableAnagrafica.Provvigione2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProvvigione3Null() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.Provvigione3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProvvigione3Null()
            Me(Me.tableAnagrafica.Provvigione3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSconto1MaxNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.Sconto1MaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSconto1MaxNull()
            Me(Me.tableAnagrafica.Sconto1MaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProvvigione1MinNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.Provvigione1MinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProvvigione1MinNull()
            Me(Me.tableAnagrafica.Provvigione1MinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSconto2MaxNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.Sconto2MaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSconto2MaxNull()
            Me(Me.tableAnagrafica.Sconto2MaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProvvigione2MinNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.Provvigione2MinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProvvigione2MinNull()
            Me(Me.tableAnagrafica.Provvigione2MinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSconto3MaxNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.Sconto3MaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSconto3MaxNull()
            Me(Me.tableAnagrafica.Sconto3MaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProvvigione3MinNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.Provvigione3MinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProvvigione3MinNull()
            Me(Me.tableAnagrafica.Provvigione3MinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSinonimoNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.SinonimoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSinonimoNull()
            Me(Me.tableAnagrafica.SinonimoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpeseTrasportoMaxNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.SpeseTrasportoMaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpeseTrasportoMaxNull()
            Me(Me.tableAnagrafica.SpeseTrasportoMaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpeseTrasportoPercNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.SpeseTrasportoPercColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpeseTrasportoPercNull()
            Me(Me.tableAnagrafica.SpeseTrasportoPercColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMezzoPreferenzialeNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.MezzoPreferenzialeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMezzoPreferenzialeNull()
            Me(Me.tableAnagrafica.MezzoPreferenzialeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHostNameNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.HostNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHostNameNull()
            Me(Me.tableAnagrafica.HostNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGiroNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.GiroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGiroNull()
            Me(Me.tableAnagrafica.GiroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSequenzaNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.SequenzaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSequenzaNull()
            Me(Me.tableAnagrafica.SequenzaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFrequenzaNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.FrequenzaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFrequenzaNull()
            Me(Me.tableAnagrafica.FrequenzaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNuovoNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.NuovoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNuovoNull()
            Me(Me.tableAnagrafica.NuovoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsModificatoNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.ModificatoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetModificatoNull()
            Me(Me.tableAnagrafica.ModificatoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSegnalareNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.SegnalareColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSegnalareNull()
            Me(Me.tableAnagrafica.SegnalareColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSubAgenteNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.SubAgenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSubAgenteNull()
            Me(Me.tableAnagrafica.SubAgenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProvvSubAgenteNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.ProvvSubAgenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProvvSubAgenteNull()
            Me(Me.tableAnagrafica.ProvvSubAgenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodiceSconto1Null() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.CodiceSconto1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodiceSconto1Null()
            Me(Me.tableAnagrafica.CodiceSconto1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodiceSconto2Null() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.CodiceSconto2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodiceSconto2Null()
            Me(Me.tableAnagrafica.CodiceSconto2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodiceSconto3Null() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.CodiceSconto3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodiceSconto3Null()
            Me(Me.tableAnagrafica.CodiceSconto3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodiceSconto4Null() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.CodiceSconto4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodiceSconto4Null()
            Me(Me.tableAnagrafica.CodiceSconto4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSconto4Null() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.Sconto4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSconto4Null()
            Me(Me.tableAnagrafica.Sconto4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSconto4MaxNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.Sconto4MaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSconto4MaxNull()
            Me(Me.tableAnagrafica.Sconto4MaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProvvigione4Null() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.Provvigione4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProvvigione4Null()
            Me(Me.tableAnagrafica.Provvigione4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProvvigione4MinNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.Provvigione4MinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProvvigione4MinNull()
            Me(Me.tableAnagrafica.Provvigione4MinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsResaNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.ResaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetResaNull()
            Me(Me.tableAnagrafica.ResaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsConsegnaNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.ConsegnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetConsegnaNull()
            Me(Me.tableAnagrafica.ConsegnaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCausaleNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.CausaleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCausaleNull()
            Me(Me.tableAnagrafica.CausaleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCorriereNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.CorriereColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCorriereNull()
            Me(Me.tableAnagrafica.CorriereColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMagazzinoNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.MagazzinoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMagazzinoNull()
            Me(Me.tableAnagrafica.MagazzinoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDecorrenzaPagamentoNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.DecorrenzaPagamentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDecorrenzaPagamentoNull()
            Me(Me.tableAnagrafica.DecorrenzaPagamentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFlagsNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.FlagsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFlagsNull()
            Me(Me.tableAnagrafica.FlagsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGroupModNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.GroupModColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGroupModNull()
            Me(Me.tableAnagrafica.GroupModColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserModNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.UserModColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserModNull()
            Me(Me.tableAnagrafica.UserModColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDtaModNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.DtaModColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDtaModNull()
            Me(Me.tableAnagrafica.DtaModColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProprietariNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.ProprietariColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProprietariNull()
            Me(Me.tableAnagrafica.ProprietariColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIpotesiOrdineNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.IpotesiOrdineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIpotesiOrdineNull()
            Me(Me.tableAnagrafica.IpotesiOrdineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumDipendentiNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.NumDipendentiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumDipendentiNull()
            Me(Me.tableAnagrafica.NumDipendentiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDaQuandoNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.DaQuandoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDaQuandoNull()
            Me(Me.tableAnagrafica.DaQuandoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBeniNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.BeniColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBeniNull()
            Me(Me.tableAnagrafica.BeniColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAltreAttivitaNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.AltreAttivitaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAltreAttivitaNull()
            Me(Me.tableAnagrafica.AltreAttivitaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAltriPuntiVenditaNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.AltriPuntiVenditaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAltriPuntiVenditaNull()
            Me(Me.tableAnagrafica.AltriPuntiVenditaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFatturatoStimatoNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.FatturatoStimatoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFatturatoStimatoNull()
            Me(Me.tableAnagrafica.FatturatoStimatoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipologiaNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.TipologiaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipologiaNull()
            Me(Me.tableAnagrafica.TipologiaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPosizioneNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.PosizioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPosizioneNull()
            Me(Me.tableAnagrafica.PosizioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumeroVetrineNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.NumeroVetrineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumeroVetrineNull()
            Me(Me.tableAnagrafica.NumeroVetrineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAbitantiNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.AbitantiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAbitantiNull()
            Me(Me.tableAnagrafica.AbitantiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDimensioninegozioNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.DimensioninegozioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDimensioninegozioNull()
            Me(Me.tableAnagrafica.DimensioninegozioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLivelloPrezziNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.LivelloPrezziColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLivelloPrezziNull()
            Me(Me.tableAnagrafica.LivelloPrezziColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAltriMarchiNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.AltriMarchiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAltriMarchiNull()
            Me(Me.tableAnagrafica.AltriMarchiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClassificaNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.ClassificaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClassificaNull()
            Me(Me.tableAnagrafica.ClassificaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIBANNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.IBANColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIBANNull()
            Me(Me.tableAnagrafica.IBANColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class OrdineDRow
        Inherits Global.System.Data.DataRow
        
        Private tableOrdineD As OrdineDDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOrdineD = CType(Me.Table,OrdineDDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As System.Guid
            Get
                Return CType(Me(Me.tableOrdineD.IDColumn),System.Guid)
            End Get
            Set
                Me(Me.tableOrdineD.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumeroOrdineT() As String
            Get
                Return CType(Me(Me.tableOrdineD.NumeroOrdineTColumn),String)
            End Get
            Set
                Me(Me.tableOrdineD.NumeroOrdineTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Riga() As Integer
            Get
                Return CType(Me(Me.tableOrdineD.RigaColumn),Integer)
            End Get
            Set
                Me(Me.tableOrdineD.RigaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoRiga() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD.TipoRigaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TipoRiga' nella tabella 'OrdineD' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD.TipoRigaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StatoRiga() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD.StatoRigaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'StatoRiga' nella tabella 'OrdineD' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD.StatoRigaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StatoEvasione() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD.StatoEvasioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'StatoEvasione' nella tabella 'OrdineD' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD.StatoEvasioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sequenza() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD.SequenzaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Sequenza' nella tabella 'OrdineD' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD.SequenzaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodiceArticolo() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdineD.CodiceArticoloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceArticolo' nella tabella 'OrdineD' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineD.CodiceArticoloColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
