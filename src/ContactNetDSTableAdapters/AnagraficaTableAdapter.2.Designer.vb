Option Strict Off
Option Explicit On

Namespace ContactNet.ContactNetDSTableAdapters
    
    Partial Public Class AnagraficaTableAdapter
        Inherits Global.System.ComponentModel.Component

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, True)>  _
        Public Overridable Function Delete(ByVal Original_ID As System.Guid, ByVal Original_Codice As String, ByVal Original_RagioneSociale As String, ByVal Original_RagioneSociale2 As String, ByVal Original_Indirizzo As String, ByVal Original_Cap As String, ByVal Original_Localita As String, ByVal Original_Provincia As String, ByVal Original_PartitaIva As String, ByVal Original_CodiceFiscale As String, ByVal Original_TelUfficio1 As String, ByVal Original_TelUfficio2 As String, ByVal Original_TelUfficio3 As String, ByVal Original_FaxUfficio1 As String, ByVal Original_FaxUfficio2 As String, ByVal Original_E_Mail1 As String, ByVal Original_E_Mail2 As String, ByVal Original_Web1 As String, ByVal Original_Web2 As String, ByVal Original_Agente As String, ByVal Original_Categoria As String, ByVal Original_Attivita As String, ByVal Original_Spec_Attivita As String, ByVal Original_Rapporto As String, ByVal Original_Zona As String, ByVal Original_Area As String, ByVal Original_Ns_Referente As String, ByVal Original_Responsabile As String, ByVal Original_Profilo As String, ByVal Original_Stato As String, ByVal Original_ID_Fatt As String, ByVal Original_Codice_Fatt As String, ByVal Original_RagioneSociale_Fatt As String, ByVal Original_RagioneSociale2_Fatt As String, ByVal Original_Indirizzo_Fatt As String, ByVal Original_Cap_Fatt As String, ByVal Original_Localita_Fatt As String, ByVal Original_Provincia_Fatt As String, ByVal Original_ID_Sped As String, ByVal Original_Codice_Sped As String, ByVal Original_RagioneSociale_Sped As String, ByVal Original_RagioneSociale2_Sped As String, ByVal Original_Indirizzo_Sped As String, ByVal Original_Cap_Sped As String, ByVal Original_Localita_Sped As String, ByVal Original_Provincia_Sped As String, ByVal Original_IDListino As String, ByVal Original_ScontoCliente As Global.System.Nullable(Of Double), ByVal Original_ScontoCassa As Global.System.Nullable(Of Double), ByVal Original_Reperibilita As String, ByVal Original_RicevimentoMerci As String, ByVal Original_RicevimentoAgenti As String, ByVal Original_AliquotaIva As String, ByVal Original_Pagamento As String, ByVal Original_BancaAppoggio As String, ByVal Original_Agenzia As String, ByVal Original_ABI As String, ByVal Original_CAB As String, ByVal Original_NumeroCC As String, ByVal Original_SpeseTrasporto As Global.System.Nullable(Of Double), ByVal Original_SpeseIncasso As Global.System.Nullable(Of Double), ByVal Original_ID_Rif As String, ByVal Original_Codice_Rif As String, ByVal Original_ID_Provv As String, ByVal Original_Codice_Provv As String, ByVal Original_Trasporto As String, ByVal Original_Fido As Global.System.Nullable(Of Double), ByVal Original_IndiceSolvibilita As String, ByVal Original_Provvigione As Global.System.Nullable(Of Double), ByVal Original_Divisa As String, ByVal Original_Nazione As String, ByVal Original_Sconto1 As Global.System.Nullable(Of Double), ByVal Original_Sconto2 As Global.System.Nullable(Of Double), ByVal Original_Sconto3 As Global.System.Nullable(Of Double), ByVal Original_MeseEsclusione1 As String, ByVal Original_MeseEsclusione2 As String, ByVal Original_Provvigione1 As Global.System.Nullable(Of Double), ByVal Original_Provvigione2 As Global.System.Nullable(Of Double), ByVal Original_Provvigione3 As Global.System.Nullable(Of Double), ByVal Original_Sconto1Max As Global.System.Nullable(Of Double), ByVal Original_Provvigione1Min As Global.System.Nullable(Of Double), ByVal Original_Sconto2Max As Global.System.Nullable(Of Double), ByVal Original_Provvigione2Min As Global.System.Nullable(Of Double), ByVal Original_Sconto3Max As Global.System.Nullable(Of Double), ByVal Original_Provvigione3Min As Global.System.Nullable(Of Double), ByVal Original_Sinonimo As String, ByVal Original_SpeseTrasportoMax As Global.System.Nullable(Of Double), ByVal Original_SpeseTrasportoPerc As Global.System.Nullable(Of Double), ByVal Original_MezzoPreferenziale As String, ByVal Original_HostName As String, ByVal Original_Giro As String, ByVal Original_Sequenza As Global.System.Nullable(Of Integer), ByVal Original_Frequenza As Global.System.Nullable(Of Integer), ByVal Original_Nuovo As Global.System.Nullable(Of Boolean), ByVal Original_Modificato As Global.System.Nullable(Of Boolean), ByVal Original_Segnalare As Global.System.Nullable(Of Boolean), ByVal Original_SubAgente As String, ByVal Original_ProvvSubAgente As Global.System.Nullable(Of Double), ByVal Original_CodiceSconto1 As String, ByVal Original_CodiceSconto2 As String, ByVal Original_CodiceSconto3 As String, ByVal Original_CodiceSconto4 As String, ByVal Original_Sconto4 As Global.System.Nullable(Of Double), ByVal Original_Sconto4Max As String, ByVal Original_Provvigione4 As Global.System.Nullable(Of Double), ByVal Original_Provvigione4Min As Global.System.Nullable(Of Double), ByVal Original_Resa As String, ByVal Original_Consegna As String, ByVal Original_Causale As String, ByVal Original_Corriere As String, ByVal Original_Magazzino As String, ByVal Original_DecorrenzaPagamento As Global.System.Nullable(Of Date), ByVal Original_Flags As String, ByVal Original_GroupIns As Integer, ByVal Original_UserIns As String, ByVal Original_DtaIns As Date, ByVal Original_GroupMod As Global.System.Nullable(Of Integer), ByVal Original_UserMod As String, ByVal Original_DtaMod As Global.System.Nullable(Of Date), ByVal Original_Proprietari As String, ByVal Original_IpotesiOrdine As Global.System.Nullable(Of Double), ByVal Original_NumDipendenti As Global.System.Nullable(Of Double), ByVal Original_DaQuando As String, ByVal Original_Beni As String, ByVal Original_AltreAttivita As String, ByVal Original_AltriPuntiVendita As String, ByVal Original_FatturatoStimato As String, ByVal Original_Tipologia As String, ByVal Original_Posizione As String, ByVal Original_NumeroVetrine As Global.System.Nullable(Of Double), ByVal Original_Abitanti As Global.System.Nullable(Of Double), ByVal Original_Dimensioninegozio As String, ByVal Original_LivelloPrezzi As String, ByVal Original_AltriMarchi As String, ByVal Original_Classifica As String, ByVal Original_IBAN As String) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_ID,System.Guid)
            If (Original_Codice Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Codice,String)
            End If
            If (Original_RagioneSociale Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_RagioneSociale")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_RagioneSociale,String)
            End If
            If (Original_RagioneSociale2 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(5).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_RagioneSociale2,String)
            End If
            If (Original_Indirizzo Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(7).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Indirizzo,String)
            End If
            If (Original_Cap Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(9).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Cap,String)
            End If
            If (Original_Localita Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(11).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Localita,String)
            End If
            If (Original_Provincia Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(13).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_Provincia,String)
            End If
            If (Original_PartitaIva Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(15).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_PartitaIva,String)
            End If
            If (Original_CodiceFiscale Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(17).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_CodiceFiscale,String)
            End If
            If (Original_TelUfficio1 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(19).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_TelUfficio1,String)
            End If
            If (Original_TelUfficio2 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(21).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_TelUfficio2,String)
            End If
            If (Original_TelUfficio3 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(23).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_TelUfficio3,String)
            End If
            If (Original_FaxUfficio1 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(24).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(25).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(24).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_FaxUfficio1,String)
            End If
            If (Original_FaxUfficio2 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(26).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(27).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(26).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(Original_FaxUfficio2,String)
            End If
            If (Original_E_Mail1 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(28).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(29).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(28).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(29).Value = CType(Original_E_Mail1,String)
            End If
            If (Original_E_Mail2 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(30).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(31).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(30).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(31).Value = CType(Original_E_Mail2,String)
            End If
            If (Original_Web1 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(32).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(33).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(32).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(33).Value = CType(Original_Web1,String)
            End If
            If (Original_Web2 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(34).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(35).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(34).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(35).Value = CType(Original_Web2,String)
            End If
            If (Original_Agente Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(36).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(37).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(36).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(37).Value = CType(Original_Agente,String)
            End If
            If (Original_Categoria Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(38).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(39).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(38).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(39).Value = CType(Original_Categoria,String)
            End If
            If (Original_Attivita Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(40).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(41).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(40).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(41).Value = CType(Original_Attivita,String)
            End If
            If (Original_Spec_Attivita Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(42).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(43).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(42).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(43).Value = CType(Original_Spec_Attivita,String)
            End If
            If (Original_Rapporto Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(44).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(45).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(44).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(45).Value = CType(Original_Rapporto,String)
            End If
            If (Original_Zona Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(46).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(47).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(46).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(47).Value = CType(Original_Zona,String)
            End If
            If (Original_Area Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(48).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(49).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(48).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(49).Value = CType(Original_Area,String)
            End If
            If (Original_Ns_Referente Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(50).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(51).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(50).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(51).Value = CType(Original_Ns_Referente,String)
            End If
            If (Original_Responsabile Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(52).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(53).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(52).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(53).Value = CType(Original_Responsabile,String)
            End If
            If (Original_Profilo Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(54).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(55).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(54).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(55).Value = CType(Original_Profilo,String)
            End If
            If (Original_Stato Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(56).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(57).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(56).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(57).Value = CType(Original_Stato,String)
            End If
            If (Original_ID_Fatt Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(58).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(59).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(58).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(59).Value = CType(Original_ID_Fatt,String)
            End If
            If (Original_Codice_Fatt Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(60).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(61).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(60).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(61).Value = CType(Original_Codice_Fatt,String)
            End If
            If (Original_RagioneSociale_Fatt Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(62).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(63).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(62).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(63).Value = CType(Original_RagioneSociale_Fatt,String)
            End If
            If (Original_RagioneSociale2_Fatt Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(64).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(65).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(64).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(65).Value = CType(Original_RagioneSociale2_Fatt,String)
            End If
            If (Original_Indirizzo_Fatt Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(66).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(67).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(66).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(67).Value = CType(Original_Indirizzo_Fatt,String)
            End If
            If (Original_Cap_Fatt Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(68).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(69).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(68).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(69).Value = CType(Original_Cap_Fatt,String)
            End If
            If (Original_Localita_Fatt Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(70).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(71).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(70).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(71).Value = CType(Original_Localita_Fatt,String)
            End If
            If (Original_Provincia_Fatt Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(72).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(73).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(72).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(73).Value = CType(Original_Provincia_Fatt,String)
            End If
            If (Original_ID_Sped Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(74).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(75).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(74).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(75).Value = CType(Original_ID_Sped,String)
            End If
            If (Original_Codice_Sped Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(76).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(77).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(76).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(77).Value = CType(Original_Codice_Sped,String)
            End If
            If (Original_RagioneSociale_Sped Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(78).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(79).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(78).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(79).Value = CType(Original_RagioneSociale_Sped,String)
            End If
            If (Original_RagioneSociale2_Sped Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(80).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(81).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(80).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(81).Value = CType(Original_RagioneSociale2_Sped,String)
            End If
            If (Original_Indirizzo_Sped Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(82).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(83).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(82).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(83).Value = CType(Original_Indirizzo_Sped,String)
            End If
            If (Original_Cap_Sped Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(84).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(85).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(84).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(85).Value = CType(Original_Cap_Sped,String)
            End If
            If (Original_Localita_Sped Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(86).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(87).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(86).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(87).Value = CType(Original_Localita_Sped,String)
            End If
            If (Original_Provincia_Sped Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(88).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(89).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(88).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(89).Value = CType(Original_Provincia_Sped,String)
            End If
            If (Original_IDListino Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(90).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(91).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(90).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(91).Value = CType(Original_IDListino,String)
            End If
            If (Original_ScontoCliente.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(92).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(93).Value = CType(Original_ScontoCliente.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(92).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(93).Value = System.DBNull.Value
            End If
            If (Original_ScontoCassa.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(94).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(95).Value = CType(Original_ScontoCassa.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(94).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(95).Value = System.DBNull.Value
            End If
            If (Original_Reperibilita Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(96).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(97).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(96).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(97).Value = CType(Original_Reperibilita,String)
            End If
            If (Original_RicevimentoMerci Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(98).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(99).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(98).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(99).Value = CType(Original_RicevimentoMerci,String)
            End If
            If (Original_RicevimentoAgenti Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(100).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(101).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(100).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(101).Value = CType(Original_RicevimentoAgenti,String)
            End If
            If (Original_AliquotaIva Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(102).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(103).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(102).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(103).Value = CType(Original_AliquotaIva,String)
            End If
            If (Original_Pagamento Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(104).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(105).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(104).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(105).Value = CType(Original_Pagamento,String)
            End If
            If (Original_BancaAppoggio Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(106).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(107).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(106).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(107).Value = CType(Original_BancaAppoggio,String)
            End If
            If (Original_Agenzia Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(108).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(109).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(108).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(109).Value = CType(Original_Agenzia,String)
            End If
            If (Original_ABI Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(110).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(111).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(110).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(111).Value = CType(Original_ABI,String)
            End If
            If (Original_CAB Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(112).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(113).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(112).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(113).Value = CType(Original_CAB,String)
            End If
            If (Original_NumeroCC Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(114).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(115).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(114).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(115).Value = CType(Original_NumeroCC,String)
            End If
            If (Original_SpeseTrasporto.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(116).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(117).Value = CType(Original_SpeseTrasporto.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(116).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(117).Value = System.DBNull.Value
            End If
            If (Original_SpeseIncasso.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(118).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(119).Value = CType(Original_SpeseIncasso.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(118).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(119).Value = System.DBNull.Value
            End If
            If (Original_ID_Rif Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(120).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(121).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(120).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(121).Value = CType(Original_ID_Rif,String)
            End If
            If (Original_Codice_Rif Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(122).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(123).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(122).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(123).Value = CType(Original_Codice_Rif,String)
            End If
            If (Original_ID_Provv Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(124).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(125).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(124).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(125).Value = CType(Original_ID_Provv,String)
            End If
            If (Original_Codice_Provv Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(126).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(127).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(126).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(127).Value = CType(Original_Codice_Provv,String)
            End If
            If (Original_Trasporto Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(128).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(129).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(128).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(129).Value = CType(Original_Trasporto,String)
            End If
            If (Original_Fido.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(130).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(131).Value = CType(Original_Fido.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(130).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(131).Value = System.DBNull.Value
            End If
            If (Original_IndiceSolvibilita Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(132).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(133).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(132).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(133).Value = CType(Original_IndiceSolvibilita,String)
            End If
            If (Original_Provvigione.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(134).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(135).Value = CType(Original_Provvigione.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(134).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(135).Value = System.DBNull.Value
            End If
            If (Original_Divisa Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(136).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(137).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(136).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(137).Value = CType(Original_Divisa,String)
            End If
            If (Original_Nazione Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(138).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(139).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(138).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(139).Value = CType(Original_Nazione,String)
            End If
            If (Original_Sconto1.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(140).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(141).Value = CType(Original_Sconto1.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(140).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(141).Value = System.DBNull.Value
            End If
            If (Original_Sconto2.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(142).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(143).Value = CType(Original_Sconto2.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(142).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(143).Value = System.DBNull.Value
            End If
            If (Original_Sconto3.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(144).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(145).Value = CType(Original_Sconto3.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(144).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(145).Value = System.DBNull.Value
            End If
            If (Original_MeseEsclusione1 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(146).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(147).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(146).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(147).Value = CType(Original_MeseEsclusione1,String)
            End If
            If (Original_MeseEsclusione2 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(148).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(149).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(148).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(149).Value = CType(Original_MeseEsclusione2,String)
            End If
            If (Original_Provvigione1.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(150).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(151).Value = CType(Original_Provvigione1.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(150).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(151).Value = System.DBNull.Value
            End If
            If (Original_Provvigione2.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(152).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(153).Value = CType(Original_Provvigione2.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(152).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(153).Value = System.DBNull.Value
            End If
            If (Original_Provvigione3.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(154).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(155).Value = CType(Original_Provvigione3.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(154).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(155).Value = System.DBNull.Value
            End If
            If (Original_Sconto1Max.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(156).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(157).Value = CType(Original_Sconto1Max.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(156).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(157).Value = System.DBNull.Value
            End If
            If (Original_Provvigione1Min.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(158).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(159).Value = CType(Original_Provvigione1Min.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(158).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(159).Value = System.DBNull.Value
            End If
            If (Original_Sconto2Max.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(160).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(161).Value = CType(Original_Sconto2Max.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(160).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(161).Value = System.DBNull.Value
            End If
            If (Original_Provvigione2Min.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(162).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(163).Value = CType(Original_Provvigione2Min.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(162).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(163).Value = System.DBNull.Value
            End If
            If (Original_Sconto3Max.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(164).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(165).Value = CType(Original_Sconto3Max.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(164).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(165).Value = System.DBNull.Value
            End If
            If (Original_Provvigione3Min.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(166).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(167).Value = CType(Original_Provvigione3Min.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(166).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(167).Value = System.DBNull.Value
            End If
            If (Original_Sinonimo Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(168).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(169).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(168).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(169).Value = CType(Original_Sinonimo,String)
            End If
            If (Original_SpeseTrasportoMax.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(170).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(171).Value = CType(Original_SpeseTrasportoMax.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(170).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(171).Value = System.DBNull.Value
            End If
            If (Original_SpeseTrasportoPerc.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(172).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(173).Value = CType(Original_SpeseTrasportoPerc.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(172).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(173).Value = System.DBNull.Value
            End If
            If (Original_MezzoPreferenziale Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(174).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(175).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(174).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(175).Value = CType(Original_MezzoPreferenziale,String)
            End If
            If (Original_HostName Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(176).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(177).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(176).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(177).Value = CType(Original_HostName,String)
            End If
            If (Original_Giro Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(178).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(179).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(178).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(179).Value = CType(Original_Giro,String)
            End If
            If (Original_Sequenza.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(180).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(181).Value = CType(Original_Sequenza.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(180).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(181).Value = System.DBNull.Value
            End If
            If (Original_Frequenza.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(182).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(183).Value = CType(Original_Frequenza.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(182).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(183).Value = System.DBNull.Value
            End If
            If (Original_Nuovo.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(184).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(185).Value = CType(Original_Nuovo.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(184).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(185).Value = System.DBNull.Value
            End If
            If (Original_Modificato.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(186).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(187).Value = CType(Original_Modificato.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(186).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(187).Value = System.DBNull.Value
            End If
            If (Original_Segnalare.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(188).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(189).Value = CType(Original_Segnalare.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(188).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(189).Value = System.DBNull.Value
            End If
            If (Original_SubAgente Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(190).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(191).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(190).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(191).Value = CType(Original_SubAgente,String)
            End If
            If (Original_ProvvSubAgente.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(192).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(193).Value = CType(Original_ProvvSubAgente.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(192).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(193).Value = System.DBNull.Value
            End If
            If (Original_CodiceSconto1 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(194).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(195).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(194).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(195).Value = CType(Original_CodiceSconto1,String)
            End If
            If (Original_CodiceSconto2 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(196).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(197).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(196).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(197).Value = CType(Original_CodiceSconto2,String)
            End If
            If (Original_CodiceSconto3 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(198).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(199).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(198).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(199).Value = CType(Original_CodiceSconto3,String)
            End If
            If (Original_CodiceSconto4 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(200).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(201).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(200).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(201).Value = CType(Original_CodiceSconto4,String)
            End If
            If (Original_Sconto4.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(202).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(203).Value = CType(Original_Sconto4.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(202).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(203).Value = System.DBNull.Value
            End If
            If (Original_Sconto4Max Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(204).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(205).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(204).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(205).Value = CType(Original_Sconto4Max,String)
            End If
            If (Original_Provvigione4.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(206).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(207).Value = CType(Original_Provvigione4.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(206).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(207).Value = System.DBNull.Value
            End If
            If (Original_Provvigione4Min.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(208).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(209).Value = CType(Original_Provvigione4Min.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(208).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(209).Value = System.DBNull.Value
            End If
            If (Original_Resa Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(210).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(211).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(210).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(211).Value = CType(Original_Resa,String)
            End If
            If (Original_Consegna Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(212).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(213).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(212).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(213).Value = CType(Original_Consegna,String)
            End If
            If (Original_Causale Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(214).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(215).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(214).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(215).Value = CType(Original_Causale,String)
            End If
            If (Original_Corriere Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(216).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(217).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(216).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(217).Value = CType(Original_Corriere,String)
            End If
            If (Original_Magazzino Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(218).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(219).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(218).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(219).Value = CType(Original_Magazzino,String)
            End If
            If (Original_DecorrenzaPagamento.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(220).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(221).Value = CType(Original_DecorrenzaPagamento.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(220).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(221).Value = System.DBNull.Value
            End If
            If (Original_Flags Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(222).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(223).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(222).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(223).Value = CType(Original_Flags,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(224).Value = CType(Original_GroupIns,Integer)
            If (Original_UserIns Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_UserIns")
            Else
                Me.Adapter.DeleteCommand.Parameters(225).Value = CType(Original_UserIns,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(226).Value = CType(Original_DtaIns,Date)
            If (Original_GroupMod.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(227).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(228).Value = CType(Original_GroupMod.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(227).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(228).Value = System.DBNull.Value
            End If
            If (Original_UserMod Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(229).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(230).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(229).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(230).Value = CType(Original_UserMod,String)
            End If
            If (Original_DtaMod.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(231).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(232).Value = CType(Original_DtaMod.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(231).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(232).Value = System.DBNull.Value
            End If
            If (Original_Proprietari Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(233).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(234).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(233).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(234).Value = CType(Original_Proprietari,String)
            End If
            If (Original_IpotesiOrdine.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(235).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(236).Value = CType(Original_IpotesiOrdine.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(235).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(236).Value = System.DBNull.Value
            End If
            If (Original_NumDipendenti.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(237).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(238).Value = CType(Original_NumDipendenti.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(237).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(238).Value = System.DBNull.Value
            End If
            If (Original_DaQuando Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(239).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(240).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(239).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(240).Value = CType(Original_DaQuando,String)
            End If
            If (Original_Beni Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(241).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(242).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(241).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(242).Value = CType(Original_Beni,String)
            End If
            If (Original_AltreAttivita Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(243).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(244).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(243).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(244).Value = CType(Original_AltreAttivita,String)
            End If
            If (Original_AltriPuntiVendita Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(245).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(246).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(245).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(246).Value = CType(Original_AltriPuntiVendita,String)
            End If
            If (Original_FatturatoStimato Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(247).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(248).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(247).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(248).Value = CType(Original_FatturatoStimato,String)
            End If
            If (Original_Tipologia Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(249).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(250).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(249).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(250).Value = CType(Original_Tipologia,String)
            End If
            If (Original_Posizione Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(251).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(252).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(251).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(252).Value = CType(Original_Posizione,String)
            End If
            If (Original_NumeroVetrine.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(253).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(254).Value = CType(Original_NumeroVetrine.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(253).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(254).Value = System.DBNull.Value
            End If
            If (Original_Abitanti.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(255).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(256).Value = CType(Original_Abitanti.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(255).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(256).Value = System.DBNull.Value
            End If
            If (Original_Dimensioninegozio Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(257).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(258).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(257).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(258).Value = CType(Original_Dimensioninegozio,String)
            End If
            If (Original_LivelloPrezzi Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(259).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(260).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(259).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(260).Value = CType(Original_LivelloPrezzi,String)
            End If
            If (Original_AltriMarchi Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(261).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(262).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(261).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(262).Value = CType(Original_AltriMarchi,String)
            End If
            If (Original_Classifica Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(263).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(264).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(263).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(264).Value = CType(Original_Classifica,String)
            End If
            If (Original_IBAN Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(265).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(266).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(265).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(266).Value = CType(Original_IBAN,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
