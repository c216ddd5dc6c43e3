Option Strict Off
Option Explicit On

Namespace ContactNet.ContactNetDSTableAdapters
    
    Partial Public Class OrdineTTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal Data As Global.System.Nullable(Of Date),  _
                    ByVal AnnoStagione As String,  _
                    ByVal Tipo As String,  _
                    ByVal Causale As String,  _
                    ByVal IDAnagrafica As Global.System.Nullable(Of Global.System.Guid),  _
                    ByVal StatoOrdine As String,  _
                    ByVal StatoEvasione As String,  _
                    ByVal Agente As String,  _
                    ByVal Provvigione As Global.System.Nullable(Of Decimal),  _
                    ByVal SubAgente As String,  _
                    ByVal SubAgente_Provv As Global.System.Nullable(Of Decimal),  _
                    ByVal IDListino As String,  _
                    ByVal DataConsegna As Global.System.Nullable(Of Date),  _
                    ByVal Pagamento As String,  _
                    ByVal DecorrenzaPagamento As Global.System.Nullable(Of Date),  _
                    ByVal CodiceSconto1 As String,  _
                    ByVal Sconto1 As Global.System.Nullable(Of Decimal),  _
                    ByVal CodiceSconto2 As String,  _
                    ByVal Sconto2 As Global.System.Nullable(Of Decimal),  _
                    ByVal CodiceSconto3 As String,  _
                    ByVal Sconto3 As Global.System.Nullable(Of Decimal),  _
                    ByVal CodiceSconto4 As String,  _
                    ByVal Sconto4 As Global.System.Nullable(Of Decimal),  _
                    ByVal Resa As Global.System.Nullable(Of Boolean),  _
                    ByVal Consegna As String,  _
                    ByVal Corriere As String,  _
                    ByVal Magazzino As String,  _
                    ByVal TotalePezzi As Global.System.Nullable(Of Decimal),  _
                    ByVal TotaleValoreLordo As Global.System.Nullable(Of Decimal),  _
                    ByVal TotaleValoreNetto As Global.System.Nullable(Of Decimal),  _
                    ByVal Controllo As String,  _
                    ByVal ID_Sped As String,  _
                    ByVal Codice_Sped As String,  _
                    ByVal RagioneSociale_Sped As String,  _
                    ByVal RagioneSociale2_Sped As String,  _
                    ByVal Indirizzo_Sped As String,  _
                    ByVal Cap_Sped As String,  _
                    ByVal Localita_Sped As String,  _
                    ByVal Provincia_Sped As String,  _
                    ByVal Note As String,  _
                    ByVal NoteSede As String,  _
                    ByVal NoteMagazzino As String,  _
                    ByVal GroupIns As Global.System.Nullable(Of Integer),  _
                    ByVal UserIns As String,  _
                    ByVal DtaIns As Global.System.Nullable(Of Date),  _
                    ByVal GroupMod As Global.System.Nullable(Of Integer),  _
                    ByVal UserMod As String,  _
                    ByVal DtaMod As Global.System.Nullable(Of Date),  _
                    ByVal Original_NumeroOrdineT As String,  _
                    ByVal Original_Data As Global.System.Nullable(Of Date),  _
                    ByVal Original_AnnoStagione As String,  _
                    ByVal Original_Tipo As String,  _
                    ByVal Original_Causale As String,  _
                    ByVal Original_IDAnagrafica As Global.System.Nullable(Of Global.System.Guid),  _
                    ByVal Original_StatoOrdine As String,  _
                    ByVal Original_StatoEvasione As String,  _
                    ByVal Original_Agente As String,  _
                    ByVal Original_Provvigione As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_SubAgente As String,  _
                    ByVal Original_SubAgente_Provv As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_IDListino As String,  _
                    ByVal Original_DataConsegna As Global.System.Nullable(Of Date),  _
                    ByVal Original_Pagamento As String,  _
                    ByVal Original_DecorrenzaPagamento As Global.System.Nullable(Of Date),  _
                    ByVal Original_CodiceSconto1 As String,  _
                    ByVal Original_Sconto1 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_CodiceSconto2 As String,  _
                    ByVal Original_Sconto2 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_CodiceSconto3 As String,  _
                    ByVal Original_Sconto3 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_CodiceSconto4 As String,  _
                    ByVal Original_Sconto4 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Resa As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_Consegna As String,  _
                    ByVal Original_Corriere As String,  _
                    ByVal Original_Magazzino As String,  _
                    ByVal Original_TotalePezzi As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TotaleValoreLordo As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TotaleValoreNetto As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Controllo As String,  _
                    ByVal Original_ID_Sped As String,  _
                    ByVal Original_Codice_Sped As String,  _
                    ByVal Original_RagioneSociale_Sped As String,  _
                    ByVal Original_RagioneSociale2_Sped As String,  _
                    ByVal Original_Indirizzo_Sped As String,  _
                    ByVal Original_Cap_Sped As String,  _
                    ByVal Original_Localita_Sped As String,  _
                    ByVal Original_Provincia_Sped As String,  _
                    ByVal Original_GroupIns As Global.System.Nullable(Of Integer),  _
                    ByVal Original_UserIns As String,  _
                    ByVal Original_DtaIns As Global.System.Nullable(Of Date),  _
                    ByVal Original_GroupMod As Global.System.Nullable(Of Integer),  _
                    ByVal Original_UserMod As String,  _
                    ByVal Original_DtaMod As Global.System.Nullable(Of Date)) As Integer
            Return Me.Update(Original_NumeroOrdineT, Data, AnnoStagione, Tipo, Causale, IDAnagrafica, StatoOrdine, StatoEvasione, Agente, Provvigione, SubAgente, SubAgente_Provv, IDListino, DataConsegna, Pagamento, DecorrenzaPagamento, CodiceSconto1, Sconto1, CodiceSconto2, Sconto2, CodiceSconto3, Sconto3, CodiceSconto4, Sconto4, Resa, Consegna, Corriere, Magazzino, TotalePezzi, TotaleValoreLordo, TotaleValoreNetto, Controllo, ID_Sped, Codice_Sped, RagioneSociale_Sped, RagioneSociale2_Sped, Indirizzo_Sped, Cap_Sped, Localita_Sped, Provincia_Sped, Note, NoteSede, NoteMagazzino, GroupIns, UserIns, DtaIns, GroupMod, UserMod, DtaMod, Original_NumeroOrdineT, Original_Data, Original_AnnoStagione, Original_Tipo, Original_Causale, Original_IDAnagrafica, Original_StatoOrdine, Original_StatoEvasione, Original_Agente, Original_Provvigione, Original_SubAgente, Original_SubAgente_Provv, Original_IDListino, Original_DataConsegna, Original_Pagamento, Original_DecorrenzaPagamento, Original_CodiceSconto1, Original_Sconto1, Original_CodiceSconto2, Original_Sconto2, Original_CodiceSconto3, Original_Sconto3, Original_CodiceSconto4, Original_Sconto4, Original_Resa, Original_Consegna, Original_Corriere, Original_Magazzino, Original_TotalePezzi, Original_TotaleValoreLordo, Original_TotaleValoreNetto, Original_Controllo, Original_ID_Sped, Original_Codice_Sped, Original_RagioneSociale_Sped, Original_RagioneSociale2_Sped, Original_Indirizzo_Sped, Original_Cap_Sped, Original_Localita_Sped, Original_Provincia_Sped, Original_GroupIns, Original_UserIns, Original_DtaIns, Original_GroupMod, Original_UserMod, Original_DtaMod)
        End Function
        
    End Class
    
End Namespace
