Namespace ContactNet
Partial Public Class ContactNetDS
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ArticoliRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Famiglia() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticoli.FamigliaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Famiglia' nella tabella 'Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli.FamigliaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sottofamiglia() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticoli.SottofamigliaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Sottofamiglia' nella tabella 'Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli.SottofamigliaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubSottoFamiglia() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticoli.SubSottoFamigliaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SubSottoFamiglia' nella tabella 'Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli.SubSottoFamigliaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Categoria() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticoli.CategoriaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Categoria' nella tabella 'Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli.CategoriaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sottocategoria() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticoli.SottocategoriaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Sottocategoria' nella tabella 'Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli.SottocategoriaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoConfezione() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticoli.TipoConfezioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TipoConfezione' nella tabella 'Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli.TipoConfezioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Confezione() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticoli.ConfezioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Confezione' nella tabella 'Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli.ConfezioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Stato() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticoli.StatoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Stato' nella tabella 'Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli.StatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AliquotaIva() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticoli.AliquotaIvaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AliquotaIva' nella tabella 'Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli.AliquotaIvaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UM() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticoli.UMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'UM' nella tabella 'Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli.UMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PXC() As Double
            Get
                Try 
                    Return CType(Me(Me.tableArticoli.PXCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PXC' nella tabella 'Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli.PXCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tipo() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticoli.TipoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Tipo' nella tabella 'Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli.TipoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Taglie() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticoli.TaglieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Taglie' nella tabella 'Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli.TaglieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TagliaMin() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArticoli.TagliaMinColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TagliaMin' nella tabella 'Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli.TagliaMinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TagliaMax() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArticoli.TagliaMaxColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TagliaMax' nella tabella 'Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli.TagliaMaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TagliaMaxPrezzo1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArticoli.TagliaMaxPrezzo1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TagliaMaxPrezzo1' nella tabella 'Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli.TagliaMaxPrezzo1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TagliaMaxPrezzo2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArticoli.TagliaMaxPrezzo2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TagliaMaxPrezzo2' nella tabella 'Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli.TagliaMaxPrezzo2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TagliaMaxPrezzo3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArticoli.TagliaMaxPrezzo3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TagliaMaxPrezzo3' nella tabella 'Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli.TagliaMaxPrezzo3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Obsoleto() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableArticoli.ObsoletoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Obsoleto' nella tabella 'Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli.ObsoletoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DataObsolescenza() As Date
            Get
                Try 
                    Return CType(Me(Me.tableArticoli.DataObsolescenzaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataObsolescenza' nella tabella 'Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli.DataObsolescenzaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Composizione() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticoli.ComposizioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Composizione' nella tabella 'Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli.ComposizioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Origine() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticoli.OrigineColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Origine' nella tabella 'Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli.OrigineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Costo() As Double
            Get
                Try 
                    Return CType(Me(Me.tableArticoli.CostoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Costo' nella tabella 'Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli.CostoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prezzo() As Double
            Get
                Try 
                    Return CType(Me(Me.tableArticoli.PrezzoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Prezzo' nella tabella 'Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli.PrezzoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Immagine() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticoli.ImmagineColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Immagine' nella tabella 'Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli.ImmagineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Rif() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticoli.ID_RifColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ID_Rif' nella tabella 'Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli.ID_RifColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codice_Rif() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticoli.Codice_RifColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Codice_Rif' nella tabella 'Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli.Codice_RifColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Provv() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticoli.ID_ProvvColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ID_Provv' nella tabella 'Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli.ID_ProvvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codice_Provv() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticoli.Codice_ProvvColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Codice_Provv' nella tabella 'Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli.Codice_ProvvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Flags() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticoli.FlagsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Flags' nella tabella 'Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli.FlagsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Note() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticoli.NoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Note' nella tabella 'Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli.NoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Campagna() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticoli.CampagnaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Campagna' nella tabella 'Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli.CampagnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descrizione2() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticoli.Descrizione2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Descrizione2' nella tabella 'Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli.Descrizione2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ColorePrincipale() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticoli.ColorePrincipaleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ColorePrincipale' nella tabella 'Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli.ColorePrincipaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Disponibilita() As Double
            Get
                Try 
                    Return CType(Me(Me.tableArticoli.DisponibilitaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Disponibilita' nella tabella 'Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli.DisponibilitaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GroupIns() As Integer
            Get
                Return CType(Me(Me.tableArticoli.GroupInsColumn),Integer)
            End Get
            Set
                Me(Me.tableArticoli.GroupInsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserIns() As String
            Get
                Return CType(Me(Me.tableArticoli.UserInsColumn),String)
            End Get
            Set
                Me(Me.tableArticoli.UserInsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DtaIns() As Date
            Get
                Return CType(Me(Me.tableArticoli.DtaInsColumn),Date)
            End Get
            Set
                Me(Me.tableArticoli.DtaInsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GroupMod() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArticoli.GroupModColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'GroupMod' nella tabella 'Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli.GroupModColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserMod() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticoli.UserModColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'UserMod' nella tabella 'Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli.UserModColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DtaMod() As Date
            Get
                Try 
                    Return CType(Me(Me.tableArticoli.DtaModColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DtaMod' nella tabella 'Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticoli.DtaModColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFamigliaNull() As Boolean
            Return Me.IsNull(Me.tableArticoli.FamigliaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFamigliaNull()
            Me(Me.tableArticoli.FamigliaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSottofamigliaNull() As Boolean
            Return Me.IsNull(Me.tableArticoli.SottofamigliaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSottofamigliaNull()
            Me(Me.tableArticoli.SottofamigliaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSubSottoFamigliaNull() As Boolean
            Return Me.IsNull(Me.tableArticoli.SubSottoFamigliaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSubSottoFamigliaNull()
            Me(Me.tableArticoli.SubSottoFamigliaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCategoriaNull() As Boolean
            Return Me.IsNull(Me.tableArticoli.CategoriaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCategoriaNull()
            Me(Me.tableArticoli.CategoriaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSottocategoriaNull() As Boolean
            Return Me.IsNull(Me.tableArticoli.SottocategoriaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSottocategoriaNull()
            Me(Me.tableArticoli.SottocategoriaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipoConfezioneNull() As Boolean
            Return Me.IsNull(Me.tableArticoli.TipoConfezioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipoConfezioneNull()
            Me(Me.tableArticoli.TipoConfezioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsConfezioneNull() As Boolean
            Return Me.IsNull(Me.tableArticoli.ConfezioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetConfezioneNull()
            Me(Me.tableArticoli.ConfezioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatoNull() As Boolean
            Return Me.IsNull(Me.tableArticoli.StatoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatoNull()
            Me(Me.tableArticoli.StatoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAliquotaIvaNull() As Boolean
            Return Me.IsNull(Me.tableArticoli.AliquotaIvaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAliquotaIvaNull()
            Me(Me.tableArticoli.AliquotaIvaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUMNull() As Boolean
            Return Me.IsNull(Me.tableArticoli.UMColumn)
        End Function
        
    End Class
    
End Class
End Namespace
