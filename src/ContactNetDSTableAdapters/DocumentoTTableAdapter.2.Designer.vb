Namespace ContactNet.ContactNetDSTableAdapters
    
    Partial Public Class DocumentoTTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal NumeroDocumentoT As String, ByVal NumeroRiferimento As String, ByVal Data As Global.System.Nullable(Of Date), ByVal AnnoStagione As String, ByVal Tipo As String, ByVal Causale As String, ByVal IDAnagrafica As Global.System.Nullable(Of Global.System.Guid), ByVal Stato As String, ByVal StatoEvasione As String, ByVal Agente As String, ByVal Provvigione As Global.System.Nullable(Of Decimal), ByVal SubAgente As String, ByVal SubAgente_Provv As Global.System.Nullable(Of Decimal), ByVal IDListino As String, ByVal DataConsegna As Global.System.Nullable(Of Date), ByVal Pagamento As String, ByVal DecorrenzaPagamento As Global.System.Nullable(Of Date), ByVal CodiceSconto1 As String, ByVal Sconto1 As Global.System.Nullable(Of Decimal), ByVal CodiceSconto2 As String, ByVal Sconto2 As Global.System.Nullable(Of Decimal), ByVal CodiceSconto3 As String, ByVal Sconto3 As Global.System.Nullable(Of Decimal), ByVal CodiceSconto4 As String, ByVal Sconto4 As Global.System.Nullable(Of Decimal), ByVal Resa As Global.System.Nullable(Of Boolean), ByVal Consegna As String, ByVal Corriere As String, ByVal Magazzino As String, ByVal TotalePezzi As Global.System.Nullable(Of Decimal), ByVal TotalePezziFattura As Global.System.Nullable(Of Decimal), ByVal TotalePezziEvasi As Global.System.Nullable(Of Decimal), ByVal TotaleValoreLordo As Global.System.Nullable(Of Decimal), ByVal TotaleValoreNetto As Global.System.Nullable(Of Decimal), ByVal Controllo As String, ByVal ID_Sped As String, ByVal Codice_Sped As String, ByVal RagioneSociale_Sped As String, ByVal RagioneSociale2_Sped As String, ByVal Indirizzo_Sped As String, ByVal Cap_Sped As String, ByVal Localita_Sped As String, ByVal Provincia_Sped As String, ByVal Note As String, ByVal NoteSede As String, ByVal NoteMagazzino As String, ByVal GroupIns As Global.System.Nullable(Of Integer), ByVal UserIns As String, ByVal DtaIns As Global.System.Nullable(Of Date), ByVal GroupMod As Global.System.Nullable(Of Integer), ByVal UserMod As String, ByVal DtaMod As Global.System.Nullable(Of Date)) As Integer
            If (NumeroDocumentoT Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NumeroDocumentoT")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(NumeroDocumentoT,String)
            End If
            If (NumeroRiferimento Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(NumeroRiferimento,String)
            End If
            If (Data.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Data.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (AnnoStagione Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(AnnoStagione,String)
            End If
            If (Tipo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Tipo,String)
            End If
            If (Causale Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Causale,String)
            End If
            If (IDAnagrafica.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(IDAnagrafica.Value,System.Guid)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (Stato Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Stato,String)
            End If
            If (StatoEvasione Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(StatoEvasione,String)
            End If
            If (Agente Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(Agente,String)
            End If
            If (Provvigione.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(Provvigione.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (SubAgente Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(SubAgente,String)
            End If
            If (SubAgente_Provv.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(SubAgente_Provv.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (IDListino Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(IDListino,String)
            End If
            If (DataConsegna.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(DataConsegna.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (Pagamento Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(Pagamento,String)
            End If
            If (DecorrenzaPagamento.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(DecorrenzaPagamento.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (CodiceSconto1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(CodiceSconto1,String)
            End If
            If (Sconto1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(Sconto1.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (CodiceSconto2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(CodiceSconto2,String)
            End If
            If (Sconto2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(Sconto2.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (CodiceSconto3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(CodiceSconto3,String)
            End If
            If (Sconto3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(Sconto3.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (CodiceSconto4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(CodiceSconto4,String)
            End If
            If (Sconto4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(Sconto4.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (Resa.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(Resa.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (Consegna Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(Consegna,String)
            End If
            If (Corriere Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(Corriere,String)
            End If
            If (Magazzino Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(Magazzino,String)
            End If
            If (TotalePezzi.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(TotalePezzi.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (TotalePezziFattura.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(TotalePezziFattura.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (TotalePezziEvasi.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(TotalePezziEvasi.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (TotaleValoreLordo.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(TotaleValoreLordo.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (TotaleValoreNetto.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(TotaleValoreNetto.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (Controllo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(Controllo,String)
            End If
            If (ID_Sped Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(ID_Sped,String)
            End If
            If (Codice_Sped Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(Codice_Sped,String)
            End If
            If (RagioneSociale_Sped Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(RagioneSociale_Sped,String)
            End If
            If (RagioneSociale2_Sped Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(RagioneSociale2_Sped,String)
            End If
            If (Indirizzo_Sped Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(Indirizzo_Sped,String)
            End If
            If (Cap_Sped Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(Cap_Sped,String)
            End If
            If (Localita_Sped Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(Localita_Sped,String)
            End If
            If (Provincia_Sped Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(Provincia_Sped,String)
            End If
            If (Note Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(Note,String)
            End If
            If (NoteSede Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(NoteSede,String)
            End If
            If (NoteMagazzino Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(NoteMagazzino,String)
            End If
            If (GroupIns.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(GroupIns.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (UserIns Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(UserIns,String)
            End If
            If (DtaIns.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(DtaIns.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (GroupMod.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(GroupMod.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (UserMod Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(UserMod,String)
            End If
            If (DtaMod.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(DtaMod.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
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
