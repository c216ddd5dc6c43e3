Namespace ContactNet.ContactNetDSTableAdapters
    
    Partial Public Class AnagraficaTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update( _
                    ByVal Codice As String,  _
                    ByVal RagioneSociale As String,  _
                    ByVal RagioneSociale2 As String,  _
                    ByVal Indirizzo As String,  _
                    ByVal Cap As String,  _
                    ByVal Localita As String,  _
                    ByVal Provincia As String,  _
                    ByVal PartitaIva As String,  _
                    ByVal CodiceFiscale As String,  _
                    ByVal TelUfficio1 As String,  _
                    ByVal TelUfficio2 As String,  _
                    ByVal TelUfficio3 As String,  _
                    ByVal FaxUfficio1 As String,  _
                    ByVal FaxUfficio2 As String,  _
                    ByVal E_Mail1 As String,  _
                    ByVal E_Mail2 As String,  _
                    ByVal Web1 As String,  _
                    ByVal Web2 As String,  _
                    ByVal Agente As String,  _
                    ByVal Categoria As String,  _
                    ByVal Attivita As String,  _
                    ByVal Spec_Attivita As String,  _
                    ByVal Rapporto As String,  _
                    ByVal Zona As String,  _
                    ByVal Area As String,  _
                    ByVal Ns_Referente As String,  _
                    ByVal Responsabile As String,  _
                    ByVal Profilo As String,  _
                    ByVal Stato As String,  _
                    ByVal ID_Fatt As String,  _
                    ByVal Codice_Fatt As String,  _
                    ByVal RagioneSociale_Fatt As String,  _
                    ByVal RagioneSociale2_Fatt As String,  _
                    ByVal Indirizzo_Fatt As String,  _
                    ByVal Cap_Fatt As String,  _
                    ByVal Localita_Fatt As String,  _
                    ByVal Provincia_Fatt As String,  _
                    ByVal ID_Sped As String,  _
                    ByVal Codice_Sped As String,  _
                    ByVal RagioneSociale_Sped As String,  _
                    ByVal RagioneSociale2_Sped As String,  _
                    ByVal Indirizzo_Sped As String,  _
                    ByVal Cap_Sped As String,  _
                    ByVal Localita_Sped As String,  _
                    ByVal Provincia_Sped As String,  _
                    ByVal IDListino As String,  _
                    ByVal ScontoCliente As Global.System.Nullable(Of Double),  _
                    ByVal ScontoCassa As Global.System.Nullable(Of Double),  _
                    ByVal Reperibilita As String,  _
                    ByVal RicevimentoMerci As String,  _
                    ByVal RicevimentoAgenti As String,  _
                    ByVal AliquotaIva As String,  _
                    ByVal Pagamento As String,  _
                    ByVal BancaAppoggio As String,  _
                    ByVal Agenzia As String,  _
                    ByVal ABI As String,  _
                    ByVal CAB As String,  _
                    ByVal NumeroCC As String,  _
                    ByVal SpeseTrasporto As Global.System.Nullable(Of Double),  _
                    ByVal SpeseIncasso As Global.System.Nullable(Of Double),  _
                    ByVal ID_Rif As String,  _
                    ByVal Codice_Rif As String,  _
                    ByVal ID_Provv As String,  _
                    ByVal Codice_Provv As String,  _
                    ByVal Note As String,  _
                    ByVal Trasporto As String,  _
                    ByVal Fido As Global.System.Nullable(Of Double),  _
                    ByVal IndiceSolvibilita As String,  _
                    ByVal Provvigione As Global.System.Nullable(Of Double),  _
                    ByVal Divisa As String,  _
                    ByVal Nazione As String,  _
                    ByVal Sconto1 As Global.System.Nullable(Of Double),  _
                    ByVal Sconto2 As Global.System.Nullable(Of Double),  _
                    ByVal Sconto3 As Global.System.Nullable(Of Double),  _
                    ByVal MeseEsclusione1 As String,  _
                    ByVal MeseEsclusione2 As String,  _
                    ByVal Provvigione1 As Global.System.Nullable(Of Double),  _
                    ByVal Provvigione2 As Global.System.Nullable(Of Double),  _
                    ByVal Provvigione3 As Global.System.Nullable(Of Double),  _
                    ByVal Sconto1Max As Global.System.Nullable(Of Double),  _
                    ByVal Provvigione1Min As Global.System.Nullable(Of Double),  _
                    ByVal Sconto2Max As Global.System.Nullable(Of Double),  _
                    ByVal Provvigione2Min As Global.System.Nullable(Of Double),  _
                    ByVal Sconto3Max As Global.System.Nullable(Of Double),  _
                    ByVal Provvigione3Min As Global.System.Nullable(Of Double),  _
                    ByVal Sinonimo As String,  _
                    ByVal SpeseTrasportoMax As Global.System.Nullable(Of Double),  _
                    ByVal SpeseTrasportoPerc As Global.System.Nullable(Of Double),  _
                    ByVal MezzoPreferenziale As String,  _
                    ByVal HostName As String,  _
                    ByVal Giro As String,  _
                    ByVal Sequenza As Global.System.Nullable(Of Integer),  _
                    ByVal Frequenza As Global.System.Nullable(Of Integer),  _
                    ByVal Nuovo As Global.System.Nullable(Of Boolean),  _
                    ByVal Modificato As Global.System.Nullable(Of Boolean),  _
                    ByVal Segnalare As Global.System.Nullable(Of Boolean),  _
                    ByVal SubAgente As String,  _
                    ByVal ProvvSubAgente As Global.System.Nullable(Of Double),  _
                    ByVal CodiceSconto1 As String,  _
                    ByVal CodiceSconto2 As String,  _
                    ByVal CodiceSconto3 As String,  _
                    ByVal CodiceSconto4 As String,  _
                    ByVal Sconto4 As Global.System.Nullable(Of Double),  _
                    ByVal Sconto4Max As String,  _
                    ByVal Provvigione4 As Global.System.Nullable(Of Double),  _
                    ByVal Provvigione4Min As Global.System.Nullable(Of Double),  _
                    ByVal Resa As String,  _
                    ByVal Consegna As String,  _
                    ByVal Causale As String,  _
                    ByVal Corriere As String,  _
                    ByVal Magazzino As String,  _
                    ByVal DecorrenzaPagamento As Global.System.Nullable(Of Date),  _
                    ByVal Flags As String,  _
                    ByVal GroupIns As Integer,  _
                    ByVal UserIns As String,  _
                    ByVal DtaIns As Date,  _
                    ByVal GroupMod As Global.System.Nullable(Of Integer),  _
                    ByVal UserMod As String,  _
                    ByVal DtaMod As Global.System.Nullable(Of Date),  _
                    ByVal Proprietari As String,  _
                    ByVal IpotesiOrdine As Global.System.Nullable(Of Double),  _
                    ByVal NumDipendenti As Global.System.Nullable(Of Double),  _
                    ByVal DaQuando As String,  _
                    ByVal Beni As String,  _
                    ByVal AltreAttivita As String,  _
                    ByVal AltriPuntiVendita As String,  _
                    ByVal FatturatoStimato As String,  _
                    ByVal Tipologia As String,  _
                    ByVal Posizione As String,  _
                    ByVal NumeroVetrine As Global.System.Nullable(Of Double),  _
                    ByVal Abitanti As Global.System.Nullable(Of Double),  _
                    ByVal Dimensioninegozio As String,  _
                    ByVal LivelloPrezzi As String,  _
                    ByVal AltriMarchi As String,  _
                    ByVal Classifica As String,  _
                    ByVal IBAN As String,  _
                    ByVal Original_ID As System.Guid,  _
                    ByVal Original_Codice As String,  _
                    ByVal Original_RagioneSociale As String,  _
                    ByVal Original_RagioneSociale2 As String,  _
                    ByVal Original_Indirizzo As String,  _
                    ByVal Original_Cap As String,  _
                    ByVal Original_Localita As String,  _
                    ByVal Original_Provincia As String,  _
                    ByVal Original_PartitaIva As String,  _
                    ByVal Original_CodiceFiscale As String,  _
                    ByVal Original_TelUfficio1 As String,  _
                    ByVal Original_TelUfficio2 As String,  _
                    ByVal Original_TelUfficio3 As String,  _
                    ByVal Original_FaxUfficio1 As String,  _
                    ByVal Original_FaxUfficio2 As String,  _
                    ByVal Original_E_Mail1 As String,  _
                    ByVal Original_E_Mail2 As String,  _
                    ByVal Original_Web1 As String,  _
                    ByVal Original_Web2 As String,  _
                    ByVal Original_Agente As String,  _
                    ByVal Original_Categoria As String,  _
                    ByVal Original_Attivita As String,  _
                    ByVal Original_Spec_Attivita As String,  _
                    ByVal Original_Rapporto As String,  _
                    ByVal Original_Zona As String,  _
                    ByVal Original_Area As String,  _
                    ByVal Original_Ns_Referente As String,  _
                    ByVal Original_Responsabile As String,  _
                    ByVal Original_Profilo As String,  _
                    ByVal Original_Stato As String,  _
                    ByVal Original_ID_Fatt As String,  _
                    ByVal Original_Codice_Fatt As String,  _
                    ByVal Original_RagioneSociale_Fatt As String,  _
                    ByVal Original_RagioneSociale2_Fatt As String,  _
                    ByVal Original_Indirizzo_Fatt As String,  _
                    ByVal Original_Cap_Fatt As String,  _
                    ByVal Original_Localita_Fatt As String,  _
                    ByVal Original_Provincia_Fatt As String,  _
                    ByVal Original_ID_Sped As String,  _
                    ByVal Original_Codice_Sped As String,  _
                    ByVal Original_RagioneSociale_Sped As String,  _
                    ByVal Original_RagioneSociale2_Sped As String,  _
                    ByVal Original_Indirizzo_Sped As String,  _
                    ByVal Original_Cap_Sped As String,  _
                    ByVal Original_Localita_Sped As String,  _
                    ByVal Original_Provincia_Sped As String,  _
                    ByVal Original_IDListino As String,  _
                    ByVal Original_ScontoCliente As Global.System.Nullable(Of Double),  _
                    ByVal Original_ScontoCassa As Global.System.Nullable(Of Double),  _
                    ByVal Original_Reperibilita As String,  _
                    ByVal Original_RicevimentoMerci As String,  _
                    ByVal Original_RicevimentoAgenti As String,  _
                    ByVal Original_AliquotaIva As String,  _
                    ByVal Original_Pagamento As String,  _
                    ByVal Original_BancaAppoggio As String,  _
                    ByVal Original_Agenzia As String,  _
                    ByVal Original_ABI As String,  _
                    ByVal Original_CAB As String,  _
                    ByVal Original_NumeroCC As String,  _
                    ByVal Original_SpeseTrasporto As Global.System.Nullable(Of Double),  _
                    ByVal Original_SpeseIncasso As Global.System.Nullable(Of Double),  _
                    ByVal Original_ID_Rif As String,  _
                    ByVal Original_Codice_Rif As String,  _
                    ByVal Original_ID_Provv As String,  _
                    ByVal Original_Codice_Provv As String,  _
                    ByVal Original_Trasporto As String,  _
                    ByVal Original_Fido As Global.System.Nullable(Of Double),  _
                    ByVal Original_IndiceSolvibilita As String,  _
                    ByVal Original_Provvigione As Global.System.Nullable(Of Double),  _
                    ByVal Original_Divisa As String,  _
                    ByVal Original_Nazione As String,  _
                    ByVal Original_Sconto1 As Global.System.Nullable(Of Double),  _
                    ByVal Original_Sconto2 As Global.System.Nullable(Of Double),  _
                    ByVal Original_Sconto3 As Global.System.Nullable(Of Double),  _
                    ByVal Original_MeseEsclusione1 As String,  _
                    ByVal Original_MeseEsclusione2 As String,  _
                    ByVal Original_Provvigione1 As Global.System.Nullable(Of Double),  _
                    ByVal Original_Provvigione2 As Global.System.Nullable(Of Double),  _
                    ByVal Original_Provvigione3 As Global.System.Nullable(Of Double),  _
                    ByVal Original_Sconto1Max As Global.System.Nullable(Of Double),  _
                    ByVal Original_Provvigione1Min As Global.System.Nullable(Of Double),  _
                    ByVal Original_Sconto2Max As Global.System.Nullable(Of Double),  _
                    ByVal Original_Provvigione2Min As Global.System.Nullable(Of Double),  _
                    ByVal Original_Sconto3Max As Global.System.Nullable(Of Double),  _
                    ByVal Original_Provvigione3Min As Global.System.Nullable(Of Double),  _
                    ByVal Original_Sinonimo As String,  _
                    ByVal Original_SpeseTrasportoMax As Global.System.Nullable(Of Double),  _
                    ByVal Original_SpeseTrasportoPerc As Global.System.Nullable(Of Double),  _
                    ByVal Original_MezzoPreferenziale As String,  _
                    ByVal Original_HostName As String,  _
                    ByVal Original_Giro As String,  _
                    ByVal Original_Sequenza As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Frequenza As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Nuovo As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_Modificato As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_Segnalare As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_SubAgente As String,  _
                    ByVal Original_ProvvSubAgente As Global.System.Nullable(Of Double),  _
                    ByVal Original_CodiceSconto1 As String,  _
                    ByVal Original_CodiceSconto2 As String,  _
                    ByVal Original_CodiceSconto3 As String,  _
                    ByVal Original_CodiceSconto4 As String,  _
                    ByVal Original_Sconto4 As Global.System.Nullable(Of Double),  _
                    ByVal Original_Sconto4Max As String,  _
                    ByVal Original_Provvigione4 As Global.System.Nullable(Of Double),  _
                    ByVal Original_Provvigione4Min As Global.System.Nullable(Of Double),  _
                    ByVal Original_Resa As String,  _
                    ByVal Original_Consegna As String,  _
                    ByVal Original_Causale As String,  _
                    ByVal Original_Corriere As String,  _
                    ByVal Original_Magazzino As String,  _
                    ByVal Original_DecorrenzaPagamento As Global.System.Nullable(Of Date),  _
                    ByVal Original_Flags As String,  _
                    ByVal Original_GroupIns As Integer,  _
                    ByVal Original_UserIns As String,  _
                    ByVal Original_DtaIns As Date,  _
                    ByVal Original_GroupMod As Global.System.Nullable(Of Integer),  _
                    ByVal Original_UserMod As String,  _
                    ByVal Original_DtaMod As Global.System.Nullable(Of Date),  _
                    ByVal Original_Proprietari As String,  _
                    ByVal Original_IpotesiOrdine As Global.System.Nullable(Of Double),  _
                    ByVal Original_NumDipendenti As Global.System.Nullable(Of Double),  _
                    ByVal Original_DaQuando As String,  _
                    ByVal Original_Beni As String,  _
                    ByVal Original_AltreAttivita As String,  _
                    ByVal Original_AltriPuntiVendita As String,  _
                    ByVal Original_FatturatoStimato As String,  _
                    ByVal Original_Tipologia As String,  _
                    ByVal Original_Posizione As String,  _
                    ByVal Original_NumeroVetrine As Global.System.Nullable(Of Double),  _
                    ByVal Original_Abitanti As Global.System.Nullable(Of Double),  _
                    ByVal Original_Dimensioninegozio As String,  _
                    ByVal Original_LivelloPrezzi As String,  _
                    ByVal Original_AltriMarchi As String,  _
                    ByVal Original_Classifica As String,  _
                    ByVal Original_IBAN As String) As Integer
            Return Me.Update(Original_ID, Codice, RagioneSociale, RagioneSociale2, Indirizzo, Cap, Localita, Provincia, PartitaIva, CodiceFiscale, TelUfficio1, TelUfficio2, TelUfficio3, FaxUfficio1, FaxUfficio2, E_Mail1, E_Mail2, Web1, Web2, Agente, Categoria, Attivita, Spec_Attivita, Rapporto, Zona, Area, Ns_Referente, Responsabile, Profilo, Stato, ID_Fatt, Codice_Fatt, RagioneSociale_Fatt, RagioneSociale2_Fatt, Indirizzo_Fatt, Cap_Fatt, Localita_Fatt, Provincia_Fatt, ID_Sped, Codice_Sped, RagioneSociale_Sped, RagioneSociale2_Sped, Indirizzo_Sped, Cap_Sped, Localita_Sped, Provincia_Sped, IDListino, ScontoCliente, ScontoCassa, Reperibilita, RicevimentoMerci, RicevimentoAgenti, AliquotaIva, Pagamento, BancaAppoggio, Agenzia, ABI, CAB, NumeroCC, SpeseTrasporto, SpeseIncasso, ID_Rif, Codice_Rif, ID_Provv, Codice_Provv, Note, Trasporto, Fido, IndiceSolvibilita, Provvigione, Divisa, Nazione, Sconto1, Sconto2, Sconto3, MeseEsclusione1, MeseEsclusione2, Provvigione1, Provvigione2, Provvigione3, Sconto1Max, Provvigione1Min, Sconto2Max, Provvigione2Min, Sconto3Max, Provvigione3Min, Sinonimo, SpeseTrasportoMax, SpeseTrasportoPerc, MezzoPreferenziale, HostName, Giro, Sequenza, Frequenza, Nuovo, Modificato, Segnalare, SubAgente, ProvvSubAgente, CodiceSconto1, CodiceSconto2, CodiceSconto3, CodiceSconto4, Sconto4, Sconto4Max, Provvigione4, Provvigione4Min, Resa, Consegna, Causale, Corriere, Magazzino, DecorrenzaPagamento, Flags, GroupIns, UserIns, DtaIns, GroupMod, UserMod, DtaMod, Proprietari, IpotesiOrdine, NumDipendenti, DaQuando, Beni, AltreAttivita, AltriPuntiVendita, FatturatoStimato, Tipologia, Posizione, NumeroVetrine, Abitanti, Dimensioninegozio, LivelloPrezzi, AltriMarchi, Classifica, IBAN, Original_ID, Original_Codice, Original_RagioneSociale, Original_RagioneSociale2, Original_Indirizzo, Original_Cap, Original_Localita, Original_Provincia, Original_PartitaIva, Original_CodiceFiscale, Original_TelUfficio1, Original_TelUfficio2, Original_TelUfficio3, Original_FaxUfficio1, Original_FaxUfficio2, Original_E_Mail1, Original_E_Mail2, Original_Web1, Original_Web2, Original_Agente, Original_Categoria, Original_Attivita, Original_Spec_Attivita, Original_Rapporto, Original_Zona, Original_Area, Original_Ns_Referente, Original_Responsabile, Original_Profilo, Original_Stato, Original_ID_Fatt, Original_Codice_Fatt, Original_RagioneSociale_Fatt, Original_RagioneSociale2_Fatt, Original_Indirizzo_Fatt, Original_Cap_Fatt, Original_Localita_Fatt, Original_Provincia_Fatt, Original_ID_Sped, Original_Codice_Sped, Original_RagioneSociale_Sped, Original_RagioneSociale2_Sped, Original_Indirizzo_Sped, Original_Cap_Sped, Original_Localita_Sped, Original_Provincia_Sped, Original_IDListino, Original_ScontoCliente, Original_ScontoCassa, Original_Reperibilita, Original_RicevimentoMerci, Original_RicevimentoAgenti, Original_AliquotaIva, Original_Pagamento, Original_BancaAppoggio, Original_Agenzia, Original_ABI, Original_CAB, Original_NumeroCC, Original_SpeseTrasporto, Original_SpeseIncasso, Original_ID_Rif, Original_Codice_Rif, Original_ID_Provv, Original_Codice_Provv, Original_Trasporto, Original_Fido, Original_IndiceSolvibilita, Original_Provvigione, Original_Divisa, Original_Nazione, Original_Sconto1, Original_Sconto2, Original_Sconto3, Original_MeseEsclusione1, Original_MeseEsclusione2, Original_Provvigione1, Original_Provvigione2, Original_Provvigione3, Original_Sconto1Max, Original_Provvigione1Min, Original_Sconto2Max, Original_Provvigione2Min, Original_Sconto3Max, Original_Provvigione3Min, Original_Sinonimo, Original_SpeseTrasportoMax, Original_SpeseTrasportoPerc, Original_MezzoPreferenziale, Original_HostName, Original_Giro, Original_Sequenza, Original_Frequenza, Original_Nuovo, Original_Modificato, Original_Segnalare, Original_SubAgente, Original_ProvvSubAgente, Original_CodiceSconto1, Original_CodiceSconto2, Original_CodiceSconto3, Original_CodiceSconto4, Original_Sconto4, Original_Sconto4Max, Original_Provvigione4, Original_Provvigione4Min, Original_Resa, Original_Consegna, Original_Causale, Original_Corriere, Original_Magazzino, Original_DecorrenzaPagamento, Original_Flags, Original_GroupIns, Original_UserIns, Original_DtaIns, Original_GroupMod, Original_UserMod, Original_DtaMod, Original_Proprietari, Original_IpotesiOrdine, Original_NumDipendenti, Original_DaQuando, Original_Beni, Original_AltreAttivita, Original_AltriPuntiVendita, Original_FatturatoStimato, Original_Tipologia, Original_Posizione, Original_NumeroVetrine, Original_Abitanti, Original_Dimensioninegozio, Original_LivelloPrezzi, Original_AltriMarchi, Original_Classifica, Original_IBAN)
        End Function
        
    End Class
    
End Namespace
