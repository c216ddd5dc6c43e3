Option Strict Off
Option Explicit On

Namespace ContactNet.ContactNetDSTableAdapters
    
    Partial Public Class AnagraficaTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal ID As System.Guid, ByVal Codice As String, ByVal RagioneSociale As String, ByVal RagioneSociale2 As String, ByVal Indirizzo As String, ByVal Cap As String, ByVal Localita As String, ByVal Provincia As String, ByVal PartitaIva As String, ByVal CodiceFiscale As String, ByVal TelUfficio1 As String, ByVal TelUfficio2 As String, ByVal TelUfficio3 As String, ByVal FaxUfficio1 As String, ByVal FaxUfficio2 As String, ByVal E_Mail1 As String, ByVal E_Mail2 As String, ByVal Web1 As String, ByVal Web2 As String, ByVal Agente As String, ByVal Categoria As String, ByVal Attivita As String, ByVal Spec_Attivita As String, ByVal Rapporto As String, ByVal Zona As String, ByVal Area As String, ByVal Ns_Referente As String, ByVal Responsabile As String, ByVal Profilo As String, ByVal Stato As String, ByVal ID_Fatt As String, ByVal Codice_Fatt As String, ByVal RagioneSociale_Fatt As String, ByVal RagioneSociale2_Fatt As String, ByVal Indirizzo_Fatt As String, ByVal Cap_Fatt As String, ByVal Localita_Fatt As String, ByVal Provincia_Fatt As String, ByVal ID_Sped As String, ByVal Codice_Sped As String, ByVal RagioneSociale_Sped As String, ByVal RagioneSociale2_Sped As String, ByVal Indirizzo_Sped As String, ByVal Cap_Sped As String, ByVal Localita_Sped As String, ByVal Provincia_Sped As String, ByVal IDListino As String, ByVal ScontoCliente As Global.System.Nullable(Of Double), ByVal ScontoCassa As Global.System.Nullable(Of Double), ByVal Reperibilita As String, ByVal RicevimentoMerci As String, ByVal RicevimentoAgenti As String, ByVal AliquotaIva As String, ByVal Pagamento As String, ByVal BancaAppoggio As String, ByVal Agenzia As String, ByVal ABI As String, ByVal CAB As String, ByVal NumeroCC As String, ByVal SpeseTrasporto As Global.System.Nullable(Of Double), ByVal SpeseIncasso As Global.System.Nullable(Of Double), ByVal ID_Rif As String, ByVal Codice_Rif As String, ByVal ID_Provv As String, ByVal Codice_Provv As String, ByVal Note As String, ByVal Trasporto As String, ByVal Fido As Global.System.Nullable(Of Double), ByVal IndiceSolvibilita As String, ByVal Provvigione As Global.System.Nullable(Of Double), ByVal Divisa As String, ByVal Nazione As String, ByVal Sconto1 As Global.System.Nullable(Of Double), ByVal Sconto2 As Global.System.Nullable(Of Double), ByVal Sconto3 As Global.System.Nullable(Of Double), ByVal MeseEsclusione1 As String, ByVal MeseEsclusione2 As String, ByVal Provvigione1 As Global.System.Nullable(Of Double), ByVal Provvigione2 As Global.System.Nullable(Of Double), ByVal Provvigione3 As Global.System.Nullable(Of Double), ByVal Sconto1Max As Global.System.Nullable(Of Double), ByVal Provvigione1Min As Global.System.Nullable(Of Double), ByVal Sconto2Max As Global.System.Nullable(Of Double), ByVal Provvigione2Min As Global.System.Nullable(Of Double), ByVal Sconto3Max As Global.System.Nullable(Of Double), ByVal Provvigione3Min As Global.System.Nullable(Of Double), ByVal Sinonimo As String, ByVal SpeseTrasportoMax As Global.System.Nullable(Of Double), ByVal SpeseTrasportoPerc As Global.System.Nullable(Of Double), ByVal MezzoPreferenziale As String, ByVal HostName As String, ByVal Giro As String, ByVal Sequenza As Global.System.Nullable(Of Integer), ByVal Frequenza As Global.System.Nullable(Of Integer), ByVal Nuovo As Global.System.Nullable(Of Boolean), ByVal Modificato As Global.System.Nullable(Of Boolean), ByVal Segnalare As Global.System.Nullable(Of Boolean), ByVal SubAgente As String, ByVal ProvvSubAgente As Global.System.Nullable(Of Double), ByVal CodiceSconto1 As String, ByVal CodiceSconto2 As String, ByVal CodiceSconto3 As String, ByVal CodiceSconto4 As String, ByVal Sconto4 As Global.System.Nullable(Of Double), ByVal Sconto4Max As String, ByVal Provvigione4 As Global.System.Nullable(Of Double), ByVal Provvigione4Min As Global.System.Nullable(Of Double), ByVal Resa As String, ByVal Consegna As String, ByVal Causale As String, ByVal Corriere As String, ByVal Magazzino As String, ByVal DecorrenzaPagamento As Global.System.Nullable(Of Date), ByVal Flags As String, ByVal GroupIns As Integer, ByVal UserIns As String, ByVal DtaIns As Date, ByVal GroupMod As Global.System.Nullable(Of Integer), ByVal UserMod As String, ByVal DtaMod As Global.System.Nullable(Of Date), ByVal Proprietari As String, ByVal IpotesiOrdine As Global.System.Nullable(Of Double), ByVal NumDipendenti As Global.System.Nullable(Of Double), ByVal DaQuando As String, ByVal Beni As String, ByVal AltreAttivita As String, ByVal AltriPuntiVendita As String, ByVal FatturatoStimato As String, ByVal Tipologia As String, ByVal Posizione As String, ByVal NumeroVetrine As Global.System.Nullable(Of Double), ByVal Abitanti As Global.System.Nullable(Of Double), ByVal Dimensioninegozio As String, ByVal LivelloPrezzi As String, ByVal AltriMarchi As String, ByVal Classifica As String, ByVal IBAN As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(ID,System.Guid)
            If (Codice Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Codice,String)
            End If
            If (RagioneSociale Is Nothing) Then
                Throw New Global.System.ArgumentNullException("RagioneSociale")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(RagioneSociale,String)
            End If
            If (RagioneSociale2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(RagioneSociale2,String)
            End If
            If (Indirizzo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Indirizzo,String)
            End If
            If (Cap Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Cap,String)
            End If
            If (Localita Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Localita,String)
            End If
            If (Provincia Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Provincia,String)
            End If
            If (PartitaIva Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(PartitaIva,String)
            End If
            If (CodiceFiscale Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(CodiceFiscale,String)
            End If
            If (TelUfficio1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(TelUfficio1,String)
            End If
            If (TelUfficio2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(TelUfficio2,String)
            End If
            If (TelUfficio3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(TelUfficio3,String)
            End If
            If (FaxUfficio1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(FaxUfficio1,String)
            End If
            If (FaxUfficio2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(FaxUfficio2,String)
            End If
            If (E_Mail1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(E_Mail1,String)
            End If
            If (E_Mail2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(E_Mail2,String)
            End If
            If (Web1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(Web1,String)
            End If
            If (Web2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(Web2,String)
            End If
            If (Agente Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(Agente,String)
            End If
            If (Categoria Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(Categoria,String)
            End If
            If (Attivita Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(Attivita,String)
            End If
            If (Spec_Attivita Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(Spec_Attivita,String)
            End If
            If (Rapporto Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(Rapporto,String)
            End If
            If (Zona Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(Zona,String)
            End If
            If (Area Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(Area,String)
            End If
            If (Ns_Referente Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(Ns_Referente,String)
            End If
            If (Responsabile Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(Responsabile,String)
            End If
            If (Profilo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(Profilo,String)
            End If
            If (Stato Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(Stato,String)
            End If
            If (ID_Fatt Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(ID_Fatt,String)
            End If
            If (Codice_Fatt Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(Codice_Fatt,String)
            End If
            If (RagioneSociale_Fatt Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(RagioneSociale_Fatt,String)
            End If
            If (RagioneSociale2_Fatt Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(RagioneSociale2_Fatt,String)
            End If
            If (Indirizzo_Fatt Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(Indirizzo_Fatt,String)
            End If
            If (Cap_Fatt Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(Cap_Fatt,String)
            End If
            If (Localita_Fatt Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(Localita_Fatt,String)
            End If
            If (Provincia_Fatt Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(Provincia_Fatt,String)
            End If
            If (ID_Sped Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(ID_Sped,String)
            End If
            If (Codice_Sped Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(Codice_Sped,String)
            End If
            If (RagioneSociale_Sped Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(RagioneSociale_Sped,String)
            End If
            If (RagioneSociale2_Sped Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(RagioneSociale2_Sped,String)
            End If
            If (Indirizzo_Sped Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(Indirizzo_Sped,String)
            End If
            If (Cap_Sped Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(Cap_Sped,String)
            End If
            If (Localita_Sped Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(Localita_Sped,String)
            End If
            If (Provincia_Sped Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(Provincia_Sped,String)
            End If
            If (IDListino Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(IDListino,String)
            End If
            If (ScontoCliente.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(ScontoCliente.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (ScontoCassa.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(ScontoCassa.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (Reperibilita Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(Reperibilita,String)
            End If
            If (RicevimentoMerci Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(RicevimentoMerci,String)
            End If
            If (RicevimentoAgenti Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(RicevimentoAgenti,String)
            End If
            If (AliquotaIva Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(AliquotaIva,String)
            End If
            If (Pagamento Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(Pagamento,String)
            End If
            If (BancaAppoggio Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(BancaAppoggio,String)
            End If
            If (Agenzia Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(Agenzia,String)
            End If
            If (ABI Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(ABI,String)
            End If
            If (CAB Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(CAB,String)
            End If
            If (NumeroCC Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(NumeroCC,String)
            End If
            If (SpeseTrasporto.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(SpeseTrasporto.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (SpeseIncasso.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(SpeseIncasso.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (ID_Rif Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(ID_Rif,String)
            End If
            If (Codice_Rif Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(Codice_Rif,String)
            End If
            If (ID_Provv Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(ID_Provv,String)
            End If
            If (Codice_Provv Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(Codice_Provv,String)
            End If
            If (Note Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(Note,String)
            End If
            If (Trasporto Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(Trasporto,String)
            End If
            If (Fido.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(Fido.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (IndiceSolvibilita Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(IndiceSolvibilita,String)
            End If
            If (Provvigione.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(Provvigione.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (Divisa Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(Divisa,String)
            End If
            If (Nazione Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(Nazione,String)
            End If
            If (Sconto1.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(72).Value = CType(Sconto1.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (Sconto2.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(73).Value = CType(Sconto2.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (Sconto3.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(74).Value = CType(Sconto3.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (MeseEsclusione1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(75).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(75).Value = CType(MeseEsclusione1,String)
            End If
            If (MeseEsclusione2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(76).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(76).Value = CType(MeseEsclusione2,String)
            End If
            If (Provvigione1.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(77).Value = CType(Provvigione1.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (Provvigione2.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(78).Value = CType(Provvigione2.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (Provvigione3.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(79).Value = CType(Provvigione3.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (Sconto1Max.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(80).Value = CType(Sconto1Max.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (Provvigione1Min.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(81).Value = CType(Provvigione1Min.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            If (Sconto2Max.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(82).Value = CType(Sconto2Max.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (Provvigione2Min.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(83).Value = CType(Provvigione2Min.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(83).Value = Global.System.DBNull.Value
            End If
            If (Sconto3Max.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(84).Value = CType(Sconto3Max.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (Provvigione3Min.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(85).Value = CType(Provvigione3Min.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(85).Value = Global.System.DBNull.Value
            End If
            If (Sinonimo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(86).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(86).Value = CType(Sinonimo,String)
            End If
            If (SpeseTrasportoMax.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(87).Value = CType(SpeseTrasportoMax.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            If (SpeseTrasportoPerc.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(88).Value = CType(SpeseTrasportoPerc.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (MezzoPreferenziale Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(89).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(89).Value = CType(MezzoPreferenziale,String)
            End If
            If (HostName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(90).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(90).Value = CType(HostName,String)
            End If
            If (Giro Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(91).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(91).Value = CType(Giro,String)
            End If
            If (Sequenza.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(92).Value = CType(Sequenza.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(92).Value = Global.System.DBNull.Value
            End If
            If (Frequenza.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(93).Value = CType(Frequenza.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(93).Value = Global.System.DBNull.Value
            End If
            If (Nuovo.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(94).Value = CType(Nuovo.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(94).Value = Global.System.DBNull.Value
            End If
            If (Modificato.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(95).Value = CType(Modificato.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(95).Value = Global.System.DBNull.Value
            End If
            If (Segnalare.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(96).Value = CType(Segnalare.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(96).Value = Global.System.DBNull.Value
            End If
            If (SubAgente Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(97).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(97).Value = CType(SubAgente,String)
            End If
            If (ProvvSubAgente.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(98).Value = CType(ProvvSubAgente.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(98).Value = Global.System.DBNull.Value
            End If
            If (CodiceSconto1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(99).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(99).Value = CType(CodiceSconto1,String)
            End If
            If (CodiceSconto2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(100).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(100).Value = CType(CodiceSconto2,String)
            End If
            If (CodiceSconto3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(101).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(101).Value = CType(CodiceSconto3,String)
            End If
            If (CodiceSconto4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(102).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(102).Value = CType(CodiceSconto4,String)
            End If
            If (Sconto4.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(103).Value = CType(Sconto4.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(103).Value = Global.System.DBNull.Value
            End If
            If (Sconto4Max Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(104).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(104).Value = CType(Sconto4Max,String)
            End If
            If (Provvigione4.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(105).Value = CType(Provvigione4.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(105).Value = Global.System.DBNull.Value
            End If
            If (Provvigione4Min.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(106).Value = CType(Provvigione4Min.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(106).Value = Global.System.DBNull.Value
            End If
            If (Resa Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(107).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(107).Value = CType(Resa,String)
            End If
            If (Consegna Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(108).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(108).Value = CType(Consegna,String)
            End If
            If (Causale Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(109).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(109).Value = CType(Causale,String)
            End If
            If (Corriere Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(110).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(110).Value = CType(Corriere,String)
            End If
            If (Magazzino Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(111).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(111).Value = CType(Magazzino,String)
            End If
            If (DecorrenzaPagamento.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(112).Value = CType(DecorrenzaPagamento.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(112).Value = Global.System.DBNull.Value
            End If
            If (Flags Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(113).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(113).Value = CType(Flags,String)
            End If
            Me.Adapter.InsertCommand.Parameters(114).Value = CType(GroupIns,Integer)
            If (UserIns Is Nothing) Then
                Throw New Global.System.ArgumentNullException("UserIns")
            Else
                Me.Adapter.InsertCommand.Parameters(115).Value = CType(UserIns,String)
            End If
            Me.Adapter.InsertCommand.Parameters(116).Value = CType(DtaIns,Date)
            If (GroupMod.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(117).Value = CType(GroupMod.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(117).Value = Global.System.DBNull.Value
            End If
            If (UserMod Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(118).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(118).Value = CType(UserMod,String)
            End If
            If (DtaMod.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(119).Value = CType(DtaMod.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(119).Value = Global.System.DBNull.Value
            End If
            If (Proprietari Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(120).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(120).Value = CType(Proprietari,String)
            End If
            If (IpotesiOrdine.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(121).Value = CType(IpotesiOrdine.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(121).Value = Global.System.DBNull.Value
            End If
            If (NumDipendenti.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(122).Value = CType(NumDipendenti.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(122).Value = Global.System.DBNull.Value
            End If
            If (DaQuando Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(123).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(123).Value = CType(DaQuando,String)
            End If
            If (Beni Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(124).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(124).Value = CType(Beni,String)
            End If
            If (AltreAttivita Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(125).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(125).Value = CType(AltreAttivita,String)
            End If
            If (AltriPuntiVendita Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(126).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(126).Value = CType(AltriPuntiVendita,String)
            End If
            If (FatturatoStimato Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(127).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(127).Value = CType(FatturatoStimato,String)
            End If
            If (Tipologia Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(128).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(128).Value = CType(Tipologia,String)
            End If
            If (Posizione Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(129).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(129).Value = CType(Posizione,String)
            End If
            If (NumeroVetrine.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(130).Value = CType(NumeroVetrine.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(130).Value = Global.System.DBNull.Value
            End If
            If (Abitanti.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(131).Value = CType(Abitanti.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(131).Value = Global.System.DBNull.Value
            End If
            If (Dimensioninegozio Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(132).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(132).Value = CType(Dimensioninegozio,String)
            End If
            If (LivelloPrezzi Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(133).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(133).Value = CType(LivelloPrezzi,String)
            End If
            If (AltriMarchi Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(134).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(134).Value = CType(AltriMarchi,String)
            End If
            If (Classifica Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(135).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(135).Value = CType(Classifica,String)
            End If
            If (IBAN Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(136).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(136).Value = CType(IBAN,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
