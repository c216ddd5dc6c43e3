Option Strict Off
Option Explicit On

Namespace ContactNet.ContactNetDSTableAdapters
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Public Class PackageTableAdapter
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
            tableMapping.DataSetTable = "Package"
            tableMapping.ColumnMappings.Add("ID", "ID")
            tableMapping.ColumnMappings.Add("Codice", "Codice")
            tableMapping.ColumnMappings.Add("Descrizione", "Descrizione")
            tableMapping.ColumnMappings.Add("QtaTaglia1", "QtaTaglia1")
            tableMapping.ColumnMappings.Add("QtaTaglia2", "QtaTaglia2")
            tableMapping.ColumnMappings.Add("QtaTaglia3", "QtaTaglia3")
            tableMapping.ColumnMappings.Add("QtaTaglia4", "QtaTaglia4")
            tableMapping.ColumnMappings.Add("QtaTaglia5", "QtaTaglia5")
            tableMapping.ColumnMappings.Add("QtaTaglia6", "QtaTaglia6")
            tableMapping.ColumnMappings.Add("QtaTaglia7", "QtaTaglia7")
            tableMapping.ColumnMappings.Add("QtaTaglia8", "QtaTaglia8")
            tableMapping.ColumnMappings.Add("QtaTaglia9", "QtaTaglia9")
            tableMapping.ColumnMappings.Add("QtaTaglia10", "QtaTaglia10")
            tableMapping.ColumnMappings.Add("QtaTaglia11", "QtaTaglia11")
            tableMapping.ColumnMappings.Add("QtaTaglia12", "QtaTaglia12")
            tableMapping.ColumnMappings.Add("QtaTaglia13", "QtaTaglia13")
            tableMapping.ColumnMappings.Add("QtaTaglia14", "QtaTaglia14")
            tableMapping.ColumnMappings.Add("QtaTaglia15", "QtaTaglia15")
            tableMapping.ColumnMappings.Add("QtaTaglia16", "QtaTaglia16")
            tableMapping.ColumnMappings.Add("QtaTaglia17", "QtaTaglia17")
            tableMapping.ColumnMappings.Add("QtaTaglia18", "QtaTaglia18")
            tableMapping.ColumnMappings.Add("QtaTaglia19", "QtaTaglia19")
            tableMapping.ColumnMappings.Add("QtaTaglia20", "QtaTaglia20")
            tableMapping.ColumnMappings.Add("QtaTaglia21", "QtaTaglia21")
            tableMapping.ColumnMappings.Add("QtaTaglia22", "QtaTaglia22")
            tableMapping.ColumnMappings.Add("QtaTaglia23", "QtaTaglia23")
            tableMapping.ColumnMappings.Add("QtaTaglia24", "QtaTaglia24")
            tableMapping.ColumnMappings.Add("QtaTaglia25", "QtaTaglia25")
            tableMapping.ColumnMappings.Add("QtaTaglia26", "QtaTaglia26")
            tableMapping.ColumnMappings.Add("QtaTaglia27", "QtaTaglia27")
            tableMapping.ColumnMappings.Add("QtaTaglia28", "QtaTaglia28")
            tableMapping.ColumnMappings.Add("QtaTaglia29", "QtaTaglia29")
            tableMapping.ColumnMappings.Add("QtaTaglia30", "QtaTaglia30")
            tableMapping.ColumnMappings.Add("CodiceSetTaglie", "CodiceSetTaglie")
            tableMapping.ColumnMappings.Add("DtaIns", "DtaIns")
            tableMapping.ColumnMappings.Add("DtaMod", "DtaMod")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Package] WHERE (([ID] = @Original_ID) AND ([Codice] = @Original_Codi"& _ 
                "ce) AND ((@IsNull_Descrizione = 1 AND [Descrizione] IS NULL) OR ([Descrizione] ="& _ 
                " @Original_Descrizione)) AND ((@IsNull_QtaTaglia1 = 1 AND [QtaTaglia1] IS NULL) "& _ 
                "OR ([QtaTaglia1] = @Original_QtaTaglia1)) AND ((@IsNull_QtaTaglia2 = 1 AND [QtaT"& _ 
                "aglia2] IS NULL) OR ([QtaTaglia2] = @Original_QtaTaglia2)) AND ((@IsNull_QtaTagl"& _ 
                "ia3 = 1 AND [QtaTaglia3] IS NULL) OR ([QtaTaglia3] = @Original_QtaTaglia3)) AND "& _ 
                "((@IsNull_QtaTaglia4 = 1 AND [QtaTaglia4] IS NULL) OR ([QtaTaglia4] = @Original_"& _ 
                "QtaTaglia4)) AND ((@IsNull_QtaTaglia5 = 1 AND [QtaTaglia5] IS NULL) OR ([QtaTagl"& _ 
                "ia5] = @Original_QtaTaglia5)) AND ((@IsNull_QtaTaglia6 = 1 AND [QtaTaglia6] IS N"& _ 
                "ULL) OR ([QtaTaglia6] = @Original_QtaTaglia6)) AND ((@IsNull_QtaTaglia7 = 1 AND "& _ 
                "[QtaTaglia7] IS NULL) OR ([QtaTaglia7] = @Original_QtaTaglia7)) AND ((@IsNull_Qt"& _ 
                "aTaglia8 = 1 AND [QtaTaglia8] IS NULL) OR ([QtaTaglia8] = @Original_QtaTaglia8))"& _ 
                " AND ((@IsNull_QtaTaglia9 = 1 AND [QtaTaglia9] IS NULL) OR ([QtaTaglia9] = @Orig"& _ 
                "inal_QtaTaglia9)) AND ((@IsNull_QtaTaglia10 = 1 AND [QtaTaglia10] IS NULL) OR (["& _ 
                "QtaTaglia10] = @Original_QtaTaglia10)) AND ((@IsNull_QtaTaglia11 = 1 AND [QtaTag"& _ 
                "lia11] IS NULL) OR ([QtaTaglia11] = @Original_QtaTaglia11)) AND ((@IsNull_QtaTagl"& _ 
                "ia12 = 1 AND [QtaTaglia12] IS NULL) OR ([QtaTaglia12] = @Original_QtaTaglia12)) "& _ 
                "AND ((@IsNull_QtaTaglia13 = 1 AND [QtaTaglia13] IS NULL) OR ([QtaTaglia13] = @Or"& _ 
                "iginal_QtaTaglia13)) AND ((@IsNull_QtaTaglia14 = 1 AND [QtaTaglia14] IS NULL) OR"& _ 
                " ([QtaTaglia14] = @Original_QtaTaglia14)) AND ((@IsNull_QtaTaglia15 = 1 AND [Qta"& _ 
                "Taglia15] IS NULL) OR ([QtaTaglia15] = @Original_QtaTaglia15)) AND ((@IsNull_Qta"& _ 
                "Taglia16 = 1 AND [QtaTaglia16] IS NULL) OR ([QtaTaglia16] = @Original_QtaTaglia1"& _ 
                "6)) AND ((@IsNull_QtaTaglia17 = 1 AND [QtaTaglia17] IS NULL) OR ([QtaTaglia17] ="& _ 
                " @Original_QtaTaglia17)) AND ((@IsNull_QtaTaglia18 = 1 AND [QtaTaglia18] IS NULL"& _ 
                ") OR ([QtaTaglia18] = @Original_QtaTaglia18)) AND ((@IsNull_QtaTaglia19 = 1 AND "& _ 
                "[QtaTaglia19] IS NULL) OR ([QtaTaglia19] = @Original_QtaTaglia19)) AND ((@IsNull"& _ 
                "_QtaTaglia20 = 1 AND [QtaTaglia20] IS NULL) OR ([QtaTaglia20] = @Original_QtaTag"& _ 
                "lia20)) AND ((@IsNull_QtaTaglia21 = 1 AND [QtaTaglia21] IS NULL) OR ([QtaTaglia2"& _ 
                "1] = @Original_QtaTaglia21)) AND ((@IsNull_QtaTaglia22 = 1 AND [QtaTaglia22] IS "& _ 
                "NULL) OR ([QtaTaglia22] = @Original_QtaTaglia22)) AND ((@IsNull_QtaTaglia23 = 1 "& _ 
                "AND [QtaTaglia23] IS NULL) OR ([QtaTaglia23] = @Original_QtaTaglia23)) AND ((@Is"& _ 
                "Null_QtaTaglia24 = 1 AND [QtaTaglia24] IS NULL) OR ([QtaTaglia24] = @Original_Qt"& _ 
                "aTaglia24)) AND ((@IsNull_QtaTaglia25 = 1 AND [QtaTaglia25] IS NULL) OR ([QtaTag"& _ 
                "lia25] = @Original_QtaTaglia25)) AND ((@IsNull_QtaTaglia26 = 1 AND [QtaTaglia26]"& _ 
                " IS NULL) OR ([QtaTaglia26] = @Original_QtaTaglia26)) AND ((@IsNull_QtaTaglia27 "& _ 
                "= 1 AND [QtaTaglia27] IS NULL) OR ([QtaTaglia27] = @Original_QtaTaglia27)) AND ("& _ 
                "(@IsNull_QtaTaglia28 = 1 AND [QtaTaglia28] IS NULL) OR ([QtaTaglia28] = @Origina"& _ 
                "l_QtaTaglia28)) AND ((@IsNull_QtaTaglia29 = 1 AND [QtaTaglia29] IS NULL) OR ([Qt"& _ 
                "aTaglia29] = @Original_QtaTaglia29)) AND ((@IsNull_QtaTaglia30 = 1 AND [QtaTagli"& _ 
                "a30] IS NULL) OR ([QtaTaglia30] = @Original_QtaTaglia30)) AND ((@IsNull_CodiceSe"& _ 
                "tTaglie = 1 AND [CodiceSetTaglie] IS NULL) OR ([CodiceSetTaglie] = @Original_Cod"& _ 
                "iceSetTaglie)) AND ([DtaIns] = @Original_DtaIns) AND ((@IsNull_DtaMod = 1 AND [D"& _ 
                "taMod] IS NULL) OR ([DtaMod] = @Original_DtaMod)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codice", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codice", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Descrizione", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descrizione", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descrizione", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descrizione", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_QtaTaglia1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia1", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_QtaTaglia1", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_QtaTaglia2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia2", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_QtaTaglia2", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_QtaTaglia3", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia3", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_QtaTaglia3", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_QtaTaglia4", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia4", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_QtaTaglia4", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_QtaTaglia5", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia5", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_QtaTaglia5", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_QtaTaglia6", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia6", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_QtaTaglia6", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_QtaTaglia7", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia7", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_QtaTaglia7", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia7", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_QtaTaglia8", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia8", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_QtaTaglia8", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia8", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_QtaTaglia9", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia9", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_QtaTaglia9", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia9", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_QtaTaglia10", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia10", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_QtaTaglia10", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia10", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_QtaTaglia11", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia11", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_QtaTaglia11", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia11", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_QtaTaglia12", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia12", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_QtaTaglia12", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia12", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_QtaTaglia13", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia13", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_QtaTaglia13", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia13", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_QtaTaglia14", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia14", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_QtaTaglia14", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia14", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_QtaTaglia15", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia15", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_QtaTaglia15", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia15", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_QtaTaglia16", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia16", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_QtaTaglia16", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia16", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_QtaTaglia17", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia17", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_QtaTaglia17", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia17", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_QtaTaglia18", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia18", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_QtaTaglia18", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia18", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_QtaTaglia19", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia19", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_QtaTaglia19", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia19", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_QtaTaglia20", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia20", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_QtaTaglia20", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia20", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_QtaTaglia21", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia21", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_QtaTaglia21", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia21", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_QtaTaglia22", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia22", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_QtaTaglia22", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia22", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_QtaTaglia23", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia23", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_QtaTaglia23", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia23", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_QtaTaglia24", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia24", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_QtaTaglia24", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia24", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_QtaTaglia25", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia25", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_QtaTaglia25", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia25", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_QtaTaglia26", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia26", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_QtaTaglia26", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia26", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_QtaTaglia27", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia27", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_QtaTaglia27", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia27", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_QtaTaglia28", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia28", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_QtaTaglia28", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia28", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_QtaTaglia29", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia29", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_QtaTaglia29", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia29", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_QtaTaglia30", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia30", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_QtaTaglia30", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia30", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CodiceSetTaglie", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodiceSetTaglie", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodiceSetTaglie", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodiceSetTaglie", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DtaIns", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DtaIns", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_DtaMod", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DtaMod", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DtaMod", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DtaMod", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Package] ([ID], [Codice], [Descrizione], [QtaTaglia1], [QtaTaglia2],"& _ 
                " [QtaTaglia3], [QtaTaglia4], [QtaTaglia5], [QtaTaglia6], [QtaTaglia7], [QtaTaglia"& _ 
                "8], [QtaTaglia9], [QtaTaglia10], [QtaTaglia11], [QtaTaglia12], [QtaTaglia13], [Q"& _ 
                "taTaglia14], [QtaTaglia15], [QtaTaglia16], [QtaTaglia17], [QtaTaglia18], [QtaTag"& _ 
                "lia19], [QtaTaglia20], [QtaTaglia21], [QtaTaglia22], [QtaTaglia23], [QtaTaglia24"& _ 
                "], [QtaTaglia25], [QtaTaglia26], [QtaTaglia27], [QtaTaglia28], [QtaTaglia29], [Q"& _ 
                "taTaglia30], [CodiceSetTaglie], [DtaIns], [DtaMod]) VALUES (@ID, @Codice, @Descr"& _ 
                "izione, @QtaTaglia1, @QtaTaglia2, @QtaTaglia3, @QtaTaglia4, @QtaTaglia5, @QtaTag"& _ 
                "lia6, @QtaTaglia7, @QtaTaglia8, @QtaTaglia9, @QtaTaglia10, @QtaTaglia11, @QtaTag"& _ 
                "lia12, @QtaTaglia13, @QtaTaglia14, @QtaTaglia15, @QtaTaglia16, @QtaTaglia17, @Qt"& _ 
                "aTaglia18, @QtaTaglia19, @QtaTaglia20, @QtaTaglia21, @QtaTaglia22, @QtaTaglia23,"& _ 
                " @QtaTaglia24, @QtaTaglia25, @QtaTaglia26, @QtaTaglia27, @QtaTaglia28, @QtaTagli"& _ 
                "a29, @QtaTaglia30, @CodiceSetTaglie, @DtaIns, @DtaMod);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT ID, Codice, Descrizione, Qt"& _ 
                "aTaglia1, QtaTaglia2, QtaTaglia3, QtaTaglia4, QtaTaglia5, QtaTaglia6, QtaTaglia7"& _ 
                ", QtaTaglia8, QtaTaglia9, QtaTaglia10, QtaTaglia11, QtaTaglia12, QtaTaglia13, Qta"& _ 
                "Taglia14, QtaTaglia15, QtaTaglia16, QtaTaglia17, QtaTaglia18, QtaTaglia19, QtaTag"& _ 
                "lia20, QtaTaglia21, QtaTaglia22, QtaTaglia23, QtaTaglia24, QtaTaglia25, QtaTaglia"& _ 
                "26, QtaTaglia27, QtaTaglia28, QtaTaglia29, QtaTaglia30, CodiceSetTaglie, DtaIns, "& _ 
                "DtaMod FROM Package WHERE (ID = @ID)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codice", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codice", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descrizione", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descrizione", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QtaTaglia1", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QtaTaglia2", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QtaTaglia3", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QtaTaglia4", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QtaTaglia5", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QtaTaglia6", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QtaTaglia7", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QtaTaglia8", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QtaTaglia9", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QtaTaglia10", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia10", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QtaTaglia11", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia11", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QtaTaglia12", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia12", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QtaTaglia13", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia13", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QtaTaglia14", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia14", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QtaTaglia15", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia15", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QtaTaglia16", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia16", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QtaTaglia17", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia17", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QtaTaglia18", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia18", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QtaTaglia19", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia19", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QtaTaglia20", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia20", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QtaTaglia21", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia21", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QtaTaglia22", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia22", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QtaTaglia23", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia23", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QtaTaglia24", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia24", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QtaTaglia25", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia25", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QtaTaglia26", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia26", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QtaTaglia27", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia27", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QtaTaglia28", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia28", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QtaTaglia29", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia29", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QtaTaglia30", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia30", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodiceSetTaglie", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodiceSetTaglie", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DtaIns", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DtaIns", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DtaMod", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DtaMod", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Package] SET [ID] = @ID, [Codice] = @Codice, [Descrizione] = @Descrizione"& _ 
                ", [QtaTaglia1] = @QtaTaglia1, [QtaTaglia2] = @QtaTaglia2, [QtaTaglia3] = @QtaTag"& _ 
                "lia3, [QtaTaglia4] = @QtaTaglia4, [QtaTaglia5] = @QtaTaglia5, [QtaTaglia6] = @Qt"& _ 
                "aTaglia6, [QtaTaglia7] = @QtaTaglia7, [QtaTaglia8] = @QtaTaglia8, [QtaTaglia9] = "& _ 
                "@QtaTaglia9, [QtaTaglia10] = @QtaTaglia10, [QtaTaglia11] = @QtaTaglia11, [QtaTagl"& _ 
                "ia12] = @QtaTaglia12, [QtaTaglia13] = @QtaTaglia13, [QtaTaglia14] = @QtaTaglia14"& _ 
                ", [QtaTaglia15] = @QtaTaglia15, [QtaTaglia16] = @QtaTaglia16, [QtaTaglia17] = @Qt"& _ 
                "aTaglia17, [QtaTaglia18] = @QtaTaglia18, [QtaTaglia19] = @QtaTaglia19, [QtaTaglia"& _ 
                "20] = @QtaTaglia20, [QtaTaglia21] = @QtaTaglia21, [QtaTaglia22] = @QtaTaglia22, ["& _ 
                "QtaTaglia23] = @QtaTaglia23, [QtaTaglia24] = @QtaTaglia24, [QtaTaglia25] = @QtaTa"& _ 
                "glia25, [QtaTaglia26] = @QtaTaglia26, [QtaTaglia27] = @QtaTaglia27, [QtaTaglia28]"& _ 
                " = @QtaTaglia28, [QtaTaglia29] = @QtaTaglia29, [QtaTaglia30] = @QtaTaglia30, [Cod"& _ 
                "iceSetTaglie] = @CodiceSetTaglie, [DtaIns] = @DtaIns, [DtaMod] = @DtaMod WHERE ("& _ 
                "([ID] = @Original_ID) AND ([Codice] = @Original_Codice) AND ((@IsNull_Descrizione"& _ 
                " = 1 AND [Descrizione] IS NULL) OR ([Descrizione] = @Original_Descrizione)) AND ("& _ 
                "(@IsNull_QtaTaglia1 = 1 AND [QtaTaglia1] IS NULL) OR ([QtaTaglia1] = @Original_Q"& _ 
                "taTaglia1)) AND ((@IsNull_QtaTaglia2 = 1 AND [QtaTaglia2] IS NULL) OR ([QtaTagli"& _ 
                "a2] = @Original_QtaTaglia2)) AND ((@IsNull_QtaTaglia3 = 1 AND [QtaTaglia3] IS NUL"& _ 
                "L) OR ([QtaTaglia3] = @Original_QtaTaglia3)) AND ((@IsNull_QtaTaglia4 = 1 AND [Qt"& _ 
                "aTaglia4] IS NULL) OR ([QtaTaglia4] = @Original_QtaTaglia4)) AND ((@IsNull_QtaTa"& _ 
                "glia5 = 1 AND [QtaTaglia5] IS NULL) OR ([QtaTaglia5] = @Original_QtaTaglia5)) AN"& _ 
                "D ((@IsNull_QtaTaglia6 = 1 AND [QtaTaglia6] IS NULL) OR ([QtaTaglia6] = @Origina"& _ 
                "l_QtaTaglia6)) AND ((@IsNull_QtaTaglia7 = 1 AND [QtaTaglia7] IS NULL) OR ([QtaTa"& _ 
                "glia7] = @Original_QtaTaglia7)) AND ((@IsNull_QtaTaglia8 = 1 AND [QtaTaglia8] IS"& _ 
                " NULL) OR ([QtaTaglia8] = @Original_QtaTaglia8)) AND ((@IsNull_QtaTaglia9 = 1 AN"& _ 
                "D [QtaTaglia9] IS NULL) OR ([QtaTaglia9] = @Original_QtaTaglia9)) AND ((@IsNull_"& _ 
                "QtaTaglia10 = 1 AND [QtaTaglia10] IS NULL) OR ([QtaTaglia10] = @Original_QtaTagl"& _ 
                "ia10)) AND ((@IsNull_QtaTaglia11 = 1 AND [QtaTaglia11] IS NULL) OR ([QtaTaglia11"& _ 
                "] = @Original_QtaTaglia11)) AND ((@IsNull_QtaTaglia12 = 1 AND [QtaTaglia12] IS N"& _ 
                "ULL) OR ([QtaTaglia12] = @Original_QtaTaglia12)) AND ((@IsNull_QtaTaglia13 = 1 A"& _ 
                "ND [QtaTaglia13] IS NULL) OR ([QtaTaglia13] = @Original_QtaTaglia13)) AND ((@IsNu"& _ 
                "ll_QtaTaglia14 = 1 AND [QtaTaglia14] IS NULL) OR ([QtaTaglia14] = @Original_QtaT"& _ 
                "aglia14)) AND ((@IsNull_QtaTaglia15 = 1 AND [QtaTaglia15] IS NULL) OR ([QtaTaglia"& _ 
                "15] = @Original_QtaTaglia15)) AND ((@IsNull_QtaTaglia16 = 1 AND [QtaTaglia16] IS "& _ 
                "NULL) OR ([QtaTaglia16] = @Original_QtaTaglia16)) AND ((@IsNull_QtaTaglia17 = 1 "& _ 
                "AND [QtaTaglia17] IS NULL) OR ([QtaTaglia17] = @Original_QtaTaglia17)) AND ((@Is"& _ 
                "Null_QtaTaglia18 = 1 AND [QtaTaglia18] IS NULL) OR ([QtaTaglia18] = @Original_Qt"& _ 
                "aTaglia18)) AND ((@IsNull_QtaTaglia19 = 1 AND [QtaTaglia19] IS NULL) OR ([QtaTag"& _ 
                "lia19] = @Original_QtaTaglia19)) AND ((@IsNull_QtaTaglia20 = 1 AND [QtaTaglia20]"& _ 
                " IS NULL) OR ([QtaTaglia20] = @Original_QtaTaglia20)) AND ((@IsNull_QtaTaglia21 "& _ 
                "= 1 AND [QtaTaglia21] IS NULL) OR ([QtaTaglia21] = @Original_QtaTaglia21)) AND ("& _ 
                "(@IsNull_QtaTaglia22 = 1 AND [QtaTaglia22] IS NULL) OR ([QtaTaglia22] = @Origina"& _ 
                "l_QtaTaglia22)) AND ((@IsNull_QtaTaglia23 = 1 AND [QtaTaglia23] IS NULL) OR ([Qt"& _ 
                "aTaglia23] = @Original_QtaTaglia23)) AND ((@IsNull_QtaTaglia24 = 1 AND [QtaTagli"& _ 
                "a24] IS NULL) OR ([QtaTaglia24] = @Original_QtaTaglia24)) AND ((@IsNull_QtaTagli"& _ 
                "a25 = 1 AND [QtaTaglia25] IS NULL) OR ([QtaTaglia25] = @Original_QtaTaglia25)) AN"& _ 
                "D ((@IsNull_QtaTaglia26 = 1 AND [QtaTaglia26] IS NULL) OR ([QtaTaglia26] = @Orig"& _ 
                "inal_QtaTaglia26)) AND ((@IsNull_QtaTaglia27 = 1 AND [QtaTaglia27] IS NULL) OR (["& _ 
                "QtaTaglia27] = @Original_QtaTaglia27)) AND ((@IsNull_QtaTaglia28 = 1 AND [QtaTagl"& _ 
                "ia28] IS NULL) OR ([QtaTaglia28] = @Original_QtaTaglia28)) AND ((@IsNull_QtaTagl"& _ 
                "ia29 = 1 AND [QtaTaglia29] IS NULL) OR ([QtaTaglia29] = @Original_QtaTaglia29)) "& _ 
                "AND ((@IsNull_QtaTaglia30 = 1 AND [QtaTaglia30] IS NULL) OR ([QtaTaglia30] = @Or"& _ 
                "iginal_QtaTaglia30)) AND ((@IsNull_CodiceSetTaglie = 1 AND [CodiceSetTaglie] IS "& _ 
                "NULL) OR ([CodiceSetTaglie] = @Original_CodiceSetTaglie)) AND ([DtaIns] = @Origi"& _ 
                "nal_DtaIns) AND ((@IsNull_DtaMod = 1 AND [DtaMod] IS NULL) OR ([DtaMod] = @Origi"& _ 
                "nal_DtaMod)));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT ID, Codice, Descrizione, QtaTaglia1, QtaTaglia2, Qt"& _ 
                "aTaglia3, QtaTaglia4, QtaTaglia5, QtaTaglia6, QtaTaglia7, QtaTaglia8, QtaTaglia9"& _ 
                ", QtaTaglia10, QtaTaglia11, QtaTaglia12, QtaTaglia13, QtaTaglia14, QtaTaglia15, Q"& _ 
                "taTaglia16, QtaTaglia17, QtaTaglia18, QtaTaglia19, QtaTaglia20, QtaTaglia21, QtaT"& _ 
                "aglia22, QtaTaglia23, QtaTaglia24, QtaTaglia25, QtaTaglia26, QtaTaglia27, QtaTagl"& _ 
                "ia28, QtaTaglia29, QtaTaglia30, CodiceSetTaglie, DtaIns, DtaMod FROM Package WHER"& _ 
                "E (ID = @ID)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codice", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codice", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descrizione", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descrizione", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QtaTaglia1", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QtaTaglia2", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QtaTaglia3", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QtaTaglia4", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QtaTaglia5", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QtaTaglia6", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QtaTaglia7", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QtaTaglia8", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QtaTaglia9", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QtaTaglia10", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia10", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QtaTaglia11", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia11", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QtaTaglia12", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia12", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QtaTaglia13", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia13", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QtaTaglia14", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia14", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QtaTaglia15", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia15", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QtaTaglia16", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia16", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QtaTaglia17", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia17", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QtaTaglia18", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia18", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QtaTaglia19", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia19", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QtaTaglia20", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia20", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QtaTaglia21", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia21", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QtaTaglia22", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia22", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QtaTaglia23", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia23", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QtaTaglia24", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia24", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QtaTaglia25", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia25", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QtaTaglia26", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia26", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QtaTaglia27", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia27", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QtaTaglia28", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia28", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QtaTaglia29", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia29", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QtaTaglia30", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia30", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodiceSetTaglie", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodiceSetTaglie", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DtaIns", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DtaIns", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DtaMod", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DtaMod", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codice", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codice", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Descrizione", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descrizione", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descrizione", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descrizione", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_QtaTaglia1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia1", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_QtaTaglia1", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_QtaTaglia2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia2", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_QtaTaglia2", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_QtaTaglia3", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia3", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_QtaTaglia3", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_QtaTaglia4", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia4", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_QtaTaglia4", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_QtaTaglia5", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia5", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_QtaTaglia5", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_QtaTaglia6", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia6", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_QtaTaglia6", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_QtaTaglia7", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia7", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_QtaTaglia7", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia7", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_QtaTaglia8", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia8", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_QtaTaglia8", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia8", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_QtaTaglia9", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia9", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_QtaTaglia9", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia9", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_QtaTaglia10", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia10", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_QtaTaglia10", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia10", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_QtaTaglia11", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia11", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_QtaTaglia11", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia11", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_QtaTaglia12", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia12", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_QtaTaglia12", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia12", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_QtaTaglia13", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia13", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_QtaTaglia13", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia13", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_QtaTaglia14", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia14", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_QtaTaglia14", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia14", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_QtaTaglia15", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia15", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_QtaTaglia15", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia15", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_QtaTaglia16", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia16", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_QtaTaglia16", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia16", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_QtaTaglia17", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia17", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_QtaTaglia17", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia17", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_QtaTaglia18", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia18", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_QtaTaglia18", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia18", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_QtaTaglia19", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia19", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_QtaTaglia19", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia19", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_QtaTaglia20", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia20", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_QtaTaglia20", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia20", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_QtaTaglia21", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia21", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_QtaTaglia21", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia21", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_QtaTaglia22", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia22", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_QtaTaglia22", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia22", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_QtaTaglia23", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia23", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_QtaTaglia23", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia23", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_QtaTaglia24", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia24", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_QtaTaglia24", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia24", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_QtaTaglia25", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia25", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_QtaTaglia25", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia25", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_QtaTaglia26", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia26", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_QtaTaglia26", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia26", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_QtaTaglia27", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia27", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_QtaTaglia27", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia27", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_QtaTaglia28", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia28", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_QtaTaglia28", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia28", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_QtaTaglia29", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia29", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_QtaTaglia29", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia29", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_QtaTaglia30", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia30", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_QtaTaglia30", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtaTaglia30", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CodiceSetTaglie", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodiceSetTaglie", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodiceSetTaglie", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodiceSetTaglie", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DtaIns", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DtaIns", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_DtaMod", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DtaMod", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DtaMod", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DtaMod", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "Select * from Package"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "Select * from Package where Codice=@codice"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@codice", Global.System.Data.SqlDbType.NVarChar, 10, Global.System.Data.ParameterDirection.Input, 0, 0, "Codice", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT     Package.ID, Package.Codice, Package.Descrizione, Package.QtaTaglia"& _ 
                "1, Package.QtaTaglia2, Package.QtaTaglia3, Package.QtaTaglia4, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   "& _ 
                "   Package.QtaTaglia5, Package.QtaTaglia6, Package.QtaTaglia7, Package.QtaTagli"& _ 
                "a8, Package.QtaTaglia9, Package.QtaTaglia10, Package.QtaTaglia11, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   "& _ 
                "   Package.QtaTaglia12, Package.QtaTaglia13, Package.QtaTaglia14, Package.QtaT"& _ 
                "aglia15, Package.QtaTaglia16, Package.QtaTaglia17, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   "& _ 
                "   Package.QtaTaglia18, Package.QtaTaglia19, Package.QtaTaglia20, Package.QtaT"& _ 
                "aglia21, Package.QtaTaglia22, Package.QtaTaglia23, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   "& _ 
                "   Package.QtaTaglia24, Package.QtaTaglia25, Package.QtaTaglia26, Package.QtaT"& _ 
                "aglia27, Package.QtaTaglia28, Package.QtaTaglia29, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   "& _ 
                "   Package.QtaTaglia30, Package.CodiceSetTaglie, Package.DtaIns, Package.DtaMod"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM "& _ 
                "        Package INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Articoli ON Package.Codice"& _ 
                " = Articoli.TipoConfezione"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (Articoli.Codice = @CodiceArticolo)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodiceArticolo", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "Codice", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As ContactNetDS.PackageDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As ContactNetDS.PackageDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As ContactNetDS.PackageDataTable = New ContactNetDS.PackageDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByCodice(ByVal dataTable As ContactNetDS.PackageDataTable, ByVal codice As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (codice Is Nothing) Then
                Throw New Global.System.ArgumentNullException("codice")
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
        Public Overloads Overridable Function GetDataByCodice(ByVal codice As String) As ContactNetDS.PackageDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (codice Is Nothing) Then
                Throw New Global.System.ArgumentNullException("codice")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(codice,String)
            End If
            Dim dataTable As ContactNetDS.PackageDataTable = New ContactNetDS.PackageDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByCodiceArticolo(ByVal dataTable As ContactNetDS.PackageDataTable, ByVal CodiceArticolo As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (CodiceArticolo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CodiceArticolo")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(CodiceArticolo,String)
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
        Public Overloads Overridable Function GetDataByCodiceArticolo(ByVal CodiceArticolo As String) As ContactNetDS.PackageDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (CodiceArticolo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CodiceArticolo")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(CodiceArticolo,String)
            End If
            Dim dataTable As ContactNetDS.PackageDataTable = New ContactNetDS.PackageDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As ContactNetDS.PackageDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As ContactNetDS) As Integer
            Return Me.Adapter.Update(dataSet, "Package")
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
        Public Overloads Overridable Function Delete(ByVal Original_ID As System.Guid, ByVal Original_Codice As String, ByVal Original_Descrizione As String, ByVal Original_QtaTaglia1 As Global.System.Nullable(Of Double), ByVal Original_QtaTaglia2 As Global.System.Nullable(Of Double), ByVal Original_QtaTaglia3 As Global.System.Nullable(Of Double), ByVal Original_QtaTaglia4 As Global.System.Nullable(Of Double), ByVal Original_QtaTaglia5 As Global.System.Nullable(Of Double), ByVal Original_QtaTaglia6 As Global.System.Nullable(Of Double), ByVal Original_QtaTaglia7 As Global.System.Nullable(Of Double), ByVal Original_QtaTaglia8 As Global.System.Nullable(Of Double), ByVal Original_QtaTaglia9 As Global.System.Nullable(Of Double), ByVal Original_QtaTaglia10 As Global.System.Nullable(Of Double), ByVal Original_QtaTaglia11 As Global.System.Nullable(Of Double), ByVal Original_QtaTaglia12 As Global.System.Nullable(Of Double), ByVal Original_QtaTaglia13 As Global.System.Nullable(Of Double), ByVal Original_QtaTaglia14 As Global.System.Nullable(Of Double), ByVal Original_QtaTaglia15 As Global.System.Nullable(Of Double), ByVal Original_QtaTaglia16 As Global.System.Nullable(Of Double), ByVal Original_QtaTaglia17 As Global.System.Nullable(Of Double), ByVal Original_QtaTaglia18 As Global.System.Nullable(Of Double), ByVal Original_QtaTaglia19 As Global.System.Nullable(Of Double), ByVal Original_QtaTaglia20 As Global.System.Nullable(Of Double), ByVal Original_QtaTaglia21 As Global.System.Nullable(Of Double), ByVal Original_QtaTaglia22 As Global.System.Nullable(Of Double), ByVal Original_QtaTaglia23 As Global.System.Nullable(Of Double), ByVal Original_QtaTaglia24 As Global.System.Nullable(Of Double), ByVal Original_QtaTaglia25 As Global.System.Nullable(Of Double), ByVal Original_QtaTaglia26 As Global.System.Nullable(Of Double), ByVal Original_QtaTaglia27 As Global.System.Nullable(Of Double), ByVal Original_QtaTaglia28 As Global.System.Nullable(Of Double), ByVal Original_QtaTaglia29 As Global.System.Nullable(Of Double), ByVal Original_QtaTaglia30 As Global.System.Nullable(Of Double), ByVal Original_CodiceSetTaglie As String, ByVal Original_DtaIns As Date, ByVal Original_DtaMod As Global.System.Nullable(Of Date)) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_ID,System.Guid)
            If (Original_Codice Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Codice")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Codice,String)
            End If
            If (Original_Descrizione Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Descrizione,String)
            End If
            If (Original_QtaTaglia1.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_QtaTaglia1.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (Original_QtaTaglia2.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_QtaTaglia2.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (Original_QtaTaglia3.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_QtaTaglia3.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (Original_QtaTaglia4.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_QtaTaglia4.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (Original_QtaTaglia5.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_QtaTaglia5.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (Original_QtaTaglia6.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_QtaTaglia6.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (Original_QtaTaglia7.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_QtaTaglia7.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (Original_QtaTaglia8.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_QtaTaglia8.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (Original_QtaTaglia9.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_QtaTaglia9.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (Original_QtaTaglia10.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_QtaTaglia10.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (Original_QtaTaglia11.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(24).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_QtaTaglia11.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(24).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (Original_QtaTaglia12.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(26).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(Original_QtaTaglia12.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(26).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (Original_QtaTaglia13.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(28).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(29).Value = CType(Original_QtaTaglia13.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(28).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (Original_QtaTaglia14.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(30).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(31).Value = CType(Original_QtaTaglia14.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(30).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (Original_QtaTaglia15.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(32).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(33).Value = CType(Original_QtaTaglia15.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(32).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (Original_QtaTaglia16.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(34).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(35).Value = CType(Original_QtaTaglia16.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(34).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (Original_QtaTaglia17.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(36).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(37).Value = CType(Original_QtaTaglia17.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(36).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (Original_QtaTaglia18.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(38).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(39).Value = CType(Original_QtaTaglia18.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(38).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (Original_QtaTaglia19.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(40).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(41).Value = CType(Original_QtaTaglia19.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(40).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (Original_QtaTaglia20.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(42).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(43).Value = CType(Original_QtaTaglia20.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(42).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (Original_QtaTaglia21.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(44).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(45).Value = CType(Original_QtaTaglia21.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(44).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (Original_QtaTaglia22.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(46).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(47).Value = CType(Original_QtaTaglia22.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(46).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (Original_QtaTaglia23.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(48).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(49).Value = CType(Original_QtaTaglia23.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(48).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (Original_QtaTaglia24.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(50).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(51).Value = CType(Original_QtaTaglia24.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(50).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (Original_QtaTaglia25.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(52).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(53).Value = CType(Original_QtaTaglia25.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(52).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (Original_QtaTaglia26.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(54).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(55).Value = CType(Original_QtaTaglia26.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(54).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (Original_QtaTaglia27.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(56).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(57).Value = CType(Original_QtaTaglia27.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(56).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (Original_QtaTaglia28.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(58).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(59).Value = CType(Original_QtaTaglia28.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(58).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (Original_QtaTaglia29.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(60).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(61).Value = CType(Original_QtaTaglia29.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(60).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (Original_QtaTaglia30.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(62).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(63).Value = CType(Original_QtaTaglia30.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(62).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (Original_CodiceSetTaglie Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(64).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(65).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(64).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(65).Value = CType(Original_CodiceSetTaglie,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(66).Value = CType(Original_DtaIns,Date)
            If (Original_DtaMod.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(67).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(68).Value = CType(Original_DtaMod.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(67).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(68).Value = Global.System.DBNull.Value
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
        Public Overloads Overridable Function Insert(ByVal ID As System.Guid, ByVal Codice As String, ByVal Descrizione As String, ByVal QtaTaglia1 As Global.System.Nullable(Of Double), ByVal QtaTaglia2 As Global.System.Nullable(Of Double), ByVal QtaTaglia3 As Global.System.Nullable(Of Double), ByVal QtaTaglia4 As Global.System.Nullable(Of Double), ByVal QtaTaglia5 As Global.System.Nullable(Of Double), ByVal QtaTaglia6 As Global.System.Nullable(Of Double), ByVal QtaTaglia7 As Global.System.Nullable(Of Double), ByVal QtaTaglia8 As Global.System.Nullable(Of Double), ByVal QtaTaglia9 As Global.System.Nullable(Of Double), ByVal QtaTaglia10 As Global.System.Nullable(Of Double), ByVal QtaTaglia11 As Global.System.Nullable(Of Double), ByVal QtaTaglia12 As Global.System.Nullable(Of Double), ByVal QtaTaglia13 As Global.System.Nullable(Of Double), ByVal QtaTaglia14 As Global.System.Nullable(Of Double), ByVal QtaTaglia15 As Global.System.Nullable(Of Double), ByVal QtaTaglia16 As Global.System.Nullable(Of Double), ByVal QtaTaglia17 As Global.System.Nullable(Of Double), ByVal QtaTaglia18 As Global.System.Nullable(Of Double), ByVal QtaTaglia19 As Global.System.Nullable(Of Double), ByVal QtaTaglia20 As Global.System.Nullable(Of Double), ByVal QtaTaglia21 As Global.System.Nullable(Of Double), ByVal QtaTaglia22 As Global.System.Nullable(Of Double), ByVal QtaTaglia23 As Global.System.Nullable(Of Double), ByVal QtaTaglia24 As Global.System.Nullable(Of Double), ByVal QtaTaglia25 As Global.System.Nullable(Of Double), ByVal QtaTaglia26 As Global.System.Nullable(Of Double), ByVal QtaTaglia27 As Global.System.Nullable(Of Double), ByVal QtaTaglia28 As Global.System.Nullable(Of Double), ByVal QtaTaglia29 As Global.System.Nullable(Of Double), ByVal QtaTaglia30 As Global.System.Nullable(Of Double), ByVal CodiceSetTaglie As String, ByVal DtaIns As Date, ByVal DtaMod As Global.System.Nullable(Of Date)) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(ID,System.Guid)
            If (Codice Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Codice")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Codice,String)
            End If
            If (Descrizione Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Descrizione,String)
            End If
            If (QtaTaglia1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(QtaTaglia1.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (QtaTaglia2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(QtaTaglia2.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (QtaTaglia3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(QtaTaglia3.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (QtaTaglia4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(QtaTaglia4.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (QtaTaglia5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(QtaTaglia5.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (QtaTaglia6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(QtaTaglia6.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (QtaTaglia7.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(QtaTaglia7.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (QtaTaglia8.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(QtaTaglia8.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (QtaTaglia9.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(QtaTaglia9.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (QtaTaglia10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(QtaTaglia10.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (QtaTaglia11.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(QtaTaglia11.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (QtaTaglia12.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(QtaTaglia12.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (QtaTaglia13.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(QtaTaglia13.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (QtaTaglia14.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(QtaTaglia14.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (QtaTaglia15.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(QtaTaglia15.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (QtaTaglia16.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(QtaTaglia16.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (QtaTaglia17.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(QtaTaglia17.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (QtaTaglia18.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(QtaTaglia18.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (QtaTaglia19.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(QtaTaglia19.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (QtaTaglia20.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(QtaTaglia20.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (QtaTaglia21.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(QtaTaglia21.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (QtaTaglia22.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(QtaTaglia22.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (QtaTaglia23.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(QtaTaglia23.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (QtaTaglia24.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(QtaTaglia24.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (QtaTaglia25.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(QtaTaglia25.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (QtaTaglia26.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(QtaTaglia26.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (QtaTaglia27.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(QtaTaglia27.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (QtaTaglia28.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(QtaTaglia28.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (QtaTaglia29.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(QtaTaglia29.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (QtaTaglia30.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(QtaTaglia30.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (CodiceSetTaglie Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(CodiceSetTaglie,String)
            End If
            Me.Adapter.InsertCommand.Parameters(34).Value = CType(DtaIns,Date)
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
        Public Overloads Overridable Function Update(ByVal ID As System.Guid, ByVal Codice As String, ByVal Descrizione As String, ByVal QtaTaglia1 As Global.System.Nullable(Of Double), ByVal QtaTaglia2 As Global.System.Nullable(Of Double), ByVal QtaTaglia3 As Global.System.Nullable(Of Double), ByVal QtaTaglia4 As Global.System.Nullable(Of Double), ByVal QtaTaglia5 As Global.System.Nullable(Of Double), ByVal QtaTaglia6 As Global.System.Nullable(Of Double), ByVal QtaTaglia7 As Global.System.Nullable(Of Double), ByVal QtaTaglia8 As Global.System.Nullable(Of Double), ByVal QtaTaglia9 As Global.System.Nullable(Of Double), ByVal QtaTaglia10 As Global.System.Nullable(Of Double), ByVal QtaTaglia11 As Global.System.Nullable(Of Double), ByVal QtaTaglia12 As Global.System.Nullable(Of Double), ByVal QtaTaglia13 As Global.System.Nullable(Of Double), ByVal QtaTaglia14 As Global.System.Nullable(Of Double), ByVal QtaTaglia15 As Global.System.Nullable(Of Double), ByVal QtaTaglia16 As Global.System.Nullable(Of Double), ByVal QtaTaglia17 As Global.System.Nullable(Of Double), ByVal QtaTaglia18 As Global.System.Nullable(Of Double), ByVal QtaTaglia19 As Global.System.Nullable(Of Double), ByVal QtaTaglia20 As Global.System.Nullable(Of Double), ByVal QtaTaglia21 As Global.System.Nullable(Of Double), ByVal QtaTaglia22 As Global.System.Nullable(Of Double), ByVal QtaTaglia23 As Global.System.Nullable(Of Double), ByVal QtaTaglia24 As Global.System.Nullable(Of Double), ByVal QtaTaglia25 As Global.System.Nullable(Of Double), ByVal QtaTaglia26 As Global.System.Nullable(Of Double), ByVal QtaTaglia27 As Global.System.Nullable(Of Double), ByVal QtaTaglia28 As Global.System.Nullable(Of Double), ByVal QtaTaglia29 As Global.System.Nullable(Of Double), ByVal QtaTaglia30 As Global.System.Nullable(Of Double), ByVal CodiceSetTaglie As String, ByVal DtaIns As Date, ByVal DtaMod As Global.System.Nullable(Of Date), ByVal Original_ID As System.Guid, ByVal Original_Codice As String, ByVal Original_Descrizione As String, ByVal Original_QtaTaglia1 As Global.System.Nullable(Of Double), ByVal Original_QtaTaglia2 As Global.System.Nullable(Of Double), ByVal Original_QtaTaglia3 As Global.System.Nullable(Of Double), ByVal Original_QtaTaglia4 As Global.System.Nullable(Of Double), ByVal Original_QtaTaglia5 As Global.System.Nullable(Of Double), ByVal Original_QtaTaglia6 As Global.System.Nullable(Of Double), ByVal Original_QtaTaglia7 As Global.System.Nullable(Of Double), ByVal Original_QtaTaglia8 As Global.System.Nullable(Of Double), ByVal Original_QtaTaglia9 As Global.System.Nullable(Of Double), ByVal Original_QtaTaglia10 As Global.System.Nullable(Of Double), ByVal Original_QtaTaglia11 As Global.System.Nullable(Of Double), ByVal Original_QtaTaglia12 As Global.System.Nullable(Of Double), ByVal Original_QtaTaglia13 As Global.System.Nullable(Of Double), ByVal Original_QtaTaglia14 As Global.System.Nullable(Of Double), ByVal Original_QtaTaglia15 As Global.System.Nullable(Of Double), ByVal Original_QtaTaglia16 As Global.System.Nullable(Of Double), ByVal Original_QtaTaglia17 As Global.System.Nullable(Of Double), ByVal Original_QtaTaglia18 As Global.System.Nullable(Of Double), ByVal Original_QtaTaglia19 As Global.System.Nullable(Of Double), ByVal Original_QtaTaglia20 As Global.System.Nullable(Of Double), ByVal Original_QtaTaglia21 As Global.System.Nullable(Of Double), ByVal Original_QtaTaglia22 As Global.System.Nullable(Of Double), ByVal Original_QtaTaglia23 As Global.System.Nullable(Of Double), ByVal Original_QtaTaglia24 As Global.System.Nullable(Of Double), ByVal Original_QtaTaglia25 As Global.System.Nullable(Of Double), ByVal Original_QtaTaglia26 As Global.System.Nullable(Of Double), ByVal Original_QtaTaglia27 As Global.System.Nullable(Of Double), ByVal Original_QtaTaglia28 As Global.System.Nullable(Of Double), ByVal Original_QtaTaglia29 As Global.System.Nullable(Of Double), ByVal Original_QtaTaglia30 As Global.System.Nullable(Of Double), ByVal Original_CodiceSetTaglie As String, ByVal Original_DtaIns As Date, ByVal Original_DtaMod As Global.System.Nullable(Of Date)) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(ID,System.Guid)
            If (Codice Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Codice")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Codice,String)
            End If
            If (Descrizione Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Descrizione,String)
            End If
            If (QtaTaglia1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(QtaTaglia1.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (QtaTaglia2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(QtaTaglia2.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (QtaTaglia3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(QtaTaglia3.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (QtaTaglia4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(QtaTaglia4.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (QtaTaglia5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(QtaTaglia5.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (QtaTaglia6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(QtaTaglia6.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (QtaTaglia7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(QtaTaglia7.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (QtaTaglia8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(QtaTaglia8.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (QtaTaglia9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(QtaTaglia9.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (QtaTaglia10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(QtaTaglia10.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (QtaTaglia11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(QtaTaglia11.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (QtaTaglia12.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(QtaTaglia12.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (QtaTaglia13.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(QtaTaglia13.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (QtaTaglia14.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(QtaTaglia14.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (QtaTaglia15.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(QtaTaglia15.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (QtaTaglia16.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(QtaTaglia16.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (QtaTaglia17.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(QtaTaglia17.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (QtaTaglia18.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(QtaTaglia18.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (QtaTaglia19.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(QtaTaglia19.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (QtaTaglia20.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(QtaTaglia20.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (QtaTaglia21.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(QtaTaglia21.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (QtaTaglia22.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(QtaTaglia22.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (QtaTaglia23.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(QtaTaglia23.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (QtaTaglia24.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(QtaTaglia24.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (QtaTaglia25.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(QtaTaglia25.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (QtaTaglia26.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(QtaTaglia26.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (QtaTaglia27.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(QtaTaglia27.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (QtaTaglia28.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(QtaTaglia28.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (QtaTaglia29.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(QtaTaglia29.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (QtaTaglia30.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(QtaTaglia30.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (CodiceSetTaglie Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(CodiceSetTaglie,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(DtaIns,Date)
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
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Original_Descrizione,String)
            End If
            If (Original_QtaTaglia1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Original_QtaTaglia1.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (Original_QtaTaglia2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Original_QtaTaglia2.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (Original_QtaTaglia3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Original_QtaTaglia3.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (Original_QtaTaglia4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Original_QtaTaglia4.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (Original_QtaTaglia5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Original_QtaTaglia5.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (Original_QtaTaglia6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Original_QtaTaglia6.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (Original_QtaTaglia7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Original_QtaTaglia7.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (Original_QtaTaglia8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Original_QtaTaglia8.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (Original_QtaTaglia9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(Original_QtaTaglia9.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (Original_QtaTaglia10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(Original_QtaTaglia10.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (Original_QtaTaglia11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(Original_QtaTaglia11.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (Original_QtaTaglia12.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(Original_QtaTaglia12.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (Original_QtaTaglia13.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(Original_QtaTaglia13.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (Original_QtaTaglia14.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(Original_QtaTaglia14.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (Original_QtaTaglia15.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(Original_QtaTaglia15.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (Original_QtaTaglia16.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(Original_QtaTaglia16.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (Original_QtaTaglia17.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(Original_QtaTaglia17.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (Original_QtaTaglia18.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(Original_QtaTaglia18.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (Original_QtaTaglia19.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(Original_QtaTaglia19.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (Original_QtaTaglia20.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(Original_QtaTaglia20.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (Original_QtaTaglia21.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(Original_QtaTaglia21.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            If (Original_QtaTaglia22.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(Original_QtaTaglia22.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(83).Value = Global.System.DBNull.Value
            End If
            If (Original_QtaTaglia23.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(Original_QtaTaglia23.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(85).Value = Global.System.DBNull.Value
            End If
            If (Original_QtaTaglia24.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(Original_QtaTaglia24.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            If (Original_QtaTaglia25.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(Original_QtaTaglia25.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(89).Value = Global.System.DBNull.Value
            End If
            If (Original_QtaTaglia26.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(Original_QtaTaglia26.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(91).Value = Global.System.DBNull.Value
            End If
            If (Original_QtaTaglia27.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(Original_QtaTaglia27.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(93).Value = Global.System.DBNull.Value
            End If
            If (Original_QtaTaglia28.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(Original_QtaTaglia28.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(95).Value = Global.System.DBNull.Value
            End If
            If (Original_QtaTaglia29.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(Original_QtaTaglia29.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(97).Value = Global.System.DBNull.Value
            End If
            If (Original_QtaTaglia30.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(Original_QtaTaglia30.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(99).Value = Global.System.DBNull.Value
            End If
            If (Original_CodiceSetTaglie Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(101).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(Original_CodiceSetTaglie,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(102).Value = CType(Original_DtaIns,Date)
            If (Original_DtaMod.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Original_DtaMod.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = Global.System.DBNull.Value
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
        Public Overloads Overridable Function Update(ByVal Codice As String, ByVal Descrizione As String, ByVal QtaTaglia1 As Global.System.Nullable(Of Double), ByVal QtaTaglia2 As Global.System.Nullable(Of Double), ByVal QtaTaglia3 As Global.System.Nullable(Of Double), ByVal QtaTaglia4 As Global.System.Nullable(Of Double), ByVal QtaTaglia5 As Global.System.Nullable(Of Double), ByVal QtaTaglia6 As Global.System.Nullable(Of Double), ByVal QtaTaglia7 As Global.System.Nullable(Of Double), ByVal QtaTaglia8 As Global.System.Nullable(Of Double), ByVal QtaTaglia9 As Global.System.Nullable(Of Double), ByVal QtaTaglia10 As Global.System.Nullable(Of Double), ByVal QtaTaglia11 As Global.System.Nullable(Of Double), ByVal QtaTaglia12 As Global.System.Nullable(Of Double), ByVal QtaTaglia13 As Global.System.Nullable(Of Double), ByVal QtaTaglia14 As Global.System.Nullable(Of Double), ByVal QtaTaglia15 As Global.System.Nullable(Of Double), ByVal QtaTaglia16 As Global.System.Nullable(Of Double), ByVal QtaTaglia17 As Global.System.Nullable(Of Double), ByVal QtaTaglia18 As Global.System.Nullable(Of Double), ByVal QtaTaglia19 As Global.System.Nullable(Of Double), ByVal QtaTaglia20 As Global.System.Nullable(Of Double), ByVal QtaTaglia21 As Global.System.Nullable(Of Double), ByVal QtaTaglia22 As Global.System.Nullable(Of Double), ByVal QtaTaglia23 As Global.System.Nullable(Of Double), ByVal QtaTaglia24 As Global.System.Nullable(Of Double), ByVal QtaTaglia25 As Global.System.Nullable(Of Double), ByVal QtaTaglia26 As Global.System.Nullable(Of Double), ByVal QtaTaglia27 As Global.System.Nullable(Of Double), ByVal QtaTaglia28 As Global.System.Nullable(Of Double), ByVal QtaTaglia29 As Global.System.Nullable(Of Double), ByVal QtaTaglia30 As Global.System.Nullable(Of Double), ByVal CodiceSetTaglie As String, ByVal DtaIns As Date, ByVal DtaMod As Global.System.Nullable(Of Date), ByVal Original_ID As System.Guid, ByVal Original_Codice As String, ByVal Original_Descrizione As String, ByVal Original_QtaTaglia1 As Global.System.Nullable(Of Double), ByVal Original_QtaTaglia2 As Global.System.Nullable(Of Double), ByVal Original_QtaTaglia3 As Global.System.Nullable(Of Double), ByVal Original_QtaTaglia4 As Global.System.Nullable(Of Double), ByVal Original_QtaTaglia5 As Global.System.Nullable(Of Double), ByVal Original_QtaTaglia6 As Global.System.Nullable(Of Double), ByVal Original_QtaTaglia7 As Global.System.Nullable(Of Double), ByVal Original_QtaTaglia8 As Global.System.Nullable(Of Double), ByVal Original_QtaTaglia9 As Global.System.Nullable(Of Double), ByVal Original_QtaTaglia10 As Global.System.Nullable(Of Double), ByVal Original_QtaTaglia11 As Global.System.Nullable(Of Double), ByVal Original_QtaTaglia12 As Global.System.Nullable(Of Double), ByVal Original_QtaTaglia13 As Global.System.Nullable(Of Double), ByVal Original_QtaTaglia14 As Global.System.Nullable(Of Double), ByVal Original_QtaTaglia15 As Global.System.Nullable(Of Double), ByVal Original_QtaTaglia16 As Global.System.Nullable(Of Double), ByVal Original_QtaTaglia17 As Global.System.Nullable(Of Double), ByVal Original_QtaTaglia18 As Global.System.Nullable(Of Double), ByVal Original_QtaTaglia19 As Global.System.Nullable(Of Double), ByVal Original_QtaTaglia20 As Global.System.Nullable(Of Double), ByVal Original_QtaTaglia21 As Global.System.Nullable(Of Double), ByVal Original_QtaTaglia22 As Global.System.Nullable(Of Double), ByVal Original_QtaTaglia23 As Global.System.Nullable(Of Double), ByVal Original_QtaTaglia24 As Global.System.Nullable(Of Double), ByVal Original_QtaTaglia25 As Global.System.Nullable(Of Double), ByVal Original_QtaTaglia26 As Global.System.Nullable(Of Double), ByVal Original_QtaTaglia27 As Global.System.Nullable(Of Double), ByVal Original_QtaTaglia28 As Global.System.Nullable(Of Double), ByVal Original_QtaTaglia29 As Global.System.Nullable(Of Double), ByVal Original_QtaTaglia30 As Global.System.Nullable(Of Double), ByVal Original_CodiceSetTaglie As String, ByVal Original_DtaIns As Date, ByVal Original_DtaMod As Global.System.Nullable(Of Date)) As Integer
            Return Me.Update(Original_ID, Codice, Descrizione, QtaTaglia1, QtaTaglia2, QtaTaglia3, QtaTaglia4, QtaTaglia5, QtaTaglia6, QtaTaglia7, QtaTaglia8, QtaTaglia9, QtaTaglia10, QtaTaglia11, QtaTaglia12, QtaTaglia13, QtaTaglia14, QtaTaglia15, QtaTaglia16, QtaTaglia17, QtaTaglia18, QtaTaglia19, QtaTaglia20, QtaTaglia21, QtaTaglia22, QtaTaglia23, QtaTaglia24, QtaTaglia25, QtaTaglia26, QtaTaglia27, QtaTaglia28, QtaTaglia29, QtaTaglia30, CodiceSetTaglie, DtaIns, DtaMod, Original_ID, Original_Codice, Original_Descrizione, Original_QtaTaglia1, Original_QtaTaglia2, Original_QtaTaglia3, Original_QtaTaglia4, Original_QtaTaglia5, Original_QtaTaglia6, Original_QtaTaglia7, Original_QtaTaglia8, Original_QtaTaglia9, Original_QtaTaglia10, Original_QtaTaglia11, Original_QtaTaglia12, Original_QtaTaglia13, Original_QtaTaglia14, Original_QtaTaglia15, Original_QtaTaglia16, Original_QtaTaglia17, Original_QtaTaglia18, Original_QtaTaglia19, Original_QtaTaglia20, Original_QtaTaglia21, Original_QtaTaglia22, Original_QtaTaglia23, Original_QtaTaglia24, Original_QtaTaglia25, Original_QtaTaglia26, Original_QtaTaglia27, Original_QtaTaglia28, Original_QtaTaglia29, Original_QtaTaglia30, Original_CodiceSetTaglie, Original_DtaIns, Original_DtaMod)
        End Function
    End Class
    
End Namespace
