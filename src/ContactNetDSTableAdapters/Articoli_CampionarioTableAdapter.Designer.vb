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
    Public Class Articoli_CampionarioTableAdapter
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
            tableMapping.DataSetTable = "Articoli_Campionario"
            tableMapping.ColumnMappings.Add("ID", "ID")
            tableMapping.ColumnMappings.Add("Linea", "Linea")
            tableMapping.ColumnMappings.Add("Codice", "Codice")
            tableMapping.ColumnMappings.Add("Descrizione", "Descrizione")
            tableMapping.ColumnMappings.Add("Famiglia", "Famiglia")
            tableMapping.ColumnMappings.Add("Sottofamiglia", "Sottofamiglia")
            tableMapping.ColumnMappings.Add("SubSottoFamiglia", "SubSottoFamiglia")
            tableMapping.ColumnMappings.Add("Categoria", "Categoria")
            tableMapping.ColumnMappings.Add("Sottocategoria", "Sottocategoria")
            tableMapping.ColumnMappings.Add("TipoConfezione", "TipoConfezione")
            tableMapping.ColumnMappings.Add("Confezione", "Confezione")
            tableMapping.ColumnMappings.Add("Stato", "Stato")
            tableMapping.ColumnMappings.Add("AliquotaIva", "AliquotaIva")
            tableMapping.ColumnMappings.Add("UM", "UM")
            tableMapping.ColumnMappings.Add("PXC", "PXC")
            tableMapping.ColumnMappings.Add("Tipo", "Tipo")
            tableMapping.ColumnMappings.Add("Taglie", "Taglie")
            tableMapping.ColumnMappings.Add("TagliaMin", "TagliaMin")
            tableMapping.ColumnMappings.Add("TagliaMax", "TagliaMax")
            tableMapping.ColumnMappings.Add("TagliaMaxPrezzo1", "TagliaMaxPrezzo1")
            tableMapping.ColumnMappings.Add("TagliaMaxPrezzo2", "TagliaMaxPrezzo2")
            tableMapping.ColumnMappings.Add("TagliaMaxPrezzo3", "TagliaMaxPrezzo3")
            tableMapping.ColumnMappings.Add("Obsoleto", "Obsoleto")
            tableMapping.ColumnMappings.Add("DataObsolescenza", "DataObsolescenza")
            tableMapping.ColumnMappings.Add("Composizione", "Composizione")
            tableMapping.ColumnMappings.Add("Origine", "Origine")
            tableMapping.ColumnMappings.Add("Costo", "Costo")
            tableMapping.ColumnMappings.Add("Prezzo", "Prezzo")
            tableMapping.ColumnMappings.Add("Immagine", "Immagine")
            tableMapping.ColumnMappings.Add("ID_Rif", "ID_Rif")
            tableMapping.ColumnMappings.Add("Codice_Rif", "Codice_Rif")
            tableMapping.ColumnMappings.Add("ID_Provv", "ID_Provv")
            tableMapping.ColumnMappings.Add("Codice_Provv", "Codice_Provv")
            tableMapping.ColumnMappings.Add("Flags", "Flags")
            tableMapping.ColumnMappings.Add("Note", "Note")
            tableMapping.ColumnMappings.Add("Campagna", "Campagna")
            tableMapping.ColumnMappings.Add("Descrizione2", "Descrizione2")
            tableMapping.ColumnMappings.Add("ColorePrincipale", "ColorePrincipale")
            tableMapping.ColumnMappings.Add("Disponibilita", "Disponibilita")
            tableMapping.ColumnMappings.Add("GroupIns", "GroupIns")
            tableMapping.ColumnMappings.Add("UserIns", "UserIns")
            tableMapping.ColumnMappings.Add("DtaIns", "DtaIns")
            tableMapping.ColumnMappings.Add("GroupMod", "GroupMod")
            tableMapping.ColumnMappings.Add("UserMod", "UserMod")
            tableMapping.ColumnMappings.Add("DtaMod", "DtaMod")
            tableMapping.ColumnMappings.Add("CodiceMappatura", "CodiceMappatura")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.My.MySettings.Default.ContactNet_ConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(3) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT ID, Linea, Codice, Descrizione, Famiglia, Sottofamiglia, SubSottoFamiglia"& _ 
                ", Categoria, Sottocategoria, TipoConfezione, Confezione, Stato, AliquotaIva, UM,"& _ 
                " PXC, Tipo, Taglie, TagliaMin, TagliaMax, TagliaMaxPrezzo1, TagliaMaxPrezzo2, Ta"& _ 
                "gliaMaxPrezzo3, Obsoleto, DataObsolescenza, Composizione, Origine, Costo, Prezzo"& _ 
                ", Immagine, ID_Rif, Codice_Rif, ID_Provv, Codice_Provv, Flags, Note, Campagna, D"& _ 
                "escrizione2, ColorePrincipale, Disponibilita, GroupIns, UserIns, DtaIns, GroupMo"& _ 
                "d, UserMod, DtaMod, CodiceMappatura FROM dbo.Articoli_Campionario"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT ID, Linea, Codice, Descrizione, Famiglia, Sottofamiglia, SubSottoFamiglia"& _ 
                ", Categoria, Sottocategoria, TipoConfezione, Confezione, Stato, AliquotaIva, UM,"& _ 
                " PXC, Tipo, Taglie, TagliaMin, TagliaMax, TagliaMaxPrezzo1, TagliaMaxPrezzo2, Ta"& _ 
                "gliaMaxPrezzo3, Obsoleto, DataObsolescenza, Composizione, Origine, Costo, Prezzo"& _ 
                ", Immagine, ID_Rif, Codice_Rif, ID_Provv, Codice_Provv, Flags, Note, Campagna, D"& _ 
                "escrizione2, ColorePrincipale, Disponibilita, GroupIns, UserIns, DtaIns, GroupMo"& _ 
                "d, UserMod, DtaMod, CodiceMappatura FROM dbo.Articoli_Campionario WHERE (Codice "& _ 
                "= @Codice) AND (Linea = @Linea)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codice", Global.System.Data.SqlDbType.NVarChar, 2147483647, Global.System.Data.ParameterDirection.Input, 0, 0, "Codice", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea", Global.System.Data.SqlDbType.NVarChar, 2147483647, Global.System.Data.ParameterDirection.Input, 0, 0, "Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT ID, Linea, Codice, Descrizione, Famiglia, Sottofamiglia, SubSottoFamiglia"& _ 
                ", Categoria, Sottocategoria, TipoConfezione, Confezione, Stato, AliquotaIva, UM,"& _ 
                " PXC, Tipo, Taglie, TagliaMin, TagliaMax, TagliaMaxPrezzo1, TagliaMaxPrezzo2, Ta"& _ 
                "gliaMaxPrezzo3, Obsoleto, DataObsolescenza, Composizione, Origine, Costo, Prezzo"& _ 
                ", Immagine, ID_Rif, Codice_Rif, ID_Provv, Codice_Provv, Flags, Note, Campagna, D"& _ 
                "escrizione2, ColorePrincipale, Disponibilita, GroupIns, UserIns, DtaIns, GroupMo"& _ 
                "d, UserMod, DtaMod, CodiceMappatura FROM dbo.Articoli_Campionario WHERE (Codice "& _ 
                "LIKE @Codice) AND (Descrizione LIKE @Descrizione)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codice", Global.System.Data.SqlDbType.NVarChar, 2147483647, Global.System.Data.ParameterDirection.Input, 0, 0, "Codice", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descrizione", Global.System.Data.SqlDbType.NVarChar, 2147483647, Global.System.Data.ParameterDirection.Input, 0, 0, "Descrizione", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT ID, Linea, Codice, Descrizione, Famiglia, Sottofamiglia, SubSottoFamiglia"& _ 
                ", Categoria, Sottocategoria, TipoConfezione, Confezione, Stato, AliquotaIva, UM,"& _ 
                " PXC, Tipo, Taglie, TagliaMin, TagliaMax, TagliaMaxPrezzo1, TagliaMaxPrezzo2, Ta"& _ 
                "gliaMaxPrezzo3, Obsoleto, DataObsolescenza, Composizione, Origine, Costo, Prezzo"& _ 
                ", Immagine, ID_Rif, Codice_Rif, ID_Provv, Codice_Provv, Flags, Note, Campagna, D"& _ 
                "escrizione2, ColorePrincipale, Disponibilita, GroupIns, UserIns, DtaIns, GroupMo"& _ 
                "d, UserMod, DtaMod, CodiceMappatura FROM dbo.Articoli_Campionario WHERE EXISTS ("& _ 
                "SELECT * FROM dbo.DocumentoD WHERE (DocumentoD.NumeroDocumentoT = @NumeroDocumen"& _ 
                "toT) AND (DocumentoD.CodiceArticolo = Articoli_Campionario.Codice) AND (Document"& _ 
                "oD.LineaArticolo = Articoli_Campionario.Linea))"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NumeroDocumentoT", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As ContactNetDS.Articoli_CampionarioDataTable) As Integer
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
        Public Overloads Overridable Function FillByCodiceLinea(ByVal dataTable As ContactNetDS.Articoli_CampionarioDataTable, ByVal Codice As String, ByVal Linea As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (Codice Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Codice")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Codice,String)
            End If
            If (Linea Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Linea")
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(Linea,String)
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
        Public Overloads Overridable Function GetDataByCodiceLinea(ByVal Codice As String, ByVal Linea As String) As ContactNetDS.Articoli_CampionarioDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (Codice Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Codice")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Codice,String)
            End If
            If (Linea Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Linea")
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(Linea,String)
            End If
            Dim dataTable As ContactNetDS.Articoli_CampionarioDataTable = New ContactNetDS.Articoli_CampionarioDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByCodiceDescrizione(ByVal dataTable As ContactNetDS.Articoli_CampionarioDataTable, ByVal Codice As String, ByVal Descrizione As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (Codice Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Codice")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Codice,String)
            End If
            If (Descrizione Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descrizione")
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(Descrizione,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByNumeroDocumento(ByVal dataTable As ContactNetDS.Articoli_CampionarioDataTable, ByVal NumeroDocumentoT As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (NumeroDocumentoT Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NumeroDocumentoT")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(NumeroDocumentoT,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
End Namespace
