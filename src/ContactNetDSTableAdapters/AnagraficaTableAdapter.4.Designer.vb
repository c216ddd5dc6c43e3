Namespace ContactNet.ContactNetDSTableAdapters
    
    Partial Public Class AnagraficaTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal ID As System.Guid,  _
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
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(ID,System.Guid)
            If (Codice Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Codice,String)
            End If
            If (RagioneSociale Is Nothing) Then
                Throw New Global.System.ArgumentNullException("RagioneSociale")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(RagioneSociale,String)
            End If
            If (RagioneSociale2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(RagioneSociale2,String)
            End If
            If (Indirizzo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Indirizzo,String)
            End If
            If (Cap Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Cap,String)
            End If
            If (Localita Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Localita,String)
            End If
            If (Provincia Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Provincia,String)
            End If
            If (PartitaIva Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(PartitaIva,String)
            End If
            If (CodiceFiscale Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(CodiceFiscale,String)
            End If
            If (TelUfficio1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(TelUfficio1,String)
            End If
            If (TelUfficio2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(TelUfficio2,String)
            End If
            If (TelUfficio3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(TelUfficio3,String)
            End If
            If (FaxUfficio1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(FaxUfficio1,String)
            End If
            If (FaxUfficio2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(FaxUfficio2,String)
            End If
            If (E_Mail1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(E_Mail1,String)
            End If
            If (E_Mail2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(E_Mail2,String)
            End If
            If (Web1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Web1,String)
            End If
            If (Web2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Web2,String)
            End If
            If (Agente Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Agente,String)
            End If
            If (Categoria Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Categoria,String)
            End If
            If (Attivita Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Attivita,String)
            End If
            If (Spec_Attivita Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Spec_Attivita,String)
            End If
            If (Rapporto Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Rapporto,String)
            End If
            If (Zona Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Zona,String)
            End If
            If (Area Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Area,String)
            End If
            If (Ns_Referente Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Ns_Referente,String)
            End If
            If (Responsabile Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Responsabile,String)
            End If
            If (Profilo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Profilo,String)
            End If
            If (Stato Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Stato,String)
            End If
            If (ID_Fatt Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(ID_Fatt,String)
            End If
            If (Codice_Fatt Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Codice_Fatt,String)
            End If
            If (RagioneSociale_Fatt Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(RagioneSociale_Fatt,String)
            End If
            If (RagioneSociale2_Fatt Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(RagioneSociale2_Fatt,String)
            End If
            If (Indirizzo_Fatt Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Indirizzo_Fatt,String)
            End If
            If (Cap_Fatt Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Cap_Fatt,String)
            End If
            If (Localita_Fatt Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Localita_Fatt,String)
            End If
            If (Provincia_Fatt Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Provincia_Fatt,String)
            End If
            If (ID_Sped Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(ID_Sped,String)
            End If
            If (Codice_Sped Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Codice_Sped,String)
            End If
            If (RagioneSociale_Sped Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(RagioneSociale_Sped,String)
            End If
            If (RagioneSociale2_Sped Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(RagioneSociale2_Sped,String)
            End If
            If (Indirizzo_Sped Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Indirizzo_Sped,String)
            End If
            If (Cap_Sped Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Cap_Sped,String)
            End If
            If (Localita_Sped Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Localita_Sped,String)
            End If
            If (Provincia_Sped Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Provincia_Sped,String)
            End If
            If (IDListino Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(IDListino,String)
            End If
            If (ScontoCliente.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(ScontoCliente.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (ScontoCassa.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(ScontoCassa.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (Reperibilita Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Reperibilita,String)
            End If
            If (RicevimentoMerci Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(RicevimentoMerci,String)
            End If
            If (RicevimentoAgenti Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(RicevimentoAgenti,String)
            End If
            If (AliquotaIva Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(AliquotaIva,String)
            End If
            If (Pagamento Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Pagamento,String)
            End If
            If (BancaAppoggio Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(BancaAppoggio,String)
            End If
            If (Agenzia Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Agenzia,String)
            End If
            If (ABI Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(ABI,String)
            End If
            If (CAB Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(CAB,String)
            End If
            If (NumeroCC Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(NumeroCC,String)
            End If
            If (SpeseTrasporto.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(SpeseTrasporto.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (SpeseIncasso.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(SpeseIncasso.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (ID_Rif Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(ID_Rif,String)
            End If
            If (Codice_Rif Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Codice_Rif,String)
            End If
            If (ID_Provv Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(ID_Provv,String)
            End If
            If (Codice_Provv Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Codice_Provv,String)
            End If
            If (Note Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(Note,String)
            End If
            If (Trasporto Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Trasporto,String)
            End If
            If (Fido.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(Fido.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (IndiceSolvibilita Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(IndiceSolvibilita,String)
            End If
            If (Provvigione.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(Provvigione.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (Divisa Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Divisa,String)
            End If
            If (Nazione Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(Nazione,String)
            End If
            If (Sconto1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Sconto1.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (Sconto2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(Sconto2.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (Sconto3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Sconto3.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (MeseEsclusione1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(MeseEsclusione1,String)
            End If
            If (MeseEsclusione2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(MeseEsclusione2,String)
            End If
            If (Provvigione1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(Provvigione1.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (Provvigione2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Provvigione2.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (Provvigione3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(Provvigione3.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (Sconto1Max.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Sconto1Max.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (Provvigione1Min.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(Provvigione1Min.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            If (Sconto2Max.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Sconto2Max.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (Provvigione2Min.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(Provvigione2Min.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = Global.System.DBNull.Value
            End If
            If (Sconto3Max.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Sconto3Max.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (Provvigione3Min.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(Provvigione3Min.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = Global.System.DBNull.Value
            End If
            If (Sinonimo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Sinonimo,String)
            End If
            If (SpeseTrasportoMax.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(SpeseTrasportoMax.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            If (SpeseTrasportoPerc.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(SpeseTrasportoPerc.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (MezzoPreferenziale Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(MezzoPreferenziale,String)
            End If
            If (HostName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(HostName,String)
            End If
            If (Giro Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(Giro,String)
            End If
            If (Sequenza.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Sequenza.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
            End If
            If (Frequenza.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(Frequenza.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = Global.System.DBNull.Value
            End If
            If (Nuovo.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Nuovo.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(94).Value = Global.System.DBNull.Value
            End If
            If (Modificato.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(Modificato.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = Global.System.DBNull.Value
            End If
            If (Segnalare.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Segnalare.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(96).Value = Global.System.DBNull.Value
            End If
            If (SubAgente Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(97).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(SubAgente,String)
            End If
            If (ProvvSubAgente.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(ProvvSubAgente.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(98).Value = Global.System.DBNull.Value
            End If
            If (CodiceSconto1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(99).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(CodiceSconto1,String)
            End If
            If (CodiceSconto2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(100).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(CodiceSconto2,String)
            End If
            If (CodiceSconto3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(101).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(CodiceSconto3,String)
            End If
            If (CodiceSconto4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(102).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(CodiceSconto4,String)
            End If
            If (Sconto4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(Sconto4.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(103).Value = Global.System.DBNull.Value
            End If
            If (Sconto4Max Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(104).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Sconto4Max,String)
            End If
            If (Provvigione4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(Provvigione4.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(105).Value = Global.System.DBNull.Value
            End If
            If (Provvigione4Min.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(Provvigione4Min.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(106).Value = Global.System.DBNull.Value
            End If
            If (Resa Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(107).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(Resa,String)
            End If
            If (Consegna Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(108).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(Consegna,String)
            End If
            If (Causale Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(109).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(Causale,String)
            End If
            If (Corriere Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(110).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(Corriere,String)
            End If
            If (Magazzino Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(111).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(Magazzino,String)
            End If
            If (DecorrenzaPagamento.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(DecorrenzaPagamento.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(112).Value = Global.System.DBNull.Value
            End If
            If (Flags Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(113).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(Flags,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(114).Value = CType(GroupIns,Integer)
            If (UserIns Is Nothing) Then
                Throw New Global.System.ArgumentNullException("UserIns")
            Else
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(UserIns,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(116).Value = CType(DtaIns,Date)
            If (GroupMod.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(GroupMod.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(117).Value = Global.System.DBNull.Value
            End If
            If (UserMod Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(118).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(UserMod,String)
            End If
            If (DtaMod.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(DtaMod.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(119).Value = Global.System.DBNull.Value
            End If
            If (Proprietari Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(120).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(Proprietari,String)
            End If
            If (IpotesiOrdine.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(IpotesiOrdine.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(121).Value = Global.System.DBNull.Value
            End If
            If (NumDipendenti.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(NumDipendenti.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(122).Value = Global.System.DBNull.Value
            End If
            If (DaQuando Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(123).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(DaQuando,String)
            End If
            If (Beni Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(124).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(Beni,String)
            End If
            If (AltreAttivita Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(125).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(AltreAttivita,String)
            End If
            If (AltriPuntiVendita Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(126).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(AltriPuntiVendita,String)
            End If
            If (FatturatoStimato Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(127).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(FatturatoStimato,String)
            End If
            If (Tipologia Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(128).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(Tipologia,String)
            End If
            If (Posizione Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(129).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(Posizione,String)
            End If
            If (NumeroVetrine.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(NumeroVetrine.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(130).Value = Global.System.DBNull.Value
            End If
            If (Abitanti.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(Abitanti.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(131).Value = Global.System.DBNull.Value
            End If
            If (Dimensioninegozio Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(132).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(Dimensioninegozio,String)
            End If
            If (LivelloPrezzi Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(133).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(LivelloPrezzi,String)
            End If
            If (AltriMarchi Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(134).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(AltriMarchi,String)
            End If
            If (Classifica Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(135).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(Classifica,String)
            End If
            If (IBAN Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(136).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(IBAN,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(137).Value = CType(Original_ID,System.Guid)
            If (Original_Codice Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(139).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(Original_Codice,String)
            End If
            If (Original_RagioneSociale Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_RagioneSociale")
            Else
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(Original_RagioneSociale,String)
            End If
            If (Original_RagioneSociale2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(Original_RagioneSociale2,String)
            End If
            If (Original_Indirizzo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(Original_Indirizzo,String)
            End If
            If (Original_Cap Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(Original_Cap,String)
            End If
            If (Original_Localita Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(Original_Localita,String)
            End If
            If (Original_Provincia Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(Original_Provincia,String)
            End If
            If (Original_PartitaIva Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(Original_PartitaIva,String)
            End If
            If (Original_CodiceFiscale Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(Original_CodiceFiscale,String)
            End If
            If (Original_TelUfficio1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(156).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(Original_TelUfficio1,String)
            End If
            If (Original_TelUfficio2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(158).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(Original_TelUfficio2,String)
            End If
            If (Original_TelUfficio3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(160).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(Original_TelUfficio3,String)
            End If
            If (Original_FaxUfficio1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(162).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(Original_FaxUfficio1,String)
            End If
            If (Original_FaxUfficio2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(164).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(Original_FaxUfficio2,String)
            End If
            If (Original_E_Mail1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(166).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(Original_E_Mail1,String)
            End If
            If (Original_E_Mail2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(168).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(Original_E_Mail2,String)
            End If
            If (Original_Web1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(170).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(Original_Web1,String)
            End If
            If (Original_Web2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(172).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(Original_Web2,String)
            End If
            If (Original_Agente Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(174).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(Original_Agente,String)
            End If
            If (Original_Categoria Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(176).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(Original_Categoria,String)
            End If
            If (Original_Attivita Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(178).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(Original_Attivita,String)
            End If
            If (Original_Spec_Attivita Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(180).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(Original_Spec_Attivita,String)
            End If
            If (Original_Rapporto Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(182).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(Original_Rapporto,String)
            End If
            If (Original_Zona Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(183).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(184).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(183).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(184).Value = CType(Original_Zona,String)
            End If
            If (Original_Area Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(186).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(Original_Area,String)
            End If
            If (Original_Ns_Referente Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(188).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(188).Value = CType(Original_Ns_Referente,String)
            End If
            If (Original_Responsabile Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(190).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(190).Value = CType(Original_Responsabile,String)
            End If
            If (Original_Profilo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(191).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(192).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(191).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(192).Value = CType(Original_Profilo,String)
            End If
            If (Original_Stato Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(193).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(194).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(193).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(194).Value = CType(Original_Stato,String)
            End If
            If (Original_ID_Fatt Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(195).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(196).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(195).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(196).Value = CType(Original_ID_Fatt,String)
            End If
            If (Original_Codice_Fatt Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(197).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(198).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(197).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(198).Value = CType(Original_Codice_Fatt,String)
            End If
            If (Original_RagioneSociale_Fatt Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(199).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(200).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(199).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(200).Value = CType(Original_RagioneSociale_Fatt,String)
            End If
            If (Original_RagioneSociale2_Fatt Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(201).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(202).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(201).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(202).Value = CType(Original_RagioneSociale2_Fatt,String)
            End If
            If (Original_Indirizzo_Fatt Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(203).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(204).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(203).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(204).Value = CType(Original_Indirizzo_Fatt,String)
            End If
            If (Original_Cap_Fatt Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(205).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(206).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(205).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(206).Value = CType(Original_Cap_Fatt,String)
            End If
            If (Original_Localita_Fatt Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(207).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(208).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(207).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(208).Value = CType(Original_Localita_Fatt,String)
            End If
            If (Original_Provincia_Fatt Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(209).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(210).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(209).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(210).Value = CType(Original_Provincia_Fatt,String)
            End If
            If (Original_ID_Sped Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(211).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(212).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(211).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(212).Value = CType(Original_ID_Sped,String)
            End If
            If (Original_Codice_Sped Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(213).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(214).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(213).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(214).Value = CType(Original_Codice_Sped,String)
            End If
            If (Original_RagioneSociale_Sped Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(215).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(216).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(215).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(216).Value = CType(Original_RagioneSociale_Sped,String)
            End If
            If (Original_RagioneSociale2_Sped Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(217).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(218).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(217).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(218).Value = CType(Original_RagioneSociale2_Sped,String)
            End If
            If (Original_Indirizzo_Sped Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(219).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(220).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(219).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(220).Value = CType(Original_Indirizzo_Sped,String)
            End If
            If (Original_Cap_Sped Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(221).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(222).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(221).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(222).Value = CType(Original_Cap_Sped,String)
            End If
            If (Original_Localita_Sped Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(223).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(224).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(223).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(224).Value = CType(Original_Localita_Sped,String)
            End If
            If (Original_Provincia_Sped Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(225).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(226).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(225).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(226).Value = CType(Original_Provincia_Sped,String)
            End If
            If (Original_IDListino Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(227).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(228).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(227).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(228).Value = CType(Original_IDListino,String)
            End If
            If (Original_ScontoCliente.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(229).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(230).Value = CType(Original_ScontoCliente.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(229).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(230).Value = Global.System.DBNull.Value
            End If
            If (Original_ScontoCassa.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(231).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(232).Value = CType(Original_ScontoCassa.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(231).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(232).Value = Global.System.DBNull.Value
            End If
            If (Original_Reperibilita Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(233).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(234).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(233).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(234).Value = CType(Original_Reperibilita,String)
            End If
            If (Original_RicevimentoMerci Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(235).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(236).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(235).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(236).Value = CType(Original_RicevimentoMerci,String)
            End If
            If (Original_RicevimentoAgenti Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(237).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(238).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(237).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(238).Value = CType(Original_RicevimentoAgenti,String)
            End If
            If (Original_AliquotaIva Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(239).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(240).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(239).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(240).Value = CType(Original_AliquotaIva,String)
            End If
            If (Original_Pagamento Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(241).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(242).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(241).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(242).Value = CType(Original_Pagamento,String)
            End If
            If (Original_BancaAppoggio Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(243).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(244).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(243).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(244).Value = CType(Original_BancaAppoggio,String)
            End If
            If (Original_Agenzia Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(245).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(246).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(245).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(246).Value = CType(Original_Agenzia,String)
            End If
            If (Original_ABI Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(247).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(248).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(247).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(248).Value = CType(Original_ABI,String)
            End If
            If (Original_CAB Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(249).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(250).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(249).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(250).Value = CType(Original_CAB,String)
            End If
            If (Original_NumeroCC Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(251).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(252).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(251).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(252).Value = CType(Original_NumeroCC,String)
            End If
            If (Original_SpeseTrasporto.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(253).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(254).Value = CType(Original_SpeseTrasporto.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(253).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(254).Value = Global.System.DBNull.Value
            End If
            If (Original_SpeseIncasso.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(255).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(256).Value = CType(Original_SpeseIncasso.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(255).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(256).Value = Global.System.DBNull.Value
            End If
            If (Original_ID_Rif Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(257).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(258).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(257).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(258).Value = CType(Original_ID_Rif,String)
            End If
            If (Original_Codice_Rif Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(259).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(260).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(259).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(260).Value = CType(Original_Codice_Rif,String)
            End If
            If (Original_ID_Provv Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(261).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(262).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(261).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(262).Value = CType(Original_ID_Provv,String)
            End If
            If (Original_Codice_Provv Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(263).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(264).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(263).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(264).Value = CType(Original_Codice_Provv,String)
            End If
            If (Original_Trasporto Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(265).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(266).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(265).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(266).Value = CType(Original_Trasporto,String)
            End If
            If (Original_Fido.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(267).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(268).Value = CType(Original_Fido.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(267).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(268).Value = Global.System.DBNull.Value
            End If
            If (Original_IndiceSolvibilita Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(269).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(270).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(269).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(270).Value = CType(Original_IndiceSolvibilita,String)
            End If
            If (Original_Provvigione.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(271).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(272).Value = CType(Original_Provvigione.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(271).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(272).Value = Global.System.DBNull.Value
            End If
            If (Original_Divisa Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(273).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(274).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(273).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(274).Value = CType(Original_Divisa,String)
            End If
            If (Original_Nazione Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(275).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(276).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(275).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(276).Value = CType(Original_Nazione,String)
            End If
            If (Original_Sconto1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(277).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(278).Value = CType(Original_Sconto1.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(277).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(278).Value = Global.System.DBNull.Value
            End If
            If (Original_Sconto2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(279).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(280).Value = CType(Original_Sconto2.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(279).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(280).Value = Global.System.DBNull.Value
            End If
            If (Original_Sconto3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(281).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(282).Value = CType(Original_Sconto3.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(281).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(282).Value = Global.System.DBNull.Value
            End If
            If (Original_MeseEsclusione1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(283).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(284).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(283).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(284).Value = CType(Original_MeseEsclusione1,String)
            End If
            If (Original_MeseEsclusione2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(285).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(286).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(285).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(286).Value = CType(Original_MeseEsclusione2,String)
            End If
            If (Original_Provvigione1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(287).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(288).Value = CType(Original_Provvigione1.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(287).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(288).Value = Global.System.DBNull.Value
            End If
            If (Original_Provvigione2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(289).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(290).Value = CType(Original_Provvigione2.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(289).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(290).Value = Global.System.DBNull.Value
            End If
            If (Original_Provvigione3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(291).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(292).Value = CType(Original_Provvigione3.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(291).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(292).Value = Global.System.DBNull.Value
            End If
            If (Original_Sconto1Max.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(293).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(294).Value = CType(Original_Sconto1Max.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(293).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(294).Value = Global.System.DBNull.Value
            End If
            If (Original_Provvigione1Min.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(295).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(296).Value = CType(Original_Provvigione1Min.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(295).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(296).Value = Global.System.DBNull.Value
            End If
            If (Original_Sconto2Max.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(297).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(298).Value = CType(Original_Sconto2Max.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(297).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(298).Value = Global.System.DBNull.Value
            End If
            If (Original_Provvigione2Min.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(299).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(300).Value = CType(Original_Provvigione2Min.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(299).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(300).Value = Global.System.DBNull.Value
            End If
            If (Original_Sconto3Max.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(301).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(302).Value = CType(Original_Sconto3Max.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(301).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(302).Value = Global.System.DBNull.Value
            End If
            If (Original_Provvigione3Min.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(303).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(304).Value = CType(Original_Provvigione3Min.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(303).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(304).Value = Global.System.DBNull.Value
            End If
            If (Original_Sinonimo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(305).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(306).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(305).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(306).Value = CType(Original_Sinonimo,String)
            End If
            If (Original_SpeseTrasportoMax.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(307).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(308).Value = CType(Original_SpeseTrasportoMax.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(307).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(308).Value = Global.System.DBNull.Value
            End If
            If (Original_SpeseTrasportoPerc.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(309).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(310).Value = CType(Original_SpeseTrasportoPerc.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(309).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(310).Value = Global.System.DBNull.Value
            End If
            If (Original_MezzoPreferenziale Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(311).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(312).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(311).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(312).Value = CType(Original_MezzoPreferenziale,String)
            End If
            If (Original_HostName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(313).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(314).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(313).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(314).Value = CType(Original_HostName,String)
            End If
            If (Original_Giro Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(315).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(316).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(315).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(316).Value = CType(Original_Giro,String)
            End If
            If (Original_Sequenza.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(317).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(318).Value = CType(Original_Sequenza.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(317).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(318).Value = Global.System.DBNull.Value
            End If
            If (Original_Frequenza.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(319).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(320).Value = CType(Original_Frequenza.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(319).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(320).Value = Global.System.DBNull.Value
            End If
            If (Original_Nuovo.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(321).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(322).Value = CType(Original_Nuovo.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(321).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(322).Value = Global.System.DBNull.Value
            End If
            If (Original_Modificato.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(323).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(324).Value = CType(Original_Modificato.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(323).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(324).Value = Global.System.DBNull.Value
            End If
            If (Original_Segnalare.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(325).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(326).Value = CType(Original_Segnalare.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(325).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(326).Value = Global.System.DBNull.Value
            End If
            If (Original_SubAgente Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(327).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(328).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(327).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(328).Value = CType(Original_SubAgente,String)
            End If
            If (Original_ProvvSubAgente.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(329).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(330).Value = CType(Original_ProvvSubAgente.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(329).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(330).Value = Global.System.DBNull.Value
            End If
            If (Original_CodiceSconto1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(331).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(332).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(331).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(332).Value = CType(Original_CodiceSconto1,String)
            End If
            If (Original_CodiceSconto2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(333).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(334).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(333).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(334).Value = CType(Original_CodiceSconto2,String)
            End If
            If (Original_CodiceSconto3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(335).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(336).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(335).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(336).Value = CType(Original_CodiceSconto3,String)
            End If
            If (Original_CodiceSconto4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(337).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(338).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(337).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(338).Value = CType(Original_CodiceSconto4,String)
            End If
            If (Original_Sconto4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(339).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(340).Value = CType(Original_Sconto4.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(339).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(340).Value = Global.System.DBNull.Value
            End If
            If (Original_Sconto4Max Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(341).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(342).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(341).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(342).Value = CType(Original_Sconto4Max,String)
            End If
            If (Original_Provvigione4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(343).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(344).Value = CType(Original_Provvigione4.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(343).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(344).Value = Global.System.DBNull.Value
            End If
            If (Original_Provvigione4Min.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(345).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(346).Value = CType(Original_Provvigione4Min.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(345).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(346).Value = Global.System.DBNull.Value
            End If
            If (Original_Resa Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(347).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(348).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(347).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(348).Value = CType(Original_Resa,String)
            End If
            If (Original_Consegna Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(349).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(350).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(349).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(350).Value = CType(Original_Consegna,String)
            End If
            If (Original_Causale Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(351).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(352).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(351).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(352).Value = CType(Original_Causale,String)
            End If
            If (Original_Corriere Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(353).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(354).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(353).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(354).Value = CType(Original_Corriere,String)
            End If
            If (Original_Magazzino Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(355).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(356).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(355).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(356).Value = CType(Original_Magazzino,String)
            End If
            If (Original_DecorrenzaPagamento.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(357).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(358).Value = CType(Original_DecorrenzaPagamento.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(357).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(358).Value = Global.System.DBNull.Value
            End If
            If (Original_Flags Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(359).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(360).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(359).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(360).Value = CType(Original_Flags,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(361).Value = CType(Original_GroupIns,Integer)
            If (Original_UserIns Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_UserIns")
            Else
                Me.Adapter.UpdateCommand.Parameters(362).Value = CType(Original_UserIns,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(363).Value = CType(Original_DtaIns,Date)
            If (Original_GroupMod.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(364).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(365).Value = CType(Original_GroupMod.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(364).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(365).Value = Global.System.DBNull.Value
            End If
            If (Original_UserMod Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(366).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(367).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(366).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(367).Value = CType(Original_UserMod,String)
            End If
            If (Original_DtaMod.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(368).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(369).Value = CType(Original_DtaMod.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(368).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(369).Value = Global.System.DBNull.Value
            End If
            If (Original_Proprietari Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(370).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(371).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(370).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(371).Value = CType(Original_Proprietari,String)
            End If
            If (Original_IpotesiOrdine.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(372).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(373).Value = CType(Original_IpotesiOrdine.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(372).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(373).Value = Global.System.DBNull.Value
            End If
            If (Original_NumDipendenti.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(374).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(375).Value = CType(Original_NumDipendenti.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(374).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(375).Value = Global.System.DBNull.Value
            End If
            If (Original_DaQuando Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(376).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(377).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(376).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(377).Value = CType(Original_DaQuando,String)
            End If
            If (Original_Beni Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(378).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(379).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(378).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(379).Value = CType(Original_Beni,String)
            End If
            If (Original_AltreAttivita Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(380).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(381).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(380).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(381).Value = CType(Original_AltreAttivita,String)
            End If
            If (Original_AltriPuntiVendita Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(382).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(383).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(382).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(383).Value = CType(Original_AltriPuntiVendita,String)
            End If
            If (Original_FatturatoStimato Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(384).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(385).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(384).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(385).Value = CType(Original_FatturatoStimato,String)
            End If
            If (Original_Tipologia Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(386).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(387).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(386).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(387).Value = CType(Original_Tipologia,String)
            End If
            If (Original_Posizione Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(388).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(389).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(388).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(389).Value = CType(Original_Posizione,String)
            End If
            If (Original_NumeroVetrine.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(390).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(391).Value = CType(Original_NumeroVetrine.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(390).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(391).Value = Global.System.DBNull.Value
            End If
            If (Original_Abitanti.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(392).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(393).Value = CType(Original_Abitanti.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(392).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(393).Value = Global.System.DBNull.Value
            End If
            If (Original_Dimensioninegozio Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(394).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(395).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(394).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(395).Value = CType(Original_Dimensioninegozio,String)
            End If
            If (Original_LivelloPrezzi Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(396).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(397).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(396).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(397).Value = CType(Original_LivelloPrezzi,String)
            End If
            If (Original_AltriMarchi Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(398).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(399).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(398).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(399).Value = CType(Original_AltriMarchi,String)
            End If
            If (Original_Classifica Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(400).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(401).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(400).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(401).Value = CType(Original_Classifica,String)
            End If
            If (Original_IBAN Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(402).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(403).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(402).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(403).Value = CType(Original_IBAN,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
