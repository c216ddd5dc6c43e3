Option Strict Off
Option Explicit On


Namespace ContactNet
Partial Public Class ContactNetDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DocumentoD_TagliaColoreRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaFattura29Null()
            Me(Me.tableDocumentoD_TagliaColore.QtaFattura29Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaFattura30Null() As Boolean
            Return Me.IsNull(Me.tableDocumentoD_TagliaColore.QtaFattura30Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaFattura30Null()
            Me(Me.tableDocumentoD_TagliaColore.QtaFattura30Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class DocumentoTRow
        Inherits Global.System.Data.DataRow
        
        Private tableDocumentoT As DocumentoTDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDocumentoT = CType(Me.Table,DocumentoTDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumeroDocumentoT() As String
            Get
                Return CType(Me(Me.tableDocumentoT.NumeroDocumentoTColumn),String)
            End Get
            Set
                Me(Me.tableDocumentoT.NumeroDocumentoTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Data() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoT.DataColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Data' nella tabella 'DocumentoT' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoT.DataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AnnoStagione() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoT.AnnoStagioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnnoStagione' nella tabella 'DocumentoT' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoT.AnnoStagioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tipo() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoT.TipoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Tipo' nella tabella 'DocumentoT' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoT.TipoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Causale() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoT.CausaleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Causale' nella tabella 'DocumentoT' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoT.CausaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDAnagrafica() As Global.System.Guid
            Get
                Dim columnValue As Object
                Dim defaultValue As Global.System.Guid = CType(Nothing, Global.System.Guid)
                Try 
                    columnValue = Me(Me.tableDocumentoT.IDAnagraficaColumn)
                    If (columnValue Is Nothing) Then
                        Return defaultValue
                    Else
                        Return CType(columnValue,Global.System.Guid)
                    End If
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IDAnagrafica' nella tabella 'DocumentoT' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoT.IDAnagraficaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Stato() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoT.StatoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Stato' nella tabella 'DocumentoT' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoT.StatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StatoEvasione() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoT.StatoEvasioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'StatoEvasione' nella tabella 'DocumentoT' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoT.StatoEvasioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Agente() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoT.AgenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Agente' nella tabella 'DocumentoT' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoT.AgenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Provvigione() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoT.ProvvigioneColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Provvigione' nella tabella 'DocumentoT' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoT.ProvvigioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubAgente() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoT.SubAgenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SubAgente' nella tabella 'DocumentoT' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoT.SubAgenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubAgente_Provv() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoT.SubAgente_ProvvColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SubAgente_Provv' nella tabella 'DocumentoT' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoT.SubAgente_ProvvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDListino() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoT.IDListinoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IDListino' nella tabella 'DocumentoT' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoT.IDListinoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DataConsegna() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoT.DataConsegnaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataConsegna' nella tabella 'DocumentoT' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoT.DataConsegnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pagamento() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoT.PagamentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Pagamento' nella tabella 'DocumentoT' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoT.PagamentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DecorrenzaPagamento() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoT.DecorrenzaPagamentoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DecorrenzaPagamento' nella tabella 'DocumentoT' è DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoT.DecorrenzaPagamentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodiceSconto1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoT.CodiceSconto1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceSconto1' nella tabella 'DocumentoT' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoT.CodiceSconto1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sconto1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoT.Sconto1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Sconto1' nella tabella 'DocumentoT' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoT.Sconto1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodiceSconto2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoT.CodiceSconto2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceSconto2' nella tabella 'DocumentoT' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoT.CodiceSconto2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sconto2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoT.Sconto2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Sconto2' nella tabella 'DocumentoT' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoT.Sconto2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodiceSconto3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoT.CodiceSconto3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceSconto3' nella tabella 'DocumentoT' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoT.CodiceSconto3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sconto3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoT.Sconto3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Sconto3' nella tabella 'DocumentoT' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoT.Sconto3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodiceSconto4() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoT.CodiceSconto4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceSconto4' nella tabella 'DocumentoT' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoT.CodiceSconto4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sconto4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoT.Sconto4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Sconto4' nella tabella 'DocumentoT' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoT.Sconto4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Resa() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoT.ResaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Resa' nella tabella 'DocumentoT' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoT.ResaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Consegna() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoT.ConsegnaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Consegna' nella tabella 'DocumentoT' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoT.ConsegnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Corriere() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoT.CorriereColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Corriere' nella tabella 'DocumentoT' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoT.CorriereColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Magazzino() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoT.MagazzinoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Magazzino' nella tabella 'DocumentoT' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoT.MagazzinoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalePezzi() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoT.TotalePezziColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TotalePezzi' nella tabella 'DocumentoT' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoT.TotalePezziColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalePezziEvasi() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoT.TotalePezziEvasiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TotalePezziEvasi' nella tabella 'DocumentoT' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoT.TotalePezziEvasiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotaleValoreLordo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoT.TotaleValoreLordoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TotaleValoreLordo' nella tabella 'DocumentoT' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoT.TotaleValoreLordoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotaleValoreNetto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoT.TotaleValoreNettoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TotaleValoreNetto' nella tabella 'DocumentoT' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoT.TotaleValoreNettoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Controllo() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoT.ControlloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Controllo' nella tabella 'DocumentoT' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoT.ControlloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Sped() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoT.ID_SpedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ID_Sped' nella tabella 'DocumentoT' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoT.ID_SpedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codice_Sped() As String
            Get
                If Me.IsCodice_SpedNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableDocumentoT.Codice_SpedColumn),String)
                End If
            End Get
            Set
                Me(Me.tableDocumentoT.Codice_SpedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RagioneSociale_Sped() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoT.RagioneSociale_SpedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'RagioneSociale_Sped' nella tabella 'DocumentoT' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoT.RagioneSociale_SpedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RagioneSociale2_Sped() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoT.RagioneSociale2_SpedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'RagioneSociale2_Sped' nella tabella 'DocumentoT' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoT.RagioneSociale2_SpedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Indirizzo_Sped() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoT.Indirizzo_SpedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Indirizzo_Sped' nella tabella 'DocumentoT' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoT.Indirizzo_SpedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cap_Sped() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoT.Cap_SpedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Cap_Sped' nella tabella 'DocumentoT' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoT.Cap_SpedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Localita_Sped() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoT.Localita_SpedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Localita_Sped' nella tabella 'DocumentoT' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoT.Localita_SpedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Provincia_Sped() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoT.Provincia_SpedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Provincia_Sped' nella tabella 'DocumentoT' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoT.Provincia_SpedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Note() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoT.NoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Note' nella tabella 'DocumentoT' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoT.NoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NoteSede() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoT.NoteSedeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NoteSede' nella tabella 'DocumentoT' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoT.NoteSedeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
