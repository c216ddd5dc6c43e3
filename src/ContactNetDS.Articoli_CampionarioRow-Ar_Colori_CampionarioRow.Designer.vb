Option Strict Off
Option Explicit On

Namespace ContactNet
Partial Public Class ContactNetDS
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Articoli_CampionarioRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Note() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticoli_Campionario.NoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Note' nella tabella 'Articoli_Campionario' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli_Campionario.NoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Campagna() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticoli_Campionario.CampagnaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Campagna' nella tabella 'Articoli_Campionario' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli_Campionario.CampagnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descrizione2() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticoli_Campionario.Descrizione2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Descrizione2' nella tabella 'Articoli_Campionario' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli_Campionario.Descrizione2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ColorePrincipale() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticoli_Campionario.ColorePrincipaleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ColorePrincipale' nella tabella 'Articoli_Campionario'"& _ 
                            " è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli_Campionario.ColorePrincipaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Disponibilita() As Double
            Get
                Try 
                    Return CType(Me(Me.tableArticoli_Campionario.DisponibilitaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Disponibilita' nella tabella 'Articoli_Campionario' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli_Campionario.DisponibilitaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GroupIns() As Integer
            Get
                Return CType(Me(Me.tableArticoli_Campionario.GroupInsColumn),Integer)
            End Get
            Set
                Me(Me.tableArticoli_Campionario.GroupInsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserIns() As String
            Get
                Return CType(Me(Me.tableArticoli_Campionario.UserInsColumn),String)
            End Get
            Set
                Me(Me.tableArticoli_Campionario.UserInsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DtaIns() As Date
            Get
                Return CType(Me(Me.tableArticoli_Campionario.DtaInsColumn),Date)
            End Get
            Set
                Me(Me.tableArticoli_Campionario.DtaInsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GroupMod() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArticoli_Campionario.GroupModColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'GroupMod' nella tabella 'Articoli_Campionario' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli_Campionario.GroupModColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserMod() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticoli_Campionario.UserModColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'UserMod' nella tabella 'Articoli_Campionario' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli_Campionario.UserModColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DtaMod() As Date
            Get
                Try 
                    Return CType(Me(Me.tableArticoli_Campionario.DtaModColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DtaMod' nella tabella 'Articoli_Campionario' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli_Campionario.DtaModColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodiceMappatura() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticoli_Campionario.CodiceMappaturaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceMappatura' nella tabella 'Articoli_Campionario' è"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli_Campionario.CodiceMappaturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFamigliaNull() As Boolean
            Return Me.IsNull(Me.tableArticoli_Campionario.FamigliaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFamigliaNull()
            Me(Me.tableArticoli_Campionario.FamigliaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSottofamigliaNull() As Boolean
            Return Me.IsNull(Me.tableArticoli_Campionario.SottofamigliaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSottofamigliaNull()
            Me(Me.tableArticoli_Campionario.SottofamigliaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSubSottoFamigliaNull() As Boolean
            Return Me.IsNull(Me.tableArticoli_Campionario.SubSottoFamigliaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSubSottoFamigliaNull()
            Me(Me.tableArticoli_Campionario.SubSottoFamigliaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCategoriaNull() As Boolean
            Return Me.IsNull(Me.tableArticoli_Campionario.CategoriaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCategoriaNull()
            Me(Me.tableArticoli_Campionario.CategoriaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSottocategoriaNull() As Boolean
            Return Me.IsNull(Me.tableArticoli_Campionario.SottocategoriaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSottocategoriaNull()
            Me(Me.tableArticoli_Campionario.SottocategoriaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipoConfezioneNull() As Boolean
            Return Me.IsNull(Me.tableArticoli_Campionario.TipoConfezioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipoConfezioneNull()
            Me(Me.tableArticoli_Campionario.TipoConfezioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsConfezioneNull() As Boolean
            Return Me.IsNull(Me.tableArticoli_Campionario.ConfezioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetConfezioneNull()
            Me(Me.tableArticoli_Campionario.ConfezioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatoNull() As Boolean
            Return Me.IsNull(Me.tableArticoli_Campionario.StatoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatoNull()
            Me(Me.tableArticoli_Campionario.StatoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAliquotaIvaNull() As Boolean
            Return Me.IsNull(Me.tableArticoli_Campionario.AliquotaIvaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAliquotaIvaNull()
            Me(Me.tableArticoli_Campionario.AliquotaIvaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUMNull() As Boolean
            Return Me.IsNull(Me.tableArticoli_Campionario.UMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUMNull()
            Me(Me.tableArticoli_Campionario.UMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPXCNull() As Boolean
            Return Me.IsNull(Me.tableArticoli_Campionario.PXCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPXCNull()
            Me(Me.tableArticoli_Campionario.PXCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipoNull() As Boolean
            Return Me.IsNull(Me.tableArticoli_Campionario.TipoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipoNull()
            Me(Me.tableArticoli_Campionario.TipoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaglieNull() As Boolean
            Return Me.IsNull(Me.tableArticoli_Campionario.TaglieColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaglieNull()
            Me(Me.tableArticoli_Campionario.TaglieColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTagliaMinNull() As Boolean
            Return Me.IsNull(Me.tableArticoli_Campionario.TagliaMinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTagliaMinNull()
            Me(Me.tableArticoli_Campionario.TagliaMinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTagliaMaxNull() As Boolean
            Return Me.IsNull(Me.tableArticoli_Campionario.TagliaMaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTagliaMaxNull()
            Me(Me.tableArticoli_Campionario.TagliaMaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTagliaMaxPrezzo1Null() As Boolean
            Return Me.IsNull(Me.tableArticoli_Campionario.TagliaMaxPrezzo1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTagliaMaxPrezzo1Null()
            Me(Me.tableArticoli_Campionario.TagliaMaxPrezzo1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTagliaMaxPrezzo2Null() As Boolean
            Return Me.IsNull(Me.tableArticoli_Campionario.TagliaMaxPrezzo2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTagliaMaxPrezzo2Null()
            Me(Me.tableArticoli_Campionario.TagliaMaxPrezzo2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTagliaMaxPrezzo3Null() As Boolean
            Return Me.IsNull(Me.tableArticoli_Campionario.TagliaMaxPrezzo3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTagliaMaxPrezzo3Null()
            Me(Me.tableArticoli_Campionario.TagliaMaxPrezzo3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObsoletoNull() As Boolean
            Return Me.IsNull(Me.tableArticoli_Campionario.ObsoletoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObsoletoNull()
            Me(Me.tableArticoli_Campionario.ObsoletoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDataObsolescenzaNull() As Boolean
            Return Me.IsNull(Me.tableArticoli_Campionario.DataObsolescenzaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDataObsolescenzaNull()
            Me(Me.tableArticoli_Campionario.DataObsolescenzaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsComposizioneNull() As Boolean
            Return Me.IsNull(Me.tableArticoli_Campionario.ComposizioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetComposizioneNull()
            Me(Me.tableArticoli_Campionario.ComposizioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrigineNull() As Boolean
            Return Me.IsNull(Me.tableArticoli_Campionario.OrigineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOrigineNull()
            Me(Me.tableArticoli_Campionario.OrigineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCostoNull() As Boolean
            Return Me.IsNull(Me.tableArticoli_Campionario.CostoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCostoNull()
            Me(Me.tableArticoli_Campionario.CostoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrezzoNull() As Boolean
            Return Me.IsNull(Me.tableArticoli_Campionario.PrezzoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrezzoNull()
            Me(Me.tableArticoli_Campionario.PrezzoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImmagineNull() As Boolean
            Return Me.IsNull(Me.tableArticoli_Campionario.ImmagineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImmagineNull()
            Me(Me.tableArticoli_Campionario.ImmagineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsID_RifNull() As Boolean
            Return Me.IsNull(Me.tableArticoli_Campionario.ID_RifColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetID_RifNull()
            Me(Me.tableArticoli_Campionario.ID_RifColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodice_RifNull() As Boolean
            Return Me.IsNull(Me.tableArticoli_Campionario.Codice_RifColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodice_RifNull()
            Me(Me.tableArticoli_Campionario.Codice_RifColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsID_ProvvNull() As Boolean
            Return Me.IsNull(Me.tableArticoli_Campionario.ID_ProvvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetID_ProvvNull()
            Me(Me.tableArticoli_Campionario.ID_ProvvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodice_ProvvNull() As Boolean
            Return Me.IsNull(Me.tableArticoli_Campionario.Codice_ProvvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodice_ProvvNull()
            Me(Me.tableArticoli_Campionario.Codice_ProvvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFlagsNull() As Boolean
            Return Me.IsNull(Me.tableArticoli_Campionario.FlagsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFlagsNull()
            Me(Me.tableArticoli_Campionario.FlagsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoteNull() As Boolean
            Return Me.IsNull(Me.tableArticoli_Campionario.NoteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoteNull()
            Me(Me.tableArticoli_Campionario.NoteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCampagnaNull() As Boolean
            Return Me.IsNull(Me.tableArticoli_Campionario.CampagnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCampagnaNull()
            Me(Me.tableArticoli_Campionario.CampagnaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescrizione2Null() As Boolean
            Return Me.IsNull(Me.tableArticoli_Campionario.Descrizione2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescrizione2Null()
            Me(Me.tableArticoli_Campionario.Descrizione2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColorePrincipaleNull() As Boolean
            Return Me.IsNull(Me.tableArticoli_Campionario.ColorePrincipaleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColorePrincipaleNull()
            Me(Me.tableArticoli_Campionario.ColorePrincipaleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDisponibilitaNull() As Boolean
            Return Me.IsNull(Me.tableArticoli_Campionario.DisponibilitaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDisponibilitaNull()
            Me(Me.tableArticoli_Campionario.DisponibilitaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGroupModNull() As Boolean
            Return Me.IsNull(Me.tableArticoli_Campionario.GroupModColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGroupModNull()
            Me(Me.tableArticoli_Campionario.GroupModColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserModNull() As Boolean
            Return Me.IsNull(Me.tableArticoli_Campionario.UserModColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserModNull()
            Me(Me.tableArticoli_Campionario.UserModColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDtaModNull() As Boolean
            Return Me.IsNull(Me.tableArticoli_Campionario.DtaModColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDtaModNull()
            Me(Me.tableArticoli_Campionario.DtaModColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodiceMappaturaNull() As Boolean
            Return Me.IsNull(Me.tableArticoli_Campionario.CodiceMappaturaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodiceMappaturaNull()
            Me(Me.tableArticoli_Campionario.CodiceMappaturaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetDocumentoDRows() As DocumentoDRow()
            If (Me.Table.ChildRelations("Articoli_Campionario_DocumentoD") Is Nothing) Then
                Return New DocumentoDRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Articoli_Campionario_DocumentoD")),DocumentoDRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class Ar_Colori_CampionarioRow
        Inherits Global.System.Data.DataRow
        
        Private tableAr_Colori_Campionario As Ar_Colori_CampionarioDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAr_Colori_Campionario = CType(Me.Table,Ar_Colori_CampionarioDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As System.Guid
            Get
                Return CType(Me(Me.tableAr_Colori_Campionario.IDColumn),System.Guid)
            End Get
            Set
                Me(Me.tableAr_Colori_Campionario.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Linea() As String
            Get
                Return CType(Me(Me.tableAr_Colori_Campionario.LineaColumn),String)
            End Get
            Set
                Me(Me.tableAr_Colori_Campionario.LineaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodiceArticolo() As String
            Get
                Return CType(Me(Me.tableAr_Colori_Campionario.CodiceArticoloColumn),String)
            End Get
            Set
                Me(Me.tableAr_Colori_Campionario.CodiceArticoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodiceColore() As String
            Get
                Return CType(Me(Me.tableAr_Colori_Campionario.CodiceColoreColumn),String)
            End Get
            Set
                Me(Me.tableAr_Colori_Campionario.CodiceColoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sequenza() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAr_Colori_Campionario.SequenzaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Sequenza' nella tabella 'Ar_Colori_Campionario' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAr_Colori_Campionario.SequenzaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ubicazione() As String
            Get
                Try 
                    Return CType(Me(Me.tableAr_Colori_Campionario.UbicazioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Ubicazione' nella tabella 'Ar_Colori_Campionario' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAr_Colori_Campionario.UbicazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descrizione() As String
            Get
                Try 
                    Return CType(Me(Me.tableAr_Colori_Campionario.DescrizioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Descrizione' nella tabella 'Ar_Colori_Campionario' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAr_Colori_Campionario.DescrizioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DtaIns() As Date
            Get
                Return CType(Me(Me.tableAr_Colori_Campionario.DtaInsColumn),Date)
            End Get
            Set
                Me(Me.tableAr_Colori_Campionario.DtaInsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DtaMod() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAr_Colori_Campionario.DtaModColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DtaMod' nella tabella 'Ar_Colori_Campionario' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAr_Colori_Campionario.DtaModColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSequenzaNull() As Boolean
            Return Me.IsNull(Me.tableAr_Colori_Campionario.SequenzaColumn)
        End Function
        
    End Class
    
End Class
End Namespace
