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
    Public Class Ar_DisponibilitaTableAdapter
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
            tableMapping.DataSetTable = "Ar_Disponibilita"
            tableMapping.ColumnMappings.Add("ID", "ID")
            tableMapping.ColumnMappings.Add("Linea", "Linea")
            tableMapping.ColumnMappings.Add("CodiceArticolo", "CodiceArticolo")
            tableMapping.ColumnMappings.Add("CodiceColore", "CodiceColore")
            tableMapping.ColumnMappings.Add("Data", "Data")
            tableMapping.ColumnMappings.Add("Qta", "Qta")
            tableMapping.ColumnMappings.Add("Qta1", "Qta1")
            tableMapping.ColumnMappings.Add("Qta2", "Qta2")
            tableMapping.ColumnMappings.Add("Qta3", "Qta3")
            tableMapping.ColumnMappings.Add("Qta4", "Qta4")
            tableMapping.ColumnMappings.Add("Qta5", "Qta5")
            tableMapping.ColumnMappings.Add("Qta6", "Qta6")
            tableMapping.ColumnMappings.Add("Qta7", "Qta7")
            tableMapping.ColumnMappings.Add("Qta8", "Qta8")
            tableMapping.ColumnMappings.Add("Qta9", "Qta9")
            tableMapping.ColumnMappings.Add("Qta10", "Qta10")
            tableMapping.ColumnMappings.Add("Qta11", "Qta11")
            tableMapping.ColumnMappings.Add("Qta12", "Qta12")
            tableMapping.ColumnMappings.Add("Qta13", "Qta13")
            tableMapping.ColumnMappings.Add("Qta14", "Qta14")
            tableMapping.ColumnMappings.Add("Qta15", "Qta15")
            tableMapping.ColumnMappings.Add("Qta16", "Qta16")
            tableMapping.ColumnMappings.Add("Qta17", "Qta17")
            tableMapping.ColumnMappings.Add("Qta18", "Qta18")
            tableMapping.ColumnMappings.Add("Qta19", "Qta19")
            tableMapping.ColumnMappings.Add("Qta20", "Qta20")
            tableMapping.ColumnMappings.Add("Qta21", "Qta21")
            tableMapping.ColumnMappings.Add("Qta22", "Qta22")
            tableMapping.ColumnMappings.Add("Qta23", "Qta23")
            tableMapping.ColumnMappings.Add("Qta24", "Qta24")
            tableMapping.ColumnMappings.Add("Qta25", "Qta25")
            tableMapping.ColumnMappings.Add("Qta26", "Qta26")
            tableMapping.ColumnMappings.Add("Qta27", "Qta27")
            tableMapping.ColumnMappings.Add("Qta28", "Qta28")
            tableMapping.ColumnMappings.Add("Qta29", "Qta29")
            tableMapping.ColumnMappings.Add("Qta30", "Qta30")
            tableMapping.ColumnMappings.Add("Magazzino", "Magazzino")
            tableMapping.ColumnMappings.Add("Note", "Note")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.My.MySettings.Default.ContactNet_ConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT ID, Linea, CodiceArticolo, CodiceColore, Data, Qta, Qta1, Qta2, Qta3, Qta"& _ 
                "4, Qta5, Qta6, Qta7, Qta8, Qta9, Qta10, Qta11, Qta12, Qta13, Qta14, Qta15, Qta16"& _ 
                ", Qta17, Qta18, Qta19, Qta20, Qta21, Qta22, Qta23, Qta24, Qta25, Qta26, Qta27, Q"& _ 
                "ta28, Qta29, Qta30, Magazzino, Note FROM dbo.Ar_Disponibilita"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
    End Class
End Namespace
