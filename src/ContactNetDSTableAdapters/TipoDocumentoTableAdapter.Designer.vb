Option Strict Off
Option Explicit On

Namespace ContactNet.ContactNetDSTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class TipoDocumentoTableAdapter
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
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "TipoDocumento"
            tableMapping.ColumnMappings.Add("ID", "ID")
            tableMapping.ColumnMappings.Add("Codice", "Codice")
            tableMapping.ColumnMappings.Add("Descrizione", "Descrizione")
            tableMapping.ColumnMappings.Add("StatoDefault", "StatoDefault")
            tableMapping.ColumnMappings.Add("Magazzino1Default", "Magazzino1Default")
            tableMapping.ColumnMappings.Add("Magazzino2Default", "Magazzino2Default")
            tableMapping.ColumnMappings.Add("Causale1Default", "Causale1Default")
            tableMapping.ColumnMappings.Add("Causale2Default", "Causale2Default")
            tableMapping.ColumnMappings.Add("AnagraficaDefault", "AnagraficaDefault")
            tableMapping.ColumnMappings.Add("ImportListePrelievo", "ImportListePrelievo")
            tableMapping.ColumnMappings.Add("ImportListeAcquisto", "ImportListeAcquisto")
            tableMapping.ColumnMappings.Add("ImportAltriDocumenti", "ImportAltriDocumenti")
            tableMapping.ColumnMappings.Add("EvasioneDocumenti", "EvasioneDocumenti")
            tableMapping.ColumnMappings.Add("ListaControllo", "ListaControllo")
            tableMapping.ColumnMappings.Add("ListaAllocazione", "ListaAllocazione")
            tableMapping.ColumnMappings.Add("FiltroAltriDocumenti", "FiltroAltriDocumenti")
            tableMapping.ColumnMappings.Add("ListaMovimentiInterni", "ListaMovimentiInterni")
            tableMapping.ColumnMappings.Add("ListaScostamenti", "ListaScostamenti")
            tableMapping.ColumnMappings.Add("FiltroEvasioneDocumenti", "FiltroEvasioneDocumenti")
            tableMapping.ColumnMappings.Add("NoteObbligatorie", "NoteObbligatorie")
            tableMapping.ColumnMappings.Add("ImportMagazzini", "ImportMagazzini")
            tableMapping.ColumnMappings.Add("FiltroMagazzini", "FiltroMagazzini")
            tableMapping.ColumnMappings.Add("ImportEvasi", "ImportEvasi")
            tableMapping.ColumnMappings.Add("CausaleTrasporto", "CausaleTrasporto")
            tableMapping.ColumnMappings.Add("Layout", "Layout")
            tableMapping.ColumnMappings.Add("UserIns", "UserIns")
            tableMapping.ColumnMappings.Add("DtaIns", "DtaIns")
            tableMapping.ColumnMappings.Add("UserMod", "UserMod")
            tableMapping.ColumnMappings.Add("DtaMod", "DtaMod")
            tableMapping.ColumnMappings.Add("StatoEvasioneDefault", "StatoEvasioneDefault")
            tableMapping.ColumnMappings.Add("pagamento", "pagamento")
            tableMapping.ColumnMappings.Add("sconto1", "sconto1")
            tableMapping.ColumnMappings.Add("sconto2", "sconto2")
            tableMapping.ColumnMappings.Add("sconto3", "sconto3")
            tableMapping.ColumnMappings.Add("sconto4", "sconto4")
            tableMapping.ColumnMappings.Add("evadiQtaFattura", "evadiQtaFattura")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[TipoDocumento] WHERE (([ID] = @Original_ID) AND ([Codice] = @O"& _ 
                "riginal_Codice) AND ([Descrizione] = @Original_Descrizione) AND ((@IsNull_Stato"& _ 
                "EvasioneDefault = 1 AND [StatoEvasioneDefault] IS NULL) OR ([StatoEvasioneDefau"& _ 
                "lt] = @Original_StatoEvasioneDefault)) AND ((@IsNull_StatoDefault = 1 AND [Stato"& _ 
                "Default] IS NULL) OR ([StatoDefault] = @Original_StatoDefault)) AND ((@IsNull_Ma"& _ 
                "gazzino1Default = 1 AND [Magazzino1Default] IS NULL) OR ([Magazzino1Default] = @"& _ 
                "Original_Magazzino1Default)) AND ((@IsNull_Magazzino2Default = 1 AND [Magazzino2"& _ 
                "Default] IS NULL) OR ([Magazzino2Default] = @Original_Magazzino2Default)) AND (("& _ 
                "@IsNull_Causale1Default = 1 AND [Causale1Default] IS NULL) OR ([Causale1Default]"& _ 
                " = @Original_Causale1Default)) AND ((@IsNull_Causale2Default = 1 AND [Causale2De"& _ 
                "fault] IS NULL) OR ([Causale2Default] = @Original_Causale2Default)) AND ((@IsNul"& _ 
                "l_AnagraficaDefault = 1 AND [AnagraficaDefault] IS NULL) OR ([AnagraficaDefault]"& _ 
                " = @Original_AnagraficaDefault)) AND ([ImportListePrelievo] = @Original_ImportLi"& _ 
                "stePrelievo) AND ([ImportListeAcquisto] = @Original_ImportListeAcquisto) AND ([I"& _ 
                "mportAltriDocumenti] = @Original_ImportAltriDocumenti) AND ([EvasioneDocumenti] "& _ 
                "= @Original_EvasioneDocumenti) AND ([ListaControllo] = @Original_ListaControllo)"& _ 
                " AND ([ListaAllocazione] = @Original_ListaAllocazione) AND ([FiltroAltriDocument"& _ 
                "i] = @Original_FiltroAltriDocumenti) AND ([ListaMovimentiInterni] = @Original_Li"& _ 
                "staMovimentiInterni) AND ([ListaScostamenti] = @Original_ListaScostamenti) AND ("& _ 
                "[FiltroEvasioneDocumenti] = @Original_FiltroEvasioneDocumenti) AND ([NoteObbliga"& _ 
                "torie] = @Original_NoteObbligatorie) AND ([ImportMagazzini] = @Original_ImportMa"& _ 
                "gazzini) AND ([FiltroMagazzini] = @Original_FiltroMagazzini) AND ([ImportEvasi] "& _ 
                "= @Original_ImportEvasi) AND ([CausaleTrasporto] = @Original_CausaleTrasporto) A"& _ 
                "ND ([Layout] = @Original_Layout) AND ([pagamento] = @Original_pagamento) AND ([s"& _ 
                "conto1] = @Original_sconto1) AND ([sconto2] = @Original_sconto2) AND ([sconto3] "& _ 
                "= @Original_sconto3) AND ([sconto4] = @Original_sconto4) AND ([evadiQtaFattura] "& _ 
                "= @Original_evadiQtaFattura) AND ([UserIns] = @Original_UserIns) AND ([DtaIns] ="& _ 
                " @Original_DtaIns) AND ((@IsNull_UserMod = 1 AND [UserMod] IS NULL) OR ([UserMod"& _ 
                "] = @Original_UserMod)) AND ((@IsNull_DtaMod = 1 AND [DtaMod] IS NULL) OR ([DtaM"& _ 
                "od] = @Original_DtaMod)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codice", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codice", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descrizione", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descrizione", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_StatoEvasioneDefault", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StatoEvasioneDefault", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_StatoEvasioneDefault", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StatoEvasioneDefault", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_StatoDefault", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StatoDefault", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_StatoDefault", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StatoDefault", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Magazzino1Default", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Magazzino1Default", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Magazzino1Default", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Magazzino1Default", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Magazzino2Default", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Magazzino2Default", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Magazzino2Default", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Magazzino2Default", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Causale1Default", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Causale1Default", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Causale1Default", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Causale1Default", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Causale2Default", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Causale2Default", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Causale2Default", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Causale2Default", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_AnagraficaDefault", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AnagraficaDefault", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AnagraficaDefault", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AnagraficaDefault", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ImportListePrelievo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImportListePrelievo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ImportListeAcquisto", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImportListeAcquisto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ImportAltriDocumenti", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImportAltriDocumenti", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EvasioneDocumenti", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EvasioneDocumenti", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ListaControllo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ListaControllo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ListaAllocazione", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ListaAllocazione", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FiltroAltriDocumenti", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FiltroAltriDocumenti", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ListaMovimentiInterni", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ListaMovimentiInterni", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ListaScostamenti", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ListaScostamenti", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FiltroEvasioneDocumenti", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FiltroEvasioneDocumenti", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NoteObbligatorie", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NoteObbligatorie", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ImportMagazzini", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImportMagazzini", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FiltroMagazzini", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FiltroMagazzini", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ImportEvasi", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImportEvasi", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CausaleTrasporto", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CausaleTrasporto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Layout", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Layout", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_pagamento", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pagamento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_sconto1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 4, "sconto1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_sconto2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 4, "sconto2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_sconto3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 4, "sconto3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_sconto4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 4, "sconto4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_evadiQtaFattura", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "evadiQtaFattura", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UserIns", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UserIns", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DtaIns", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DtaIns", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_UserMod", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UserMod", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UserMod", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UserMod", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_DtaMod", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DtaMod", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DtaMod", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DtaMod", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[TipoDocumento] ([ID], [Codice], [Descrizione], [StatoEvasioneD"& _ 
                "efault], [StatoDefault], [Magazzino1Default], [Magazzino2Default], [Causale1Defa"& _ 
                "ult], [Causale2Default], [AnagraficaDefault], [ImportListePrelievo], [ImportList"& _ 
                "eAcquisto], [ImportAltriDocumenti], [EvasioneDocumenti], [ListaControllo], [List"& _ 
                "aAllocazione], [FiltroAltriDocumenti], [ListaMovimentiInterni], [ListaScostament"& _ 
                "i], [FiltroEvasioneDocumenti], [NoteObbligatorie], [ImportMagazzini], [FiltroMag"& _ 
                "azzini], [ImportEvasi], [CausaleTrasporto], [Layout], [pagamento], [sconto1], [s"& _ 
                "conto2], [sconto3], [sconto4], [evadiQtaFattura], [UserIns], [DtaIns], [UserMod]"& _ 
                ", [DtaMod]) VALUES (@ID, @Codice, @Descrizione, @StatoEvasioneDefault, @StatoDef"& _ 
                "ault, @Magazzino1Default, @Magazzino2Default, @Causale1Default, @Causale2Default"& _ 
                ", @AnagraficaDefault, @ImportListePrelievo, @ImportListeAcquisto, @ImportAltriDo"& _ 
                "cumenti, @EvasioneDocumenti, @ListaControllo, @ListaAllocazione, @FiltroAltriDoc"& _ 
                "umenti, @ListaMovimentiInterni, @ListaScostamenti, @FiltroEvasioneDocumenti, @No"& _ 
                "teObbligatorie, @ImportMagazzini, @FiltroMagazzini, @ImportEvasi, @CausaleTraspo"& _ 
                "rto, @Layout, @pagamento, @sconto1, @sconto2, @sconto3, @sconto4, @evadiQtaFattur"& _ 
                "a, @UserIns, @DtaIns, @UserMod, @DtaMod)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codice", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codice", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descrizione", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descrizione", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StatoEvasioneDefault", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StatoEvasioneDefault", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StatoDefault", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StatoDefault", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Magazzino1Default", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Magazzino1Default", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Magazzino2Default", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Magazzino2Default", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Causale1Default", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Causale1Default", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Causale2Default", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Causale2Default", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AnagraficaDefault", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AnagraficaDefault", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ImportListePrelievo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImportListePrelievo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ImportListeAcquisto", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImportListeAcquisto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ImportAltriDocumenti", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImportAltriDocumenti", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EvasioneDocumenti", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EvasioneDocumenti", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ListaControllo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ListaControllo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ListaAllocazione", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ListaAllocazione", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FiltroAltriDocumenti", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FiltroAltriDocumenti", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ListaMovimentiInterni", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ListaMovimentiInterni", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ListaScostamenti", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ListaScostamenti", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FiltroEvasioneDocumenti", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FiltroEvasioneDocumenti", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NoteObbligatorie", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NoteObbligatorie", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ImportMagazzini", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImportMagazzini", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FiltroMagazzini", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FiltroMagazzini", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ImportEvasi", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImportEvasi", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CausaleTrasporto", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CausaleTrasporto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Layout", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Layout", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pagamento", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pagamento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@sconto1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 4, "sconto1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@sconto2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 4, "sconto2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@sconto3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 4, "sconto3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@sconto4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 4, "sconto4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@evadiQtaFattura", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "evadiQtaFattura", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UserIns", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UserIns", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DtaIns", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DtaIns", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UserMod", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UserMod", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DtaMod", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DtaMod", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[TipoDocumento] SET [ID] = @ID, [Codice] = @Codice, [Descrizione] ="& _ 
                " @Descrizione, [StatoEvasioneDefault] = @StatoEvasioneDefault, [StatoDefault] = "& _ 
                "@StatoDefault, [Magazzino1Default] = @Magazzino1Default, [Magazzino2Default] = @"& _ 
                "Magazzino2Default, [Causale1Default] = @Causale1Default, [Causale2Default] = @Ca"& _ 
                "usale2Default, [AnagraficaDefault] = @AnagraficaDefault, [ImportListePrelievo] ="& _ 
                " @ImportListePrelievo, [ImportListeAcquisto] = @ImportListeAcquisto, [ImportAltr"& _ 
                "iDocumenti] = @ImportAltriDocumenti, [EvasioneDocumenti] = @EvasioneDocumenti, ["& _ 
                "ListaControllo] = @ListaControllo, [ListaAllocazione] = @ListaAllocazione, [Filt"& _ 
                "roAltriDocumenti] = @FiltroAltriDocumenti, [ListaMovimentiInterni] = @ListaMovim"& _ 
                "entiInterni, [ListaScostamenti] = @ListaScostamenti, [FiltroEvasioneDocumenti] ="& _ 
                " @FiltroEvasioneDocumenti, [NoteObbligatorie] = @NoteObbligatorie, [ImportMagazz"& _ 
                "ini] = @ImportMagazzini, [FiltroMagazzini] = @FiltroMagazzini, [ImportEvasi] = @"& _ 
                "ImportEvasi, [CausaleTrasporto] = @CausaleTrasporto, [Layout] = @Layout, [pagame"& _ 
                "nto] = @pagamento, [sconto1] = @sconto1, [sconto2] = @sconto2, [sconto3] = @scon"& _ 
                "to3, [sconto4] = @sconto4, [evadiQtaFattura] = @evadiQtaFattura, [UserIns] = @Use"& _ 
                "rIns, [DtaIns] = @DtaIns, [UserMod] = @UserMod, [DtaMod] = @DtaMod WHERE (([ID] "& _ 
                "= @Original_ID) AND ([Codice] = @Original_Codice) AND ([Descrizione] = @Original"& _ 
                "_Descrizione) AND ((@IsNull_StatoEvasioneDefault = 1 AND [StatoEvasioneDefault] "& _ 
                "IS NULL) OR ([StatoEvasioneDefault] = @Original_StatoEvasioneDefault)) AND ((@Is"& _ 
                "Null_StatoDefault = 1 AND [StatoDefault] IS NULL) OR ([StatoDefault] = @Original"& _ 
                "_StatoDefault)) AND ((@IsNull_Magazzino1Default = 1 AND [Magazzino1Default] IS N"& _ 
                "ULL) OR ([Magazzino1Default] = @Original_Magazzino1Default)) AND ((@IsNull_Magaz"& _ 
                "zino2Default = 1 AND [Magazzino2Default] IS NULL) OR ([Magazzino2Default] = @Ori"& _ 
                "ginal_Magazzino2Default)) AND ((@IsNull_Causale1Default = 1 AND [Causale1Default"& _ 
                "] IS NULL) OR ([Causale1Default] = @Original_Causale1Default)) AND ((@IsNull_Cau"& _ 
                "sale2Default = 1 AND [Causale2Default] IS NULL) OR ([Causale2Default] = @Origina"& _ 
                "l_Causale2Default)) AND ((@IsNull_AnagraficaDefault = 1 AND [AnagraficaDefault] "& _ 
                "IS NULL) OR ([AnagraficaDefault] = @Original_AnagraficaDefault)) AND ([ImportLis"& _ 
                "tePrelievo] = @Original_ImportListePrelievo) AND ([ImportListeAcquisto] = @Origi"& _ 
                "nal_ImportListeAcquisto) AND ([ImportAltriDocumenti] = @Original_ImportAltriDocu"& _ 
                "menti) AND ([EvasioneDocumenti] = @Original_EvasioneDocumenti) AND ([ListaContro"& _ 
                "llo] = @Original_ListaControllo) AND ([ListaAllocazione] = @Original_ListaAlloca"& _ 
                "zione) AND ([FiltroAltriDocumenti] = @Original_FiltroAltriDocumenti) AND ([Lista"& _ 
                "MovimentiInterni] = @Original_ListaMovimentiInterni) AND ([ListaScostamenti] = @"& _ 
                "Original_ListaScostamenti) AND ([FiltroEvasioneDocumenti] = @Original_FiltroEvas"& _ 
                "ioneDocumenti) AND ([NoteObbligatorie] = @Original_NoteObbligatorie) AND ([Impor"& _ 
                "tMagazzini] = @Original_ImportMagazzini) AND ([FiltroMagazzini] = @Original_Filtr"& _ 
                "oMagazzini) AND ([ImportEvasi] = @Original_ImportEvasi) AND ([CausaleTrasporto] "& _ 
                "= @Original_CausaleTrasporto) AND ([Layout] = @Original_Layout) AND ([pagamento]"& _ 
                " = @Original_pagamento) AND ([sconto1] = @Original_sconto1) AND ([sconto2] = @Or"& _ 
                "iginal_sconto2) AND ([sconto3] = @Original_sconto3) AND ([sconto4] = @Original_s"& _ 
                "conto4) AND ([evadiQtaFattura] = @Original_evadiQtaFattura) AND ([UserIns] = @Or"& _ 
                "iginal_UserIns) AND ([DtaIns] = @Original_DtaIns) AND ((@IsNull_UserMod = 1 AND "& _ 
                "[UserMod] IS NULL) OR ([UserMod] = @Original_UserMod)) AND ((@IsNull_DtaMod = 1 "& _ 
                "AND [DtaMod] IS NULL) OR ([DtaMod] = @Original_DtaMod)))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codice", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codice", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descrizione", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descrizione", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StatoEvasioneDefault", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StatoEvasioneDefault", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StatoDefault", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StatoDefault", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Magazzino1Default", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Magazzino1Default", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Magazzino2Default", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Magazzino2Default", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Causale1Default", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Causale1Default", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Causale2Default", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Causale2Default", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AnagraficaDefault", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AnagraficaDefault", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ImportListePrelievo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImportListePrelievo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ImportListeAcquisto", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImportListeAcquisto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ImportAltriDocumenti", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImportAltriDocumenti", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EvasioneDocumenti", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EvasioneDocumenti", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ListaControllo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ListaControllo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ListaAllocazione", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ListaAllocazione", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FiltroAltriDocumenti", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FiltroAltriDocumenti", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ListaMovimentiInterni", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ListaMovimentiInterni", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ListaScostamenti", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ListaScostamenti", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FiltroEvasioneDocumenti", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FiltroEvasioneDocumenti", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NoteObbligatorie", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NoteObbligatorie", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ImportMagazzini", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImportMagazzini", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FiltroMagazzini", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FiltroMagazzini", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ImportEvasi", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImportEvasi", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CausaleTrasporto", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CausaleTrasporto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Layout", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Layout", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pagamento", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pagamento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@sconto1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 4, "sconto1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@sconto2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 4, "sconto2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@sconto3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 4, "sconto3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@sconto4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 4, "sconto4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@evadiQtaFattura", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "evadiQtaFattura", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UserIns", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UserIns", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DtaIns", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DtaIns", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UserMod", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UserMod", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DtaMod", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DtaMod", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codice", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codice", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descrizione", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descrizione", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_StatoEvasioneDefault", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StatoEvasioneDefault", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_StatoEvasioneDefault", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StatoEvasioneDefault", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_StatoDefault", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StatoDefault", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_StatoDefault", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StatoDefault", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Magazzino1Default", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Magazzino1Default", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Magazzino1Default", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Magazzino1Default", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Magazzino2Default", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Magazzino2Default", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Magazzino2Default", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Magazzino2Default", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Causale1Default", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Causale1Default", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Causale1Default", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Causale1Default", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Causale2Default", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Causale2Default", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Causale2Default", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Causale2Default", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_AnagraficaDefault", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AnagraficaDefault", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AnagraficaDefault", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AnagraficaDefault", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ImportListePrelievo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImportListePrelievo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ImportListeAcquisto", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImportListeAcquisto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ImportAltriDocumenti", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImportAltriDocumenti", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EvasioneDocumenti", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EvasioneDocumenti", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ListaControllo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ListaControllo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ListaAllocazione", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ListaAllocazione", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FiltroAltriDocumenti", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FiltroAltriDocumenti", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ListaMovimentiInterni", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ListaMovimentiInterni", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ListaScostamenti", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ListaScostamenti", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FiltroEvasioneDocumenti", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FiltroEvasioneDocumenti", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NoteObbligatorie", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NoteObbligatorie", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ImportMagazzini", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImportMagazzini", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FiltroMagazzini", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FiltroMagazzini", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ImportEvasi", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImportEvasi", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CausaleTrasporto", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CausaleTrasporto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Layout", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Layout", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_pagamento", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pagamento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_sconto1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 4, "sconto1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_sconto2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 4, "sconto2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_sconto3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 4, "sconto3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_sconto4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 4, "sconto4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_evadiQtaFattura", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "evadiQtaFattura", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UserIns", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UserIns", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DtaIns", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DtaIns", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_UserMod", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UserMod", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UserMod", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UserMod", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_DtaMod", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DtaMod", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DtaMod", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DtaMod", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection
            Me._connection.ConnectionString = My.MySettings.Default.ContactNet_ConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT * FROM dbo.TipoDocumento"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT AnagraficaDefault, Causale1Default, Causale2Default, CausaleTrasporto, Cod"& _ 
                "ice, Descrizione, DtaIns, DtaMod, EvasioneDocumenti, FiltroAltriDocumenti, Filtr"& _ 
                "oEvasioneDocumenti, FiltroMagazzini, ID, ImportAltriDocumenti, ImportEvasi, Impo"& _ 
                "rtListeAcquisto, ImportListePrelievo, ImportMagazzini, Layout, ListaAllocazione,"& _ 
                " ListaControllo, ListaMovimentiInterni, ListaScostamenti, Magazzino1Default, Mag"& _ 
                "azzino2Default, NoteObbligatorie, StatoDefault, StatoEvasioneDefault, UserIns, U"& _ 
                "serMod, evadiQtaFattura, pagamento, sconto1, sconto2, sconto3, sconto4 FROM TipoD"& _ 
                "ocumento WHERE (Codice = @Codice)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codice", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "Codice", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As ContactNetDS.TipoDocumentoDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As ContactNetDS.TipoDocumentoDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As ContactNetDS.TipoDocumentoDataTable = New ContactNetDS.TipoDocumentoDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByCodice(ByVal dataTable As ContactNetDS.TipoDocumentoDataTable, ByVal Codice As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (Codice Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Codice")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Codice,String)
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
        Public Overloads Overridable Function GetDataByCodice(ByVal Codice As String) As ContactNetDS.TipoDocumentoDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (Codice Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Codice")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Codice,String)
            End If
            Dim dataTable As ContactNetDS.TipoDocumentoDataTable = New ContactNetDS.TipoDocumentoDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As ContactNetDS.TipoDocumentoDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As ContactNetDS) As Integer
            Return Me.Adapter.Update(dataSet, "TipoDocumento")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_ID As System.Guid, ByVal Original_Codice As String, ByVal Original_Descrizione As String, ByVal Original_StatoEvasioneDefault As String, ByVal Original_StatoDefault As String, ByVal Original_Magazzino1Default As String, ByVal Original_Magazzino2Default As String, ByVal Original_Causale1Default As String, ByVal Original_Causale2Default As String, ByVal Original_AnagraficaDefault As String, ByVal Original_ImportListePrelievo As Boolean, ByVal Original_ImportListeAcquisto As Boolean, ByVal Original_ImportAltriDocumenti As Boolean, ByVal Original_EvasioneDocumenti As Boolean, ByVal Original_ListaControllo As Boolean, ByVal Original_ListaAllocazione As Boolean, ByVal Original_FiltroAltriDocumenti As String, ByVal Original_ListaMovimentiInterni As Boolean, ByVal Original_ListaScostamenti As Boolean, ByVal Original_FiltroEvasioneDocumenti As String, ByVal Original_NoteObbligatorie As Boolean, ByVal Original_ImportMagazzini As Boolean, ByVal Original_FiltroMagazzini As String, ByVal Original_ImportEvasi As Boolean, ByVal Original_CausaleTrasporto As String, ByVal Original_Layout As String, ByVal Original_pagamento As String, ByVal Original_sconto1 As Decimal, ByVal Original_sconto2 As Decimal, ByVal Original_sconto3 As Decimal, ByVal Original_sconto4 As Decimal, ByVal Original_evadiQtaFattura As Boolean, ByVal Original_UserIns As String, ByVal Original_DtaIns As Date, ByVal Original_UserMod As String, ByVal Original_DtaMod As Global.System.Nullable(Of Date)) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_ID,System.Guid)
            If (Original_Codice Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Codice")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Codice,String)
            End If
            If (Original_Descrizione Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descrizione")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Descrizione,String)
            End If
            If (Original_StatoEvasioneDefault Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_StatoEvasioneDefault,String)
            End If
            If (Original_StatoDefault Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_StatoDefault,String)
            End If
            If (Original_Magazzino1Default Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Magazzino1Default,String)
            End If
            If (Original_Magazzino2Default Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Magazzino2Default,String)
            End If
            If (Original_Causale1Default Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Causale1Default,String)
            End If
            If (Original_Causale2Default Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Causale2Default,String)
            End If
            If (Original_AnagraficaDefault Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_AnagraficaDefault,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_ImportListePrelievo,Boolean)
            Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_ImportListeAcquisto,Boolean)
            Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_ImportAltriDocumenti,Boolean)
            Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_EvasioneDocumenti,Boolean)
            Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_ListaControllo,Boolean)
            Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_ListaAllocazione,Boolean)
            If (Original_FiltroAltriDocumenti Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_FiltroAltriDocumenti")
            Else
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_FiltroAltriDocumenti,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_ListaMovimentiInterni,Boolean)
            Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_ListaScostamenti,Boolean)
            If (Original_FiltroEvasioneDocumenti Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_FiltroEvasioneDocumenti")
            Else
                Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_FiltroEvasioneDocumenti,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(27).Value = CType(Original_NoteObbligatorie,Boolean)
            Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_ImportMagazzini,Boolean)
            If (Original_FiltroMagazzini Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_FiltroMagazzini")
            Else
                Me.Adapter.DeleteCommand.Parameters(29).Value = CType(Original_FiltroMagazzini,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Original_ImportEvasi,Boolean)
            If (Original_CausaleTrasporto Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CausaleTrasporto")
            Else
                Me.Adapter.DeleteCommand.Parameters(31).Value = CType(Original_CausaleTrasporto,String)
            End If
            If (Original_Layout Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Layout")
            Else
                Me.Adapter.DeleteCommand.Parameters(32).Value = CType(Original_Layout,String)
            End If
            If (Original_pagamento Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_pagamento")
            Else
                Me.Adapter.DeleteCommand.Parameters(33).Value = CType(Original_pagamento,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(34).Value = CType(Original_sconto1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(35).Value = CType(Original_sconto2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(36).Value = CType(Original_sconto3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(37).Value = CType(Original_sconto4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(38).Value = CType(Original_evadiQtaFattura,Boolean)
            If (Original_UserIns Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_UserIns")
            Else
                Me.Adapter.DeleteCommand.Parameters(39).Value = CType(Original_UserIns,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(40).Value = CType(Original_DtaIns,Date)
            If (Original_UserMod Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(41).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(41).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(42).Value = CType(Original_UserMod,String)
            End If
            If (Original_DtaMod.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(43).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(44).Value = CType(Original_DtaMod.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(43).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(44).Value = Global.System.DBNull.Value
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal ID As System.Guid, ByVal Codice As String, ByVal Descrizione As String, ByVal StatoEvasioneDefault As String, ByVal StatoDefault As String, ByVal Magazzino1Default As String, ByVal Magazzino2Default As String, ByVal Causale1Default As String, ByVal Causale2Default As String, ByVal AnagraficaDefault As String, ByVal ImportListePrelievo As Boolean, ByVal ImportListeAcquisto As Boolean, ByVal ImportAltriDocumenti As Boolean, ByVal EvasioneDocumenti As Boolean, ByVal ListaControllo As Boolean, ByVal ListaAllocazione As Boolean, ByVal FiltroAltriDocumenti As String, ByVal ListaMovimentiInterni As Boolean, ByVal ListaScostamenti As Boolean, ByVal FiltroEvasioneDocumenti As String, ByVal NoteObbligatorie As Boolean, ByVal ImportMagazzini As Boolean, ByVal FiltroMagazzini As String, ByVal ImportEvasi As Boolean, ByVal CausaleTrasporto As String, ByVal Layout As String, ByVal pagamento As String, ByVal sconto1 As Decimal, ByVal sconto2 As Decimal, ByVal sconto3 As Decimal, ByVal sconto4 As Decimal, ByVal evadiQtaFattura As Boolean, ByVal UserIns As String, ByVal DtaIns As Date, ByVal UserMod As String, ByVal DtaMod As Global.System.Nullable(Of Date)) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(ID,System.Guid)
            If (Codice Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Codice")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Codice,String)
            End If
            If (Descrizione Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descrizione")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Descrizione,String)
            End If
            If (StatoEvasioneDefault Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(StatoEvasioneDefault,String)
            End If
            If (StatoDefault Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(StatoDefault,String)
            End If
            If (Magazzino1Default Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Magazzino1Default,String)
            End If
            If (Magazzino2Default Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Magazzino2Default,String)
            End If
            If (Causale1Default Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Causale1Default,String)
            End If
            If (Causale2Default Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Causale2Default,String)
            End If
            If (AnagraficaDefault Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(AnagraficaDefault,String)
            End If
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(ImportListePrelievo,Boolean)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(ImportListeAcquisto,Boolean)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(ImportAltriDocumenti,Boolean)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(EvasioneDocumenti,Boolean)
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(ListaControllo,Boolean)
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(ListaAllocazione,Boolean)
            If (FiltroAltriDocumenti Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FiltroAltriDocumenti")
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(FiltroAltriDocumenti,String)
            End If
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(ListaMovimentiInterni,Boolean)
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(ListaScostamenti,Boolean)
            If (FiltroEvasioneDocumenti Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FiltroEvasioneDocumenti")
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(FiltroEvasioneDocumenti,String)
            End If
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(NoteObbligatorie,Boolean)
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(ImportMagazzini,Boolean)
            If (FiltroMagazzini Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FiltroMagazzini")
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(FiltroMagazzini,String)
            End If
            Me.Adapter.InsertCommand.Parameters(23).Value = CType(ImportEvasi,Boolean)
            If (CausaleTrasporto Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CausaleTrasporto")
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(CausaleTrasporto,String)
            End If
            If (Layout Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Layout")
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(Layout,String)
            End If
            If (pagamento Is Nothing) Then
                Throw New Global.System.ArgumentNullException("pagamento")
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(pagamento,String)
            End If
            Me.Adapter.InsertCommand.Parameters(27).Value = CType(sconto1,Decimal)
            Me.Adapter.InsertCommand.Parameters(28).Value = CType(sconto2,Decimal)
            Me.Adapter.InsertCommand.Parameters(29).Value = CType(sconto3,Decimal)
            Me.Adapter.InsertCommand.Parameters(30).Value = CType(sconto4,Decimal)
            Me.Adapter.InsertCommand.Parameters(31).Value = CType(evadiQtaFattura,Boolean)
            If (UserIns Is Nothing) Then
                Throw New Global.System.ArgumentNullException("UserIns")
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(UserIns,String)
            End If
            Me.Adapter.InsertCommand.Parameters(33).Value = CType(DtaIns,Date)
            If (UserMod Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(UserMod,String)
            End If
            If (DtaMod.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(DtaMod.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal ID As System.Guid, ByVal Codice As String, ByVal Descrizione As String, ByVal StatoEvasioneDefault As String, ByVal StatoDefault As String, ByVal Magazzino1Default As String, ByVal Magazzino2Default As String, ByVal Causale1Default As String, ByVal Causale2Default As String, ByVal AnagraficaDefault As String, ByVal ImportListePrelievo As Boolean, ByVal ImportListeAcquisto As Boolean, ByVal ImportAltriDocumenti As Boolean, ByVal EvasioneDocumenti As Boolean, ByVal ListaControllo As Boolean, ByVal ListaAllocazione As Boolean, ByVal FiltroAltriDocumenti As String, ByVal ListaMovimentiInterni As Boolean, ByVal ListaScostamenti As Boolean, ByVal FiltroEvasioneDocumenti As String, ByVal NoteObbligatorie As Boolean, ByVal ImportMagazzini As Boolean, ByVal FiltroMagazzini As String, ByVal ImportEvasi As Boolean, ByVal CausaleTrasporto As String, ByVal Layout As String, ByVal pagamento As String, ByVal sconto1 As Decimal, ByVal sconto2 As Decimal, ByVal sconto3 As Decimal, ByVal sconto4 As Decimal, ByVal evadiQtaFattura As Boolean, ByVal UserIns As String, ByVal DtaIns As Date, ByVal UserMod As String, ByVal DtaMod As Global.System.Nullable(Of Date), ByVal Original_ID As System.Guid, ByVal Original_Codice As String, ByVal Original_Descrizione As String, ByVal Original_StatoEvasioneDefault As String, ByVal Original_StatoDefault As String, ByVal Original_Magazzino1Default As String, ByVal Original_Magazzino2Default As String, ByVal Original_Causale1Default As String, ByVal Original_Causale2Default As String, ByVal Original_AnagraficaDefault As String, ByVal Original_ImportListePrelievo As Boolean, ByVal Original_ImportListeAcquisto As Boolean, ByVal Original_ImportAltriDocumenti As Boolean, ByVal Original_EvasioneDocumenti As Boolean, ByVal Original_ListaControllo As Boolean, ByVal Original_ListaAllocazione As Boolean, ByVal Original_FiltroAltriDocumenti As String, ByVal Original_ListaMovimentiInterni As Boolean, ByVal Original_ListaScostamenti As Boolean, ByVal Original_FiltroEvasioneDocumenti As String, ByVal Original_NoteObbligatorie As Boolean, ByVal Original_ImportMagazzini As Boolean, ByVal Original_FiltroMagazzini As String, ByVal Original_ImportEvasi As Boolean, ByVal Original_CausaleTrasporto As String, ByVal Original_Layout As String, ByVal Original_pagamento As String, ByVal Original_sconto1 As Decimal, ByVal Original_sconto2 As Decimal, ByVal Original_sconto3 As Decimal, ByVal Original_sconto4 As Decimal, ByVal Original_evadiQtaFattura As Boolean, ByVal Original_UserIns As String, ByVal Original_DtaIns As Date, ByVal Original_UserMod As String, ByVal Original_DtaMod As Global.System.Nullable(Of Date)) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(ID,System.Guid)
            If (Codice Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Codice")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Codice,String)
            End If
            If (Descrizione Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descrizione")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Descrizione,String)
            End If
            If (StatoEvasioneDefault Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(StatoEvasioneDefault,String)
            End If
            If (StatoDefault Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(StatoDefault,String)
            End If
            If (Magazzino1Default Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Magazzino1Default,String)
            End If
            If (Magazzino2Default Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Magazzino2Default,String)
            End If
            If (Causale1Default Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Causale1Default,String)
            End If
            If (Causale2Default Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Causale2Default,String)
            End If
            If (AnagraficaDefault Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(AnagraficaDefault,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(ImportListePrelievo,Boolean)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(ImportListeAcquisto,Boolean)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(ImportAltriDocumenti,Boolean)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(EvasioneDocumenti,Boolean)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(ListaControllo,Boolean)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(ListaAllocazione,Boolean)
            If (FiltroAltriDocumenti Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FiltroAltriDocumenti")
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(FiltroAltriDocumenti,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(ListaMovimentiInterni,Boolean)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(ListaScostamenti,Boolean)
            If (FiltroEvasioneDocumenti Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FiltroEvasioneDocumenti")
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(FiltroEvasioneDocumenti,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(NoteObbligatorie,Boolean)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(ImportMagazzini,Boolean)
            If (FiltroMagazzini Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FiltroMagazzini")
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(FiltroMagazzini,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(ImportEvasi,Boolean)
            If (CausaleTrasporto Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CausaleTrasporto")
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(CausaleTrasporto,String)
            End If
            If (Layout Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Layout")
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Layout,String)
            End If
            If (pagamento Is Nothing) Then
                Throw New Global.System.ArgumentNullException("pagamento")
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(pagamento,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(sconto1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(sconto2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(sconto3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(sconto4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(evadiQtaFattura,Boolean)
            If (UserIns Is Nothing) Then
                Throw New Global.System.ArgumentNullException("UserIns")
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(UserIns,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(DtaIns,Date)
            If (UserMod Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(UserMod,String)
            End If
            If (DtaMod.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(DtaMod.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Original_ID,System.Guid)
            If (Original_Codice Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Codice")
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Original_Codice,String)
            End If
            If (Original_Descrizione Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descrizione")
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Original_Descrizione,String)
            End If
            If (Original_StatoEvasioneDefault Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Original_StatoEvasioneDefault,String)
            End If
            If (Original_StatoDefault Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Original_StatoDefault,String)
            End If
            If (Original_Magazzino1Default Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Original_Magazzino1Default,String)
            End If
            If (Original_Magazzino2Default Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Original_Magazzino2Default,String)
            End If
            If (Original_Causale1Default Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Original_Causale1Default,String)
            End If
            If (Original_Causale2Default Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Original_Causale2Default,String)
            End If
            If (Original_AnagraficaDefault Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Original_AnagraficaDefault,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Original_ImportListePrelievo,Boolean)
            Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Original_ImportListeAcquisto,Boolean)
            Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Original_ImportAltriDocumenti,Boolean)
            Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Original_EvasioneDocumenti,Boolean)
            Me.Adapter.UpdateCommand.Parameters(57).Value = CType(Original_ListaControllo,Boolean)
            Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Original_ListaAllocazione,Boolean)
            If (Original_FiltroAltriDocumenti Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_FiltroAltriDocumenti")
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(Original_FiltroAltriDocumenti,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Original_ListaMovimentiInterni,Boolean)
            Me.Adapter.UpdateCommand.Parameters(61).Value = CType(Original_ListaScostamenti,Boolean)
            If (Original_FiltroEvasioneDocumenti Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_FiltroEvasioneDocumenti")
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Original_FiltroEvasioneDocumenti,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(63).Value = CType(Original_NoteObbligatorie,Boolean)
            Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Original_ImportMagazzini,Boolean)
            If (Original_FiltroMagazzini Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_FiltroMagazzini")
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(Original_FiltroMagazzini,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Original_ImportEvasi,Boolean)
            If (Original_CausaleTrasporto Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CausaleTrasporto")
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(Original_CausaleTrasporto,String)
            End If
            If (Original_Layout Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Layout")
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Original_Layout,String)
            End If
            If (Original_pagamento Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_pagamento")
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(Original_pagamento,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Original_sconto1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(71).Value = CType(Original_sconto2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Original_sconto3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(73).Value = CType(Original_sconto4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Original_evadiQtaFattura,Boolean)
            If (Original_UserIns Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_UserIns")
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(Original_UserIns,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Original_DtaIns,Date)
            If (Original_UserMod Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Original_UserMod,String)
            End If
            If (Original_DtaMod.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Original_DtaMod.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal ID As System.Guid, ByVal Descrizione As String, ByVal StatoEvasioneDefault As String, ByVal StatoDefault As String, ByVal Magazzino1Default As String, ByVal Magazzino2Default As String, ByVal Causale1Default As String, ByVal Causale2Default As String, ByVal AnagraficaDefault As String, ByVal ImportListePrelievo As Boolean, ByVal ImportListeAcquisto As Boolean, ByVal ImportAltriDocumenti As Boolean, ByVal EvasioneDocumenti As Boolean, ByVal ListaControllo As Boolean, ByVal ListaAllocazione As Boolean, ByVal FiltroAltriDocumenti As String, ByVal ListaMovimentiInterni As Boolean, ByVal ListaScostamenti As Boolean, ByVal FiltroEvasioneDocumenti As String, ByVal NoteObbligatorie As Boolean, ByVal ImportMagazzini As Boolean, ByVal FiltroMagazzini As String, ByVal ImportEvasi As Boolean, ByVal CausaleTrasporto As String, ByVal Layout As String, ByVal pagamento As String, ByVal sconto1 As Decimal, ByVal sconto2 As Decimal, ByVal sconto3 As Decimal, ByVal sconto4 As Decimal, ByVal evadiQtaFattura As Boolean, ByVal UserIns As String, ByVal DtaIns As Date, ByVal UserMod As String, ByVal DtaMod As Global.System.Nullable(Of Date), ByVal Original_ID As System.Guid, ByVal Original_Codice As String, ByVal Original_Descrizione As String, ByVal Original_StatoEvasioneDefault As String, ByVal Original_StatoDefault As String, ByVal Original_Magazzino1Default As String, ByVal Original_Magazzino2Default As String, ByVal Original_Causale1Default As String, ByVal Original_Causale2Default As String, ByVal Original_AnagraficaDefault As String, ByVal Original_ImportListePrelievo As Boolean, ByVal Original_ImportListeAcquisto As Boolean, ByVal Original_ImportAltriDocumenti As Boolean, ByVal Original_EvasioneDocumenti As Boolean, ByVal Original_ListaControllo As Boolean, ByVal Original_ListaAllocazione As Boolean, ByVal Original_FiltroAltriDocumenti As String, ByVal Original_ListaMovimentiInterni As Boolean, ByVal Original_ListaScostamenti As Boolean, ByVal Original_FiltroEvasioneDocumenti As String, ByVal Original_NoteObbligatorie As Boolean, ByVal Original_ImportMagazzini As Boolean, ByVal Original_FiltroMagazzini As String, ByVal Original_ImportEvasi As Boolean, ByVal Original_CausaleTrasporto As String, ByVal Original_Layout As String, ByVal Original_pagamento As String, ByVal Original_sconto1 As Decimal, ByVal Original_sconto2 As Decimal, ByVal Original_sconto3 As Decimal, ByVal Original_sconto4 As Decimal, ByVal Original_evadiQtaFattura As Boolean, ByVal Original_UserIns As String, ByVal Original_DtaIns As Date, ByVal Original_UserMod As String, ByVal Original_DtaMod As Global.System.Nullable(Of Date)) As Integer
            Return Me.Update(ID, Original_Codice, Descrizione, StatoEvasioneDefault, StatoDefault, Magazzino1Default, Magazzino2Default, Causale1Default, Causale2Default, AnagraficaDefault, ImportListePrelievo, ImportListeAcquisto, ImportAltriDocumenti, EvasioneDocumenti, ListaControllo, ListaAllocazione, FiltroAltriDocumenti, ListaMovimentiInterni, ListaScostamenti, FiltroEvasioneDocumenti, NoteObbligatorie, ImportMagazzini, FiltroMagazzini, ImportEvasi, CausaleTrasporto, Layout, pagamento, sconto1, sconto2, sconto3, sconto4, evadiQtaFattura, UserIns, DtaIns, UserMod, DtaMod, Original_ID, Original_Codice, Original_Descrizione, Original_StatoEvasioneDefault, Original_StatoDefault, Original_Magazzino1Default, Original_Magazzino2Default, Original_Causale1Default, Original_Causale2Default, Original_AnagraficaDefault, Original_ImportListePrelievo, Original_ImportListeAcquisto, Original_ImportAltriDocumenti, Original_EvasioneDocumenti, Original_ListaControllo, Original_ListaAllocazione, Original_FiltroAltriDocumenti, Original_ListaMovimentiInterni, Original_ListaScostamenti, Original_FiltroEvasioneDocumenti, Original_NoteObbligatorie, Original_ImportMagazzini, Original_FiltroMagazzini, Original_ImportEvasi, Original_CausaleTrasporto, Original_Layout, Original_pagamento, Original_sconto1, Original_sconto2, Original_sconto3, Original_sconto4, Original_evadiQtaFattura, Original_UserIns, Original_DtaIns, Original_UserMod, Original_DtaMod)
        End Function
    End Class
    
End Namespace
