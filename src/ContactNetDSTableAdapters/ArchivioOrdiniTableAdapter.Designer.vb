Namespace ContactNet.ContactNetDSTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ArchivioOrdiniTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "ArchivioOrdini"
            tableMapping.ColumnMappings.Add("Codice", "Codice")
            tableMapping.ColumnMappings.Add("RagioneSociale", "RagioneSociale")
            tableMapping.ColumnMappings.Add("RagioneSociale2", "RagioneSociale2")
            tableMapping.ColumnMappings.Add("Indirizzo", "Indirizzo")
            tableMapping.ColumnMappings.Add("Cap", "Cap")
            tableMapping.ColumnMappings.Add("Localita", "Localita")
            tableMapping.ColumnMappings.Add("Provincia", "Provincia")
            tableMapping.ColumnMappings.Add("PartitaIva", "PartitaIva")
            tableMapping.ColumnMappings.Add("CodiceFiscale", "CodiceFiscale")
            tableMapping.ColumnMappings.Add("TelUfficio1", "TelUfficio1")
            tableMapping.ColumnMappings.Add("NumeroOrdineT", "NumeroOrdineT")
            tableMapping.ColumnMappings.Add("Data", "Data")
            tableMapping.ColumnMappings.Add("AnnoStagione", "AnnoStagione")
            tableMapping.ColumnMappings.Add("Tipo", "Tipo")
            tableMapping.ColumnMappings.Add("Causale", "Causale")
            tableMapping.ColumnMappings.Add("IDAnagrafica", "IDAnagrafica")
            tableMapping.ColumnMappings.Add("StatoOrdine", "StatoOrdine")
            tableMapping.ColumnMappings.Add("StatoEvasione", "StatoEvasione")
            tableMapping.ColumnMappings.Add("Agente", "Agente")
            tableMapping.ColumnMappings.Add("Provvigione", "Provvigione")
            tableMapping.ColumnMappings.Add("SubAgente", "SubAgente")
            tableMapping.ColumnMappings.Add("SubAgente_Provv", "SubAgente_Provv")
            tableMapping.ColumnMappings.Add("IDListino", "IDListino")
            tableMapping.ColumnMappings.Add("DataConsegna", "DataConsegna")
            tableMapping.ColumnMappings.Add("Pagamento", "Pagamento")
            tableMapping.ColumnMappings.Add("DecorrenzaPagamento", "DecorrenzaPagamento")
            tableMapping.ColumnMappings.Add("CodiceSconto1", "CodiceSconto1")
            tableMapping.ColumnMappings.Add("Sconto1", "Sconto1")
            tableMapping.ColumnMappings.Add("CodiceSconto2", "CodiceSconto2")
            tableMapping.ColumnMappings.Add("Sconto2", "Sconto2")
            tableMapping.ColumnMappings.Add("CodiceSconto3", "CodiceSconto3")
            tableMapping.ColumnMappings.Add("Sconto3", "Sconto3")
            tableMapping.ColumnMappings.Add("CodiceSconto4", "CodiceSconto4")
            tableMapping.ColumnMappings.Add("Sconto4", "Sconto4")
            tableMapping.ColumnMappings.Add("Resa", "Resa")
            tableMapping.ColumnMappings.Add("Consegna", "Consegna")
            tableMapping.ColumnMappings.Add("Corriere", "Corriere")
            tableMapping.ColumnMappings.Add("Magazzino", "Magazzino")
            tableMapping.ColumnMappings.Add("TotalePezzi", "TotalePezzi")
            tableMapping.ColumnMappings.Add("TotaleValoreLordo", "TotaleValoreLordo")
            tableMapping.ColumnMappings.Add("TotaleValoreNetto", "TotaleValoreNetto")
            tableMapping.ColumnMappings.Add("Controllo", "Controllo")
            tableMapping.ColumnMappings.Add("ID_Sped", "ID_Sped")
            tableMapping.ColumnMappings.Add("Codice_Sped", "Codice_Sped")
            tableMapping.ColumnMappings.Add("RagioneSociale_Sped", "RagioneSociale_Sped")
            tableMapping.ColumnMappings.Add("RagioneSociale2_Sped", "RagioneSociale2_Sped")
            tableMapping.ColumnMappings.Add("Indirizzo_Sped", "Indirizzo_Sped")
            tableMapping.ColumnMappings.Add("Cap_Sped", "Cap_Sped")
            tableMapping.ColumnMappings.Add("Localita_Sped", "Localita_Sped")
            tableMapping.ColumnMappings.Add("Provincia_Sped", "Provincia_Sped")
            tableMapping.ColumnMappings.Add("Note", "Note")
            tableMapping.ColumnMappings.Add("NoteSede", "NoteSede")
            tableMapping.ColumnMappings.Add("NoteMagazzino", "NoteMagazzino")
            tableMapping.ColumnMappings.Add("GroupIns", "GroupIns")
            tableMapping.ColumnMappings.Add("UserIns", "UserIns")
            tableMapping.ColumnMappings.Add("DtaIns", "DtaIns")
            tableMapping.ColumnMappings.Add("GroupMod", "GroupMod")
            tableMapping.ColumnMappings.Add("UserMod", "UserMod")
            tableMapping.ColumnMappings.Add("DtaMod", "DtaMod")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.ContactNet_ConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(2) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT Anagrafica.Codice, Anagrafica.RagioneSociale, Anagrafica.RagioneSociale2,"& _ 
                " Anagrafica.Indirizzo, Anagrafica.Cap, Anagrafica.Localita, Anagrafica.Provincia"& _ 
                ", Anagrafica.PartitaIva, Anagrafica.CodiceFiscale, Anagrafica.TelUfficio1, Ordin"& _ 
                "eT.NumeroOrdineT, OrdineT.Data, OrdineT.AnnoStagione, OrdineT.Tipo, OrdineT.Caus"& _ 
                "ale, OrdineT.IDAnagrafica, OrdineT.StatoOrdine, OrdineT.StatoEvasione, OrdineT.A"& _ 
                "gente, OrdineT.Provvigione, OrdineT.SubAgente, OrdineT.SubAgente_Provv, OrdineT."& _ 
                "IDListino, OrdineT.DataConsegna, OrdineT.Pagamento, OrdineT.DecorrenzaPagamento,"& _ 
                " OrdineT.CodiceSconto1, OrdineT.Sconto1, OrdineT.CodiceSconto2, OrdineT.Sconto2,"& _ 
                " OrdineT.CodiceSconto3, OrdineT.Sconto3, OrdineT.CodiceSconto4, OrdineT.Sconto4,"& _ 
                " OrdineT.Resa, OrdineT.Consegna, OrdineT.Corriere, OrdineT.Magazzino, OrdineT.To"& _ 
                "talePezzi, OrdineT.TotaleValoreLordo, OrdineT.TotaleValoreNetto, OrdineT.Control"& _ 
                "lo, OrdineT.ID_Sped, OrdineT.Codice_Sped, OrdineT.RagioneSociale_Sped, OrdineT.R"& _ 
                "agioneSociale2_Sped, OrdineT.Indirizzo_Sped, OrdineT.Cap_Sped, OrdineT.Localita_"& _ 
                "Sped, OrdineT.Provincia_Sped, OrdineT.Note, OrdineT.NoteSede, OrdineT.NoteMagazz"& _ 
                "ino, OrdineT.GroupIns, OrdineT.UserIns, OrdineT.DtaIns, OrdineT.GroupMod, Ordine"& _ 
                "T.UserMod, OrdineT.DtaMod FROM dbo.OrdineT LEFT OUTER JOIN dbo.Anagrafica ON Ord"& _ 
                "ineT.IDAnagrafica = Anagrafica.ID"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT Anagrafica.Codice, Anagrafica.RagioneSociale, Anagrafica.RagioneSociale2,"& _ 
                " Anagrafica.Indirizzo, Anagrafica.Cap, Anagrafica.Localita, Anagrafica.Provincia"& _ 
                ", Anagrafica.PartitaIva, Anagrafica.CodiceFiscale, Anagrafica.TelUfficio1, Ordin"& _ 
                "eT.NumeroOrdineT, OrdineT.Data, OrdineT.AnnoStagione, OrdineT.Tipo, OrdineT.Caus"& _ 
                "ale, OrdineT.IDAnagrafica, OrdineT.StatoOrdine, OrdineT.StatoEvasione, OrdineT.A"& _ 
                "gente, OrdineT.Provvigione, OrdineT.SubAgente, OrdineT.SubAgente_Provv, OrdineT."& _ 
                "IDListino, OrdineT.DataConsegna, OrdineT.Pagamento, OrdineT.DecorrenzaPagamento,"& _ 
                " OrdineT.CodiceSconto1, OrdineT.Sconto1, OrdineT.CodiceSconto2, OrdineT.Sconto2,"& _ 
                " OrdineT.CodiceSconto3, OrdineT.Sconto3, OrdineT.CodiceSconto4, OrdineT.Sconto4,"& _ 
                " OrdineT.Resa, OrdineT.Consegna, OrdineT.Corriere, OrdineT.Magazzino, OrdineT.To"& _ 
                "talePezzi, OrdineT.TotaleValoreLordo, OrdineT.TotaleValoreNetto, OrdineT.Control"& _ 
                "lo, OrdineT.ID_Sped, OrdineT.Codice_Sped, OrdineT.RagioneSociale_Sped, OrdineT.R"& _ 
                "agioneSociale2_Sped, OrdineT.Indirizzo_Sped, OrdineT.Cap_Sped, OrdineT.Localita_"& _ 
                "Sped, OrdineT.Provincia_Sped, OrdineT.Note, OrdineT.NoteSede, OrdineT.NoteMagazz"& _ 
                "ino, OrdineT.GroupIns, OrdineT.UserIns, OrdineT.DtaIns, OrdineT.GroupMod, Ordine"& _ 
                "T.UserMod, OrdineT.DtaMod FROM dbo.OrdineT LEFT OUTER JOIN dbo.Anagrafica ON Ord"& _ 
                "ineT.IDAnagrafica = Anagrafica.ID"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT Anagrafica.Codice, Anagrafica.RagioneSociale, Anagrafica.RagioneSociale2,"& _ 
                " Anagrafica.Indirizzo, Anagrafica.Cap, Anagrafica.Localita, Anagrafica.Provincia"& _ 
                ", Anagrafica.PartitaIva, Anagrafica.CodiceFiscale, Anagrafica.TelUfficio1, Ordin"& _ 
                "eT.NumeroOrdineT, OrdineT.Data, OrdineT.AnnoStagione, OrdineT.Tipo, OrdineT.Caus"& _ 
                "ale, OrdineT.IDAnagrafica, OrdineT.StatoOrdine, OrdineT.StatoEvasione, OrdineT.A"& _ 
                "gente, OrdineT.Provvigione, OrdineT.SubAgente, OrdineT.SubAgente_Provv, OrdineT."& _ 
                "IDListino, OrdineT.DataConsegna, OrdineT.Pagamento, OrdineT.DecorrenzaPagamento,"& _ 
                " OrdineT.CodiceSconto1, OrdineT.Sconto1, OrdineT.CodiceSconto2, OrdineT.Sconto2,"& _ 
                " OrdineT.CodiceSconto3, OrdineT.Sconto3, OrdineT.CodiceSconto4, OrdineT.Sconto4,"& _ 
                " OrdineT.Resa, OrdineT.Consegna, OrdineT.Corriere, OrdineT.Magazzino, OrdineT.To"& _ 
                "talePezzi, OrdineT.TotaleValoreLordo, OrdineT.TotaleValoreNetto, OrdineT.Control"& _ 
                "lo, OrdineT.ID_Sped, OrdineT.Codice_Sped, OrdineT.RagioneSociale_Sped, OrdineT.R"& _ 
                "agioneSociale2_Sped, OrdineT.Indirizzo_Sped, OrdineT.Cap_Sped, OrdineT.Localita_"& _ 
                "Sped, OrdineT.Provincia_Sped, OrdineT.Note, OrdineT.NoteSede, OrdineT.NoteMagazz"& _ 
                "ino, OrdineT.GroupIns, OrdineT.UserIns, OrdineT.DtaIns, OrdineT.GroupMod, Ordine"& _ 
                "T.UserMod, OrdineT.DtaMod FROM dbo.OrdineT LEFT OUTER JOIN dbo.Anagrafica ON Ord"& _ 
                "ineT.IDAnagrafica = Anagrafica.ID WHERE (OrdineT.NumeroOrdineT = @NumeroOrdineT)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NumeroOrdineT", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "NumeroOrdineT", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As ContactNetDS.ArchivioOrdiniDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByOrdineCampionario(ByVal dataTable As ContactNetDS.ArchivioOrdiniDataTable) As Integer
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
        Public Overloads Overridable Function GetDataByPK(ByVal NumeroOrdineT As String) As ContactNetDS.ArchivioOrdiniDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (NumeroOrdineT Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NumeroOrdineT")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(NumeroOrdineT,String)
            End If
            Dim dataTable As ContactNetDS.ArchivioOrdiniDataTable = New ContactNetDS.ArchivioOrdiniDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
    End Class
    
End Namespace
