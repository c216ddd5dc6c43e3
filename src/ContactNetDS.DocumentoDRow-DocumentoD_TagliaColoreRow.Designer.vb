Option Strict Off
Option Explicit On

Namespace ContactNet
Partial Public Class ContactNetDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DocumentoDRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodiceSconto1Null()
            Me(Me.tableDocumentoD.CodiceSconto1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSconto1Null() As Boolean
            Return Me.IsNull(Me.tableDocumentoD.Sconto1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSconto1Null()
            Me(Me.tableDocumentoD.Sconto1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodiceSconto2Null() As Boolean
            Return Me.IsNull(Me.tableDocumentoD.CodiceSconto2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodiceSconto2Null()
            Me(Me.tableDocumentoD.CodiceSconto2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSconto2Null() As Boolean
            Return Me.IsNull(Me.tableDocumentoD.Sconto2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSconto2Null()
            Me(Me.tableDocumentoD.Sconto2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodiceSconto3Null() As Boolean
            Return Me.IsNull(Me.tableDocumentoD.CodiceSconto3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodiceSconto3Null()
            Me(Me.tableDocumentoD.CodiceSconto3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSconto3Null() As Boolean
            Return Me.IsNull(Me.tableDocumentoD.Sconto3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSconto3Null()
            Me(Me.tableDocumentoD.Sconto3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodiceSconto4Null() As Boolean
            Return Me.IsNull(Me.tableDocumentoD.CodiceSconto4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodiceSconto4Null()
            Me(Me.tableDocumentoD.CodiceSconto4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSconto4Null() As Boolean
            Return Me.IsNull(Me.tableDocumentoD.Sconto4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSconto4Null()
            Me(Me.tableDocumentoD.Sconto4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrezzoListinoNull() As Boolean
            Return Me.IsNull(Me.tableDocumentoD.PrezzoListinoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrezzoListinoNull()
            Me(Me.tableDocumentoD.PrezzoListinoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrezzoNull() As Boolean
            Return Me.IsNull(Me.tableDocumentoD.PrezzoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrezzoNull()
            Me(Me.tableDocumentoD.PrezzoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaNull() As Boolean
            Return Me.IsNull(Me.tableDocumentoD.QtaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaNull()
            Me(Me.tableDocumentoD.QtaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsValoreLordoNull() As Boolean
            Return Me.IsNull(Me.tableDocumentoD.ValoreLordoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetValoreLordoNull()
            Me(Me.tableDocumentoD.ValoreLordoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsValoreNettoNull() As Boolean
            Return Me.IsNull(Me.tableDocumentoD.ValoreNettoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetValoreNettoNull()
            Me(Me.tableDocumentoD.ValoreNettoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipoPrzNull() As Boolean
            Return Me.IsNull(Me.tableDocumentoD.TipoPrzColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipoPrzNull()
            Me(Me.tableDocumentoD.TipoPrzColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsModificatoNull() As Boolean
            Return Me.IsNull(Me.tableDocumentoD.ModificatoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetModificatoNull()
            Me(Me.tableDocumentoD.ModificatoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaEvasaNull() As Boolean
            Return Me.IsNull(Me.tableDocumentoD.QtaEvasaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaEvasaNull()
            Me(Me.tableDocumentoD.QtaEvasaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGroupModNull() As Boolean
            Return Me.IsNull(Me.tableDocumentoD.GroupModColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGroupModNull()
            Me(Me.tableDocumentoD.GroupModColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserModNull() As Boolean
            Return Me.IsNull(Me.tableDocumentoD.UserModColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserModNull()
            Me(Me.tableDocumentoD.UserModColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDtaModNull() As Boolean
            Return Me.IsNull(Me.tableDocumentoD.DtaModColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDtaModNull()
            Me(Me.tableDocumentoD.DtaModColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtaFatturaNull() As Boolean
            Return Me.IsNull(Me.tableDocumentoD.QtaFatturaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtaFatturaNull()
            Me(Me.tableDocumentoD.QtaFatturaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetDocumentoD_TagliaColoreRows() As DocumentoD_TagliaColoreRow()
            If (Me.Table.ChildRelations("FK_DocumentoD_TagliaColore_DocumentoD") Is Nothing) Then
                Return New DocumentoD_TagliaColoreRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_DocumentoD_TagliaColore_DocumentoD")),DocumentoD_TagliaColoreRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class DocumentoD_TagliaColoreRow
        Inherits Global.System.Data.DataRow
        
        Private tableDocumentoD_TagliaColore As DocumentoD_TagliaColoreDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDocumentoD_TagliaColore = CType(Me.Table,DocumentoD_TagliaColoreDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As System.Guid
            Get
                Return CType(Me(Me.tableDocumentoD_TagliaColore.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDRif() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.IDRifColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IDRif' nella tabella 'DocumentoD_TagliaColore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.IDRifColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumeroDocumentoT() As String
            Get
                Return CType(Me(Me.tableDocumentoD_TagliaColore.NumeroDocumentoTColumn),String)
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.NumeroDocumentoTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Riga() As Integer
            Get
                Return CType(Me(Me.tableDocumentoD_TagliaColore.RigaColumn),Integer)
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.RigaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sequenza() As Integer
            Get
                Return CType(Me(Me.tableDocumentoD_TagliaColore.SequenzaColumn),Integer)
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.SequenzaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Colore() As String
            Get
                Return CType(Me(Me.tableDocumentoD_TagliaColore.ColoreColumn),String)
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.ColoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DataConsegna() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.DataConsegnaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataConsegna' nella tabella 'DocumentoD_TagliaColore' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.DataConsegnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Moltiplicatore() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.MoltiplicatoreColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Moltiplicatore' nella tabella 'DocumentoD_TagliaColore' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.MoltiplicatoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.QtaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta' nella tabella 'DocumentoD_TagliaColore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.QtaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ValoreLordo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.ValoreLordoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ValoreLordo' nella tabella 'DocumentoD_TagliaColore' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.ValoreLordoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ValoreNetto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.ValoreNettoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ValoreNetto' nella tabella 'DocumentoD_TagliaColore' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.ValoreNettoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaFascia1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.QtaFascia1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaFascia1' nella tabella 'DocumentoD_TagliaColore' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.QtaFascia1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaFascia2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.QtaFascia2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaFascia2' nella tabella 'DocumentoD_TagliaColore' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.QtaFascia2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaFascia3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.QtaFascia3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaFascia3' nella tabella 'DocumentoD_TagliaColore' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.QtaFascia3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TaglieArticolo() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.TaglieArticoloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TaglieArticolo' nella tabella 'DocumentoD_TagliaColore' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.TaglieArticoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TagliaMinArticolo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.TagliaMinArticoloColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TagliaMinArticolo' nella tabella 'DocumentoD_TagliaColore' "& _ 
                            "è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.TagliaMinArticoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TagliaMaxArticolo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.TagliaMaxArticoloColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TagliaMaxArticolo' nella tabella 'DocumentoD_TagliaColore' "& _ 
                            "è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.TagliaMaxArticoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TagliaMaxPrezzo1Articolo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.TagliaMaxPrezzo1ArticoloColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TagliaMaxPrezzo1Articolo' nella tabella 'DocumentoD_Taglia"& _ 
                            "Colore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.TagliaMaxPrezzo1ArticoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TagliaMaxPrezzo2Articolo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.TagliaMaxPrezzo2ArticoloColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TagliaMaxPrezzo2Articolo' nella tabella 'DocumentoD_Taglia"& _ 
                            "Colore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.TagliaMaxPrezzo2ArticoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TagliaMaxPrezzo3Articolo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.TagliaMaxPrezzo3ArticoloColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TagliaMaxPrezzo3Articolo' nella tabella 'DocumentoD_Taglia"& _ 
                            "Colore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.TagliaMaxPrezzo3ArticoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrezzoFascia1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.PrezzoFascia1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PrezzoFascia1' nella tabella 'DocumentoD_TagliaColore' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.PrezzoFascia1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrezzoFascia2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.PrezzoFascia2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PrezzoFascia2' nella tabella 'DocumentoD_TagliaColore' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.PrezzoFascia2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrezzoFascia3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.PrezzoFascia3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PrezzoFascia3' nella tabella 'DocumentoD_TagliaColore' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.PrezzoFascia3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.Qta1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta1' nella tabella 'DocumentoD_TagliaColore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.Qta1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prezzo1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.Prezzo1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Prezzo1' nella tabella 'DocumentoD_TagliaColore' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.Prezzo1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaEvasa1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.QtaEvasa1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaEvasa1' nella tabella 'DocumentoD_TagliaColore' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.QtaEvasa1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.Qta2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta2' nella tabella 'DocumentoD_TagliaColore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.Qta2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prezzo2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.Prezzo2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Prezzo2' nella tabella 'DocumentoD_TagliaColore' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.Prezzo2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtaEvasa2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.QtaEvasa2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaEvasa2' nella tabella 'DocumentoD_TagliaColore' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.QtaEvasa2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocumentoD_TagliaColore.Qta3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta3' nella tabella 'DocumentoD_TagliaColore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentoD_TagliaColore.Qta3Column) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
