Namespace ContactNet.ContactNetDSTableAdapters
    
    Partial Public Class AnagraficaTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.ContactNet_ConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(4) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT ID, Codice, RagioneSociale, RagioneSociale2, Indirizzo, Cap, Localita, Pr"& _ 
                "ovincia, PartitaIva, CodiceFiscale, TelUfficio1, TelUfficio2, TelUfficio3, FaxUf"& _ 
                "ficio1, FaxUfficio2, E_Mail1, E_Mail2, Web1, Web2, Agente, Categoria, Attivita, "& _ 
                "Spec_Attivita, Rapporto, Zona, Area, Ns_Referente, Responsabile, Profilo, Stato,"& _ 
                " ID_Fatt, Codice_Fatt, RagioneSociale_Fatt, RagioneSociale2_Fatt, Indirizzo_Fatt"& _ 
                ", Cap_Fatt, Localita_Fatt, Provincia_Fatt, ID_Sped, Codice_Sped, RagioneSociale_"& _ 
                "Sped, RagioneSociale2_Sped, Indirizzo_Sped, Cap_Sped, Localita_Sped, Provincia_S"& _ 
                "ped, IDListino, ScontoCliente, ScontoCassa, Reperibilita, RicevimentoMerci, Rice"& _ 
                "vimentoAgenti, AliquotaIva, Pagamento, BancaAppoggio, Agenzia, ABI, CAB, NumeroC"& _ 
                "C, SpeseTrasporto, SpeseIncasso, ID_Rif, Codice_Rif, ID_Provv, Codice_Provv, Not"& _ 
                "e, Trasporto, Fido, IndiceSolvibilita, Provvigione, Divisa, Nazione, Sconto1, Sc"& _ 
                "onto2, Sconto3, MeseEsclusione1, MeseEsclusione2, Provvigione1, Provvigione2, Pro"& _ 
                "vvigione3, Sconto1Max, Provvigione1Min, Sconto2Max, Provvigione2Min, Sconto3Max,"& _ 
                " Provvigione3Min, Sinonimo, SpeseTrasportoMax, SpeseTrasportoPerc, MezzoPreferen"& _ 
                "ziale, HostName, Giro, Sequenza, Frequenza, Nuovo, Modificato, Segnalare, SubAgen"& _ 
                "te, ProvvSubAgente, CodiceSconto1, CodiceSconto2, CodiceSconto3, CodiceSconto4, S"& _ 
                "conto4, Sconto4Max, Provvigione4, Provvigione4Min, Resa, Consegna, Causale, Corri"& _ 
                "ere, Magazzino, DecorrenzaPagamento, Flags, GroupIns, UserIns, DtaIns, GroupMod, "& _ 
                "UserMod, DtaMod, Proprietari, IpotesiOrdine, NumDipendenti, DaQuando, Beni, Altre"& _ 
                "Attivita, AltriPuntiVendita, FatturatoStimato, Tipologia, Posizione, NumeroVetrin"& _ 
                "e, Abitanti, Dimensioninegozio, LivelloPrezzi, AltriMarchi, Classifica, IBAN FROM"& _ 
                " dbo.Anagrafica"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT ID, Codice, RagioneSociale, RagioneSociale2, Indirizzo, Cap, Localita, Pr"& _ 
                "ovincia, PartitaIva, CodiceFiscale, TelUfficio1, TelUfficio2, TelUfficio3, FaxUf"& _ 
                "ficio1, FaxUfficio2, E_Mail1, E_Mail2, Web1, Web2, Agente, Categoria, Attivita, "& _ 
                "Spec_Attivita, Rapporto, Zona, Area, Ns_Referente, Responsabile, Profilo, Stato,"& _ 
                " ID_Fatt, Codice_Fatt, RagioneSociale_Fatt, RagioneSociale2_Fatt, Indirizzo_Fatt"& _ 
                ", Cap_Fatt, Localita_Fatt, Provincia_Fatt, ID_Sped, Codice_Sped, RagioneSociale_"& _ 
                "Sped, RagioneSociale2_Sped, Indirizzo_Sped, Cap_Sped, Localita_Sped, Provincia_S"& _ 
                "ped, IDListino, ScontoCliente, ScontoCassa, Reperibilita, RicevimentoMerci, Rice"& _ 
                "vimentoAgenti, AliquotaIva, Pagamento, BancaAppoggio, Agenzia, ABI, CAB, NumeroC"& _ 
                "C, SpeseTrasporto, SpeseIncasso, ID_Rif, Codice_Rif, ID_Provv, Codice_Provv, Not"& _ 
                "e, Trasporto, Fido, IndiceSolvibilita, Provvigione, Divisa, Nazione, Sconto1, Sc"& _ 
                "onto2, Sconto3, MeseEsclusione1, MeseEsclusione2, Provvigione1, Provvigione2, Pro"& _ 
                "vvigione3, Sconto1Max, Provvigione1Min, Sconto2Max, Provvigione2Min, Sconto3Max,"& _ 
                " Provvigione3Min, Sinonimo, SpeseTrasportoMax, SpeseTrasportoPerc, MezzoPreferen"& _ 
                "ziale, HostName, Giro, Sequenza, Frequenza, Nuovo, Modificato, Segnalare, SubAgen"& _ 
                "te, ProvvSubAgente, CodiceSconto1, CodiceSconto2, CodiceSconto3, CodiceSconto4, S"& _ 
                "conto4, Sconto4Max, Provvigione4, Provvigione4Min, Resa, Consegna, Causale, Corri"& _ 
                "ere, Magazzino, DecorrenzaPagamento, Flags, GroupIns, UserIns, DtaIns, GroupMod, "& _ 
                "UserMod, DtaMod, Proprietari, IpotesiOrdine, NumDipendenti, DaQuando, Beni, Altre"& _ 
                "Attivita, AltriPuntiVendita, FatturatoStimato, Tipologia, Posizione, NumeroVetrin"& _ 
                "e, Abitanti, Dimensioninegozio, LivelloPrezzi, AltriMarchi, Classifica, IBAN FROM"& _ 
                " dbo.Anagrafica where COALESCE(Categoria,'') <> 'FILIALE'"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT *  FROM dbo.Anagrafica where codice=@codice"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@codice", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "Codice", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT ID, Codice, RagioneSociale, RagioneSociale2, Indirizzo, Cap, Localita, Pr"& _ 
                "ovincia, PartitaIva, CodiceFiscale, TelUfficio1, TelUfficio2, TelUfficio3, FaxUf"& _ 
                "ficio1, FaxUfficio2, E_Mail1, E_Mail2, Web1, Web2, Agente, Categoria, Attivita, "& _ 
                "Spec_Attivita, Rapporto, Zona, Area, Ns_Referente, Responsabile, Profilo, Stato,"& _ 
                " ID_Fatt, Codice_Fatt, RagioneSociale_Fatt, RagioneSociale2_Fatt, Indirizzo_Fatt"& _ 
                ", Cap_Fatt, Localita_Fatt, Provincia_Fatt, ID_Sped, Codice_Sped, RagioneSociale_"& _ 
                "Sped, RagioneSociale2_Sped, Indirizzo_Sped, Cap_Sped, Localita_Sped, Provincia_S"& _ 
                "ped, IDListino, ScontoCliente, ScontoCassa, Reperibilita, RicevimentoMerci, Rice"& _ 
                "vimentoAgenti, AliquotaIva, Pagamento, BancaAppoggio, Agenzia, ABI, CAB, NumeroC"& _ 
                "C, SpeseTrasporto, SpeseIncasso, ID_Rif, Codice_Rif, ID_Provv, Codice_Provv, Not"& _ 
                "e, Trasporto, Fido, IndiceSolvibilita, Provvigione, Divisa, Nazione, Sconto1, Sc"& _ 
                "onto2, Sconto3, MeseEsclusione1, MeseEsclusione2, Provvigione1, Provvigione2, Pro"& _ 
                "vvigione3, Sconto1Max, Provvigione1Min, Sconto2Max, Provvigione2Min, Sconto3Max,"& _ 
                " Provvigione3Min, Sinonimo, SpeseTrasportoMax, SpeseTrasportoPerc, MezzoPreferen"& _ 
                "ziale, HostName, Giro, Sequenza, Frequenza, Nuovo, Modificato, Segnalare, SubAgen"& _ 
                "te, ProvvSubAgente, CodiceSconto1, CodiceSconto2, CodiceSconto3, CodiceSconto4, S"& _ 
                "conto4, Sconto4Max, Provvigione4, Provvigione4Min, Resa, Consegna, Causale, Corri"& _ 
                "ere, Magazzino, DecorrenzaPagamento, Flags, GroupIns, UserIns, DtaIns, GroupMod, "& _ 
                "UserMod, DtaMod, Proprietari, IpotesiOrdine, NumDipendenti, DaQuando, Beni, Altre"& _ 
                "Attivita, AltriPuntiVendita, FatturatoStimato, Tipologia, Posizione, NumeroVetrin"& _ 
                "e, Abitanti, Dimensioninegozio, LivelloPrezzi, AltriMarchi, Classifica, IBAN FROM"& _ 
                " dbo.Anagrafica WHERE ID=@IDAngrafica"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IDAngrafica", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT *  FROM dbo.Anagrafica WHERE ID_Sped=@idSped ORDER by RagioneSociale"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@idSped", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "ID_Sped", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overridable Overloads Function Fill(ByVal dataTable As ContactNetDS.AnagraficaDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overridable Overloads Function GetData() As ContactNetDS.AnagraficaDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As ContactNetDS.AnagraficaDataTable = New ContactNetDS.AnagraficaDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overridable Overloads Function FillByCliente(ByVal dataTable As ContactNetDS.AnagraficaDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overridable Overloads Function GetDataByCliente() As ContactNetDS.AnagraficaDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Dim dataTable As ContactNetDS.AnagraficaDataTable = New ContactNetDS.AnagraficaDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overridable Overloads Function FillByCodice(ByVal dataTable As ContactNetDS.AnagraficaDataTable, ByVal codice As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (codice Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(codice,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overridable Overloads Function GetDataByCodice(ByVal codice As String) As ContactNetDS.AnagraficaDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (codice Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(codice,String)
            End If
            Dim dataTable As ContactNetDS.AnagraficaDataTable = New ContactNetDS.AnagraficaDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overridable Overloads Function FillByID(ByVal dataTable As ContactNetDS.AnagraficaDataTable, ByVal IDAngrafica As System.Guid) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(IDAngrafica,System.Guid)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overridable Overloads Function GetDataByID(ByVal IDAngrafica As System.Guid) As ContactNetDS.AnagraficaDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(IDAngrafica,System.Guid)
            Dim dataTable As ContactNetDS.AnagraficaDataTable = New ContactNetDS.AnagraficaDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overridable Overloads Function FillByIDSpedizione(ByVal dataTable As ContactNetDS.AnagraficaDataTable, ByVal idSped As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            If (idSped Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(idSped,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overridable Overloads Function GetDataByIDSpedizione(ByVal idSped As String) As ContactNetDS.AnagraficaDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            If (idSped Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(idSped,String)
            End If
            Dim dataTable As ContactNetDS.AnagraficaDataTable = New ContactNetDS.AnagraficaDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataTable As ContactNetDS.AnagraficaDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataSet As ContactNetDS) As Integer
            Return Me.Adapter.Update(dataSet, "Anagrafica")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
End Namespace
