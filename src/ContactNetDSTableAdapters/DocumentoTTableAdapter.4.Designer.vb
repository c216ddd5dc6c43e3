Option Strict Off
Option Explicit On

Imports System
Imports System.Data
          
Namespace ContactNet.ContactNetDSTableAdapters
    
    Partial Public Class DocumentoTTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal NumeroRiferimento As String, ByVal Data As Global.System.Nullable(Of Date), ByVal AnnoStagione As String, ByVal Tipo As String, ByVal Causale As String, ByVal IDAnagrafica As Global.System.Nullable(Of Guid), ByVal Stato As String, ByVal StatoEvasione As String, ByVal Agente As String, ByVal Provvigione As Global.System.Nullable(Of Decimal), ByVal SubAgente As String, ByVal SubAgente_Provv As Global.System.Nullable(Of Decimal), ByVal IDListino As String, ByVal DataConsegna As Global.System.Nullable(Of Date), ByVal Pagamento As String, ByVal DecorrenzaPagamento As Global.System.Nullable(Of Date), ByVal CodiceSconto1 As String, ByVal Sconto1 As Global.System.Nullable(Of Decimal), ByVal CodiceSconto2 As String, ByVal Sconto2 As Global.System.Nullable(Of Decimal), ByVal CodiceSconto3 As String, ByVal Sconto3 As Global.System.Nullable(Of Decimal), ByVal CodiceSconto4 As String, ByVal Sconto4 As Global.System.Nullable(Of Decimal), ByVal Resa As Global.System.Nullable(Of Boolean), ByVal Consegna As String, ByVal Corriere As String, ByVal Magazzino As String, ByVal TotalePezzi As Global.System.Nullable(Of Decimal), ByVal TotalePezziFattura As Global.System.Nullable(Of Decimal), ByVal TotalePezziEvasi As Global.System.Nullable(Of Decimal), ByVal TotaleValoreLordo As Global.System.Nullable(Of Decimal), ByVal TotaleValoreNetto As Global.System.Nullable(Of Decimal), ByVal Controllo As String, ByVal ID_Sped As String, ByVal Codice_Sped As String, ByVal RagioneSociale_Sped As String, ByVal RagioneSociale2_Sped As String, ByVal Indirizzo_Sped As String, ByVal Cap_Sped As String, ByVal Localita_Sped As String, ByVal Provincia_Sped As String, ByVal Note As String, ByVal NoteSede As String, ByVal NoteMagazzino As String, ByVal GroupIns As Global.System.Nullable(Of Integer), ByVal UserIns As String, ByVal DtaIns As Global.System.Nullable(Of Date), ByVal GroupMod As Global.System.Nullable(Of Integer), ByVal UserMod As String, ByVal DtaMod As Global.System.Nullable(Of Date), ByVal Original_NumeroDocumentoT As String, ByVal Original_NumeroRiferimento As String, ByVal Original_Data As Global.System.Nullable(Of Date), ByVal Original_AnnoStagione As String, ByVal Original_Tipo As String, ByVal Original_Causale As String, ByVal Original_IDAnagrafica As Global.System.Nullable(Of Guid), ByVal Original_Stato As String, ByVal Original_StatoEvasione As String, ByVal Original_Agente As String, ByVal Original_Provvigione As Global.System.Nullable(Of Decimal), ByVal Original_SubAgente As String, ByVal Original_SubAgente_Provv As Global.System.Nullable(Of Decimal), ByVal Original_IDListino As String, ByVal Original_DataConsegna As Global.System.Nullable(Of Date), ByVal Original_Pagamento As String, ByVal Original_DecorrenzaPagamento As Global.System.Nullable(Of Date), ByVal Original_CodiceSconto1 As String, ByVal Original_Sconto1 As Global.System.Nullable(Of Decimal), ByVal Original_CodiceSconto2 As String, ByVal Original_Sconto2 As Global.System.Nullable(Of Decimal), ByVal Original_CodiceSconto3 As String, ByVal Original_Sconto3 As Global.System.Nullable(Of Decimal), ByVal Original_CodiceSconto4 As String, ByVal Original_Sconto4 As Global.System.Nullable(Of Decimal), ByVal Original_Resa As Global.System.Nullable(Of Boolean), ByVal Original_Consegna As String, ByVal Original_Corriere As String, ByVal Original_Magazzino As String, ByVal Original_TotalePezzi As Global.System.Nullable(Of Decimal), ByVal Original_TotalePezziFattura As Global.System.Nullable(Of Decimal), ByVal Original_TotalePezziEvasi As Global.System.Nullable(Of Decimal), ByVal Original_TotaleValoreLordo As Global.System.Nullable(Of Decimal), ByVal Original_TotaleValoreNetto As Global.System.Nullable(Of Decimal), ByVal Original_Controllo As String, ByVal Original_ID_Sped As String, ByVal Original_Codice_Sped As String, ByVal Original_RagioneSociale_Sped As String, ByVal Original_RagioneSociale2_Sped As String, ByVal Original_Indirizzo_Sped As String, ByVal Original_Cap_Sped As String, ByVal Original_Localita_Sped As String, ByVal Original_Provincia_Sped As String, ByVal Original_GroupIns As Global.System.Nullable(Of Integer), ByVal Original_UserIns As String, ByVal Original_DtaIns As Global.System.Nullable(Of Date), ByVal Original_GroupMod As Global.System.Nullable(Of Integer), ByVal Original_UserMod As String, ByVal Original_DtaMod As Global.System.Nullable(Of Date)) As Integer
            Return Me.Update(Original_NumeroDocumentoT, NumeroRiferimento, Data, AnnoStagione, Tipo, Causale, IDAnagrafica, Stato, StatoEvasione, Agente, Provvigione, SubAgente, SubAgente_Provv, IDListino, DataConsegna, Pagamento, DecorrenzaPagamento, CodiceSconto1, Sconto1, CodiceSconto2, Sconto2, CodiceSconto3, Sconto3, CodiceSconto4, Sconto4, Resa, Consegna, Corriere, Magazzino, TotalePezzi, TotalePezziFattura, TotalePezziEvasi, TotaleValoreLordo, TotaleValoreNetto, Controllo, ID_Sped, Codice_Sped, RagioneSociale_Sped, RagioneSociale2_Sped, Indirizzo_Sped, Cap_Sped, Localita_Sped, Provincia_Sped, Note, NoteSede, NoteMagazzino, GroupIns, UserIns, DtaIns, GroupMod, UserMod, DtaMod, Original_NumeroDocumentoT, Original_NumeroRiferimento, Original_Data, Original_AnnoStagione, Original_Tipo, Original_Causale, Original_IDAnagrafica, Original_Stato, Original_StatoEvasione, Original_Agente, Original_Provvigione, Original_SubAgente, Original_SubAgente_Provv, Original_IDListino, Original_DataConsegna, Original_Pagamento, Original_DecorrenzaPagamento, Original_CodiceSconto1, Original_Sconto1, Original_CodiceSconto2, Original_Sconto2, Original_CodiceSconto3, Original_Sconto3, Original_CodiceSconto4, Original_Sconto4, Original_Resa, Original_Consegna, Original_Corriere, Original_Magazzino, Original_TotalePezzi, Original_TotalePezziFattura, Original_TotalePezziEvasi, Original_TotaleValoreLordo, Original_TotaleValoreNetto, Original_Controllo, Original_ID_Sped, Original_Codice_Sped, Original_RagioneSociale_Sped, Original_RagioneSociale2_Sped, Original_Indirizzo_Sped, Original_Cap_Sped, Original_Localita_Sped, Original_Provincia_Sped, Original_GroupIns, Original_UserIns, Original_DtaIns, Original_GroupMod, Original_UserMod, Original_DtaMod)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateStato(ByVal Stato As String, ByVal NumeroDocumentoT As String) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(4)
            If (Stato Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(Stato, String)
            End If
            If (NumeroDocumentoT Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NumeroDocumentoT")
            Else
                command.Parameters(1).Value = CType(NumeroDocumentoT, String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
    End Class
End Namespace
