Option Strict Off
Option Explicit On

Namespace ContactNet
Partial Public Class ContactNetDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DocumentoDRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoOrigine() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD.TipoOrigineColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TipoOrigine' nella tabella 'DocumentoD' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD.TipoOrigineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoRiga() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD.TipoRigaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TipoRiga' nella tabella 'DocumentoD' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD.TipoRigaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StatoRiga() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD.StatoRigaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'StatoRiga' nella tabella 'DocumentoD' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD.StatoRigaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StatoEvasione() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD.StatoEvasioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'StatoEvasione' nella tabella 'DocumentoD' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD.StatoEvasioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sequenza() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD.SequenzaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Sequenza' nella tabella 'DocumentoD' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD.SequenzaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodiceArticolo() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD.CodiceArticoloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceArticolo' nella tabella 'DocumentoD' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD.CodiceArticoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BarcodeArticolo() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD.BarcodeArticoloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'BarcodeArticolo' nella tabella 'DocumentoD' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD.BarcodeArticoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LineaArticolo() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD.LineaArticoloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'LineaArticolo' nella tabella 'DocumentoD' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD.LineaArticoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DescrizioneArticolo() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD.DescrizioneArticoloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DescrizioneArticolo' nella tabella 'DocumentoD' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD.DescrizioneArticoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descrizione_manuale() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD.Descrizione_manualeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Descrizione_manuale' nella tabella 'DocumentoD' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD.Descrizione_manualeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DataConsegna() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD.DataConsegnaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataConsegna' nella tabella 'DocumentoD' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD.DataConsegnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Provvigione() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD.ProvvigioneColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Provvigione' nella tabella 'DocumentoD' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD.ProvvigioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodiceSconto1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD.CodiceSconto1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceSconto1' nella tabella 'DocumentoD' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD.CodiceSconto1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sconto1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD.Sconto1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Sconto1' nella tabella 'DocumentoD' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD.Sconto1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodiceSconto2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD.CodiceSconto2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceSconto2' nella tabella 'DocumentoD' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD.CodiceSconto2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sconto2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD.Sconto2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Sconto2' nella tabella 'DocumentoD' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD.Sconto2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodiceSconto3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD.CodiceSconto3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceSconto3' nella tabella 'DocumentoD' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD.CodiceSconto3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sconto3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD.Sconto3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Sconto3' nella tabella 'DocumentoD' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD.Sconto3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodiceSconto4() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD.CodiceSconto4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceSconto4' nella tabella 'DocumentoD' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD.CodiceSconto4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sconto4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD.Sconto4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Sconto4' nella tabella 'DocumentoD' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD.Sconto4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrezzoListino() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD.PrezzoListinoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PrezzoListino' nella tabella 'DocumentoD' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD.PrezzoListinoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prezzo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD.PrezzoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Prezzo' nella tabella 'DocumentoD' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD.PrezzoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD.QtaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta' nella tabella 'DocumentoD' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD.QtaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ValoreLordo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD.ValoreLordoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ValoreLordo' nella tabella 'DocumentoD' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD.ValoreLordoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ValoreNetto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD.ValoreNettoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ValoreNetto' nella tabella 'DocumentoD' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD.ValoreNettoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoPrz() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD.TipoPrzColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TipoPrz' nella tabella 'DocumentoD' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD.TipoPrzColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Modificato() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD.ModificatoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Modificato' nella tabella 'DocumentoD' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD.ModificatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaEvasa() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD.QtaEvasaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaEvasa' nella tabella 'DocumentoD' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD.QtaEvasaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GroupIns() As Integer
            Get
                Return CType(Me(Me.tableDocumentoD.GroupInsColumn),Integer)
            End Get
            Set
                Me(Me.tableDocumentoD.GroupInsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserIns() As String
            Get
                Return CType(Me(Me.tableDocumentoD.UserInsColumn),String)
            End Get
            Set
                Me(Me.tableDocumentoD.UserInsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DtaIns() As Date
            Get
                Return CType(Me(Me.tableDocumentoD.DtaInsColumn),DateTime)
            End Get
            Set
                Me(Me.tableDocumentoD.DtaInsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GroupMod() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD.GroupModColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'GroupMod' nella tabella 'DocumentoD' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD.GroupModColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserMod() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD.UserModColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'UserMod' nella tabella 'DocumentoD' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD.UserModColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DtaMod() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD.DtaModColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DtaMod' nella tabella 'DocumentoD' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD.DtaModColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaFattura() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD.QtaFatturaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaFattura' nella tabella 'DocumentoD' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD.QtaFatturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DocumentoTRow() As DocumentoTRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_DocumentoD_DocumentoT")),DocumentoTRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_DocumentoD_DocumentoT"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Articoli_CampionarioRow() As Articoli_CampionarioRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Articoli_Campionario_DocumentoD")),Articoli_CampionarioRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Articoli_Campionario_DocumentoD"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumeroTOrigineNull() As Boolean
            Return Me.IsNull(Me.tableDocumentoD.NumeroTOrigineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumeroTOrigineNull()
            Me(Me.tableDocumentoD.NumeroTOrigineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRigaOrigineNull() As Boolean
            Return Me.IsNull(Me.tableDocumentoD.RigaOrigineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRigaOrigineNull()
            Me(Me.tableDocumentoD.RigaOrigineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipoOrigineNull() As Boolean
            Return Me.IsNull(Me.tableDocumentoD.TipoOrigineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipoOrigineNull()
            Me(Me.tableDocumentoD.TipoOrigineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipoRigaNull() As Boolean
            Return Me.IsNull(Me.tableDocumentoD.TipoRigaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipoRigaNull()
            Me(Me.tableDocumentoD.TipoRigaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatoRigaNull() As Boolean
            Return Me.IsNull(Me.tableDocumentoD.StatoRigaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatoRigaNull()
            Me(Me.tableDocumentoD.StatoRigaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatoEvasioneNull() As Boolean
            Return Me.IsNull(Me.tableDocumentoD.StatoEvasioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatoEvasioneNull()
            Me(Me.tableDocumentoD.StatoEvasioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSequenzaNull() As Boolean
            Return Me.IsNull(Me.tableDocumentoD.SequenzaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSequenzaNull()
            Me(Me.tableDocumentoD.SequenzaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodiceArticoloNull() As Boolean
            Return Me.IsNull(Me.tableDocumentoD.CodiceArticoloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodiceArticoloNull()
            Me(Me.tableDocumentoD.CodiceArticoloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBarcodeArticoloNull() As Boolean
            Return Me.IsNull(Me.tableDocumentoD.BarcodeArticoloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBarcodeArticoloNull()
            Me(Me.tableDocumentoD.BarcodeArticoloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLineaArticoloNull() As Boolean
            Return Me.IsNull(Me.tableDocumentoD.LineaArticoloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLineaArticoloNull()
            Me(Me.tableDocumentoD.LineaArticoloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescrizioneArticoloNull() As Boolean
            Return Me.IsNull(Me.tableDocumentoD.DescrizioneArticoloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescrizioneArticoloNull()
            Me(Me.tableDocumentoD.DescrizioneArticoloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescrizione_manualeNull() As Boolean
            Return Me.IsNull(Me.tableDocumentoD.Descrizione_manualeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescrizione_manualeNull()
            Me(Me.tableDocumentoD.Descrizione_manualeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDataConsegnaNull() As Boolean
            Return Me.IsNull(Me.tableDocumentoD.DataConsegnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDataConsegnaNull()
            Me(Me.tableDocumentoD.DataConsegnaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProvvigioneNull() As Boolean
            Return Me.IsNull(Me.tableDocumentoD.ProvvigioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProvvigioneNull()
            Me(Me.tableDocumentoD.ProvvigioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodiceSconto1Null() As Boolean
            Return Me.IsNull(Me.tableDocumentoD.CodiceSconto1Column)
        End Function
        
    End Class
    
End Class
End Namespace
