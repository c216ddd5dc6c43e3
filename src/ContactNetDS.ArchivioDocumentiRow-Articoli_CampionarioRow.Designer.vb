Option Strict Off
Option Explicit On

Namespace ContactNet
Partial Public Class ContactNetDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ArchivioDocumentiRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodice_SpedNull() As Boolean
            Return Me.IsNull(Me.tableArchivioDocumenti.Codice_SpedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodice_SpedNull()
            Me(Me.tableArchivioDocumenti.Codice_SpedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRagioneSociale_SpedNull() As Boolean
            Return Me.IsNull(Me.tableArchivioDocumenti.RagioneSociale_SpedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRagioneSociale_SpedNull()
            Me(Me.tableArchivioDocumenti.RagioneSociale_SpedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRagioneSociale2_SpedNull() As Boolean
            Return Me.IsNull(Me.tableArchivioDocumenti.RagioneSociale2_SpedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRagioneSociale2_SpedNull()
            Me(Me.tableArchivioDocumenti.RagioneSociale2_SpedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIndirizzo_SpedNull() As Boolean
            Return Me.IsNull(Me.tableArchivioDocumenti.Indirizzo_SpedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIndirizzo_SpedNull()
            Me(Me.tableArchivioDocumenti.Indirizzo_SpedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCap_SpedNull() As Boolean
            Return Me.IsNull(Me.tableArchivioDocumenti.Cap_SpedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCap_SpedNull()
            Me(Me.tableArchivioDocumenti.Cap_SpedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLocalita_SpedNull() As Boolean
            Return Me.IsNull(Me.tableArchivioDocumenti.Localita_SpedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLocalita_SpedNull()
            Me(Me.tableArchivioDocumenti.Localita_SpedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProvincia_SpedNull() As Boolean
            Return Me.IsNull(Me.tableArchivioDocumenti.Provincia_SpedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProvincia_SpedNull()
            Me(Me.tableArchivioDocumenti.Provincia_SpedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoteNull() As Boolean
            Return Me.IsNull(Me.tableArchivioDocumenti.NoteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoteNull()
            Me(Me.tableArchivioDocumenti.NoteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoteSedeNull() As Boolean
            Return Me.IsNull(Me.tableArchivioDocumenti.NoteSedeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoteSedeNull()
            Me(Me.tableArchivioDocumenti.NoteSedeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoteMagazzinoNull() As Boolean
            Return Me.IsNull(Me.tableArchivioDocumenti.NoteMagazzinoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoteMagazzinoNull()
            Me(Me.tableArchivioDocumenti.NoteMagazzinoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGroupInsNull() As Boolean
            Return Me.IsNull(Me.tableArchivioDocumenti.GroupInsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGroupInsNull()
            Me(Me.tableArchivioDocumenti.GroupInsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserInsNull() As Boolean
            Return Me.IsNull(Me.tableArchivioDocumenti.UserInsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserInsNull()
            Me(Me.tableArchivioDocumenti.UserInsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDtaInsNull() As Boolean
            Return Me.IsNull(Me.tableArchivioDocumenti.DtaInsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDtaInsNull()
            Me(Me.tableArchivioDocumenti.DtaInsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGroupModNull() As Boolean
            Return Me.IsNull(Me.tableArchivioDocumenti.GroupModColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGroupModNull()
            Me(Me.tableArchivioDocumenti.GroupModColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserModNull() As Boolean
            Return Me.IsNull(Me.tableArchivioDocumenti.UserModColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserModNull()
            Me(Me.tableArchivioDocumenti.UserModColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDtaModNull() As Boolean
            Return Me.IsNull(Me.tableArchivioDocumenti.DtaModColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDtaModNull()
            Me(Me.tableArchivioDocumenti.DtaModColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class Articoli_CampionarioRow
        Inherits Global.System.Data.DataRow
        
        Private tableArticoli_Campionario As Articoli_CampionarioDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableArticoli_Campionario = CType(Me.Table,Articoli_CampionarioDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableArticoli_Campionario.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableArticoli_Campionario.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Linea() As String
            Get
                Return CType(Me(Me.tableArticoli_Campionario.LineaColumn),String)
            End Get
            Set
                Me(Me.tableArticoli_Campionario.LineaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codice() As String
            Get
                Return CType(Me(Me.tableArticoli_Campionario.CodiceColumn),String)
            End Get
            Set
                Me(Me.tableArticoli_Campionario.CodiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descrizione() As String
            Get
                Return CType(Me(Me.tableArticoli_Campionario.DescrizioneColumn),String)
            End Get
            Set
                Me(Me.tableArticoli_Campionario.DescrizioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Famiglia() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticoli_Campionario.FamigliaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Famiglia' nella tabella 'Articoli_Campionario' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli_Campionario.FamigliaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sottofamiglia() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticoli_Campionario.SottofamigliaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Sottofamiglia' nella tabella 'Articoli_Campionario' è"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli_Campionario.SottofamigliaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubSottoFamiglia() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticoli_Campionario.SubSottoFamigliaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SubSottoFamiglia' nella tabella 'Articoli_Campionario'"& _ 
                            " è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli_Campionario.SubSottoFamigliaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Categoria() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticoli_Campionario.CategoriaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Categoria' nella tabella 'Articoli_Campionario' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli_Campionario.CategoriaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sottocategoria() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticoli_Campionario.SottocategoriaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Sottocategoria' nella tabella 'Articoli_Campionario' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli_Campionario.SottocategoriaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoConfezione() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticoli_Campionario.TipoConfezioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TipoConfezione' nella tabella 'Articoli_Campionario' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli_Campionario.TipoConfezioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Confezione() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticoli_Campionario.ConfezioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Confezione' nella tabella 'Articoli_Campionario' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli_Campionario.ConfezioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Stato() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticoli_Campionario.StatoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Stato' nella tabella 'Articoli_Campionario' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli_Campionario.StatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AliquotaIva() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticoli_Campionario.AliquotaIvaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AliquotaIva' nella tabella 'Articoli_Campionario' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli_Campionario.AliquotaIvaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UM() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticoli_Campionario.UMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'UM' nella tabella 'Articoli_Campionario' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli_Campionario.UMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PXC() As Double
            Get
                Try 
                    Return CType(Me(Me.tableArticoli_Campionario.PXCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PXC' nella tabella 'Articoli_Campionario' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli_Campionario.PXCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tipo() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticoli_Campionario.TipoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Tipo' nella tabella 'Articoli_Campionario' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli_Campionario.TipoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Taglie() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticoli_Campionario.TaglieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Taglie' nella tabella 'Articoli_Campionario' è DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli_Campionario.TaglieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TagliaMin() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArticoli_Campionario.TagliaMinColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TagliaMin' nella tabella 'Articoli_Campionario' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli_Campionario.TagliaMinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TagliaMax() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArticoli_Campionario.TagliaMaxColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TagliaMax' nella tabella 'Articoli_Campionario' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli_Campionario.TagliaMaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TagliaMaxPrezzo1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArticoli_Campionario.TagliaMaxPrezzo1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TagliaMaxPrezzo1' nella tabella 'Articoli_Campionario' "& _ 
                            "è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli_Campionario.TagliaMaxPrezzo1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TagliaMaxPrezzo2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArticoli_Campionario.TagliaMaxPrezzo2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TagliaMaxPrezzo2' nella tabella 'Articoli_Campionario' "& _ 
                            "è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli_Campionario.TagliaMaxPrezzo2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TagliaMaxPrezzo3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArticoli_Campionario.TagliaMaxPrezzo3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TagliaMaxPrezzo3' nella tabella 'Articoli_Campionario' "& _ 
                            "è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli_Campionario.TagliaMaxPrezzo3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Obsoleto() As Short
            Get
                Try 
                    Return CType(Me(Me.tableArticoli_Campionario.ObsoletoColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Obsoleto' nella tabella 'Articoli_Campionario' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli_Campionario.ObsoletoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DataObsolescenza() As Date
            Get
                Try 
                    Return CType(Me(Me.tableArticoli_Campionario.DataObsolescenzaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataObsolescenza' nella tabella 'Articoli_Campionario'"& _ 
                            " è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli_Campionario.DataObsolescenzaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Composizione() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticoli_Campionario.ComposizioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Composizione' nella tabella 'Articoli_Campionario' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli_Campionario.ComposizioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Origine() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticoli_Campionario.OrigineColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Origine' nella tabella 'Articoli_Campionario' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli_Campionario.OrigineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Costo() As Double
            Get
                Try 
                    Return CType(Me(Me.tableArticoli_Campionario.CostoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Costo' nella tabella 'Articoli_Campionario' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli_Campionario.CostoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prezzo() As Double
            Get
                Try 
                    Return CType(Me(Me.tableArticoli_Campionario.PrezzoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Prezzo' nella tabella 'Articoli_Campionario' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli_Campionario.PrezzoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Immagine() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticoli_Campionario.ImmagineColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Immagine' nella tabella 'Articoli_Campionario' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli_Campionario.ImmagineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Rif() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticoli_Campionario.ID_RifColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ID_Rif' nella tabella 'Articoli_Campionario' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli_Campionario.ID_RifColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codice_Rif() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticoli_Campionario.Codice_RifColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Codice_Rif' nella tabella 'Articoli_Campionario' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli_Campionario.Codice_RifColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Provv() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticoli_Campionario.ID_ProvvColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ID_Provv' nella tabella 'Articoli_Campionario' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli_Campionario.ID_ProvvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codice_Provv() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticoli_Campionario.Codice_ProvvColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Codice_Provv' nella tabella 'Articoli_Campionario' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli_Campionario.Codice_ProvvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Flags() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticoli_Campionario.FlagsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Flags' nella tabella 'Articoli_Campionario' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli_Campionario.FlagsColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
