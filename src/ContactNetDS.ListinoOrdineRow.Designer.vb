Option Strict Off
Option Explicit On

Namespace ContactNet
Partial Public Class ContactNetDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ListinoOrdineRow
        Inherits Global.System.Data.DataRow
        
        Private tableListinoOrdine As ListinoOrdineDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descrizione() As String
            Get
                If Me.IsDescrizioneNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableListinoOrdine.DescrizioneColumn),String)
                End If
            End Get
            Set
                Me(Me.tableListinoOrdine.DescrizioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Famiglia() As String
            Get
                If Me.IsFamigliaNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableListinoOrdine.FamigliaColumn),String)
                End If
            End Get
            Set
                Me(Me.tableListinoOrdine.FamigliaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sottofamiglia() As String
            Get
                If Me.IsSottofamigliaNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableListinoOrdine.SottofamigliaColumn),String)
                End If
            End Get
            Set
                Me(Me.tableListinoOrdine.SottofamigliaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubSottoFamiglia() As String
            Get
                If Me.IsSubSottoFamigliaNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableListinoOrdine.SubSottoFamigliaColumn),String)
                End If
            End Get
            Set
                Me(Me.tableListinoOrdine.SubSottoFamigliaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Categoria() As String
            Get
                If Me.IsCategoriaNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableListinoOrdine.CategoriaColumn),String)
                End If
            End Get
            Set
                Me(Me.tableListinoOrdine.CategoriaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sottocategoria() As String
            Get
                If Me.IsSottocategoriaNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableListinoOrdine.SottocategoriaColumn),String)
                End If
            End Get
            Set
                Me(Me.tableListinoOrdine.SottocategoriaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoConfezione() As String
            Get
                If Me.IsTipoConfezioneNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableListinoOrdine.TipoConfezioneColumn),String)
                End If
            End Get
            Set
                Me(Me.tableListinoOrdine.TipoConfezioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Confezione() As String
            Get
                If Me.IsConfezioneNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableListinoOrdine.ConfezioneColumn),String)
                End If
            End Get
            Set
                Me(Me.tableListinoOrdine.ConfezioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Stato() As String
            Get
                If Me.IsStatoNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableListinoOrdine.StatoColumn),String)
                End If
            End Get
            Set
                Me(Me.tableListinoOrdine.StatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AliquotaIva() As String
            Get
                If Me.IsAliquotaIvaNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableListinoOrdine.AliquotaIvaColumn),String)
                End If
            End Get
            Set
                Me(Me.tableListinoOrdine.AliquotaIvaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UM() As String
            Get
                If Me.IsUMNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableListinoOrdine.UMColumn),String)
                End If
            End Get
            Set
                Me(Me.tableListinoOrdine.UMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PXC() As Double
            Get
                Try 
                    Return CType(Me(Me.tableListinoOrdine.PXCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PXC' nella tabella 'ListinoOrdine' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableListinoOrdine.PXCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tipo() As String
            Get
                If Me.IsTipoNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableListinoOrdine.TipoColumn),String)
                End If
            End Get
            Set
                Me(Me.tableListinoOrdine.TipoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Taglie() As String
            Get
                If Me.IsTaglieNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableListinoOrdine.TaglieColumn),String)
                End If
            End Get
            Set
                Me(Me.tableListinoOrdine.TaglieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TagliaMin() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableListinoOrdine.TagliaMinColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TagliaMin' nella tabella 'ListinoOrdine' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableListinoOrdine.TagliaMinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TagliaMax() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableListinoOrdine.TagliaMaxColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TagliaMax' nella tabella 'ListinoOrdine' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableListinoOrdine.TagliaMaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TagliaMaxPrezzo1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableListinoOrdine.TagliaMaxPrezzo1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TagliaMaxPrezzo1' nella tabella 'ListinoOrdine' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableListinoOrdine.TagliaMaxPrezzo1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TagliaMaxPrezzo2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableListinoOrdine.TagliaMaxPrezzo2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TagliaMaxPrezzo2' nella tabella 'ListinoOrdine' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableListinoOrdine.TagliaMaxPrezzo2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TagliaMaxPrezzo3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableListinoOrdine.TagliaMaxPrezzo3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TagliaMaxPrezzo3' nella tabella 'ListinoOrdine' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableListinoOrdine.TagliaMaxPrezzo3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Obsoleto() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableListinoOrdine.ObsoletoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Obsoleto' nella tabella 'ListinoOrdine' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableListinoOrdine.ObsoletoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DataObsolescenza() As Date
            Get
                Try 
                    Return CType(Me(Me.tableListinoOrdine.DataObsolescenzaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataObsolescenza' nella tabella 'ListinoOrdine' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableListinoOrdine.DataObsolescenzaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Composizione() As String
            Get
                If Me.IsComposizioneNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableListinoOrdine.ComposizioneColumn),String)
                End If
            End Get
            Set
                Me(Me.tableListinoOrdine.ComposizioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Origine() As String
            Get
                If Me.IsOrigineNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableListinoOrdine.OrigineColumn),String)
                End If
            End Get
            Set
                Me(Me.tableListinoOrdine.OrigineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Costo() As Double
            Get
                Try 
                    Return CType(Me(Me.tableListinoOrdine.CostoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Costo' nella tabella 'ListinoOrdine' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableListinoOrdine.CostoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prezzo() As Double
            Get
                Try 
                    Return CType(Me(Me.tableListinoOrdine.PrezzoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Prezzo' nella tabella 'ListinoOrdine' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableListinoOrdine.PrezzoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Immagine() As String
            Get
                If Me.IsImmagineNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableListinoOrdine.ImmagineColumn),String)
                End If
            End Get
            Set
                Me(Me.tableListinoOrdine.ImmagineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Rif() As String
            Get
                If Me.IsID_RifNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableListinoOrdine.ID_RifColumn),String)
                End If
            End Get
            Set
                Me(Me.tableListinoOrdine.ID_RifColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codice_Rif() As String
            Get
                If Me.IsCodice_RifNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableListinoOrdine.Codice_RifColumn),String)
                End If
            End Get
            Set
                Me(Me.tableListinoOrdine.Codice_RifColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Provv() As String
            Get
                If Me.IsID_ProvvNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableListinoOrdine.ID_ProvvColumn),String)
                End If
            End Get
            Set
                Me(Me.tableListinoOrdine.ID_ProvvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codice_Provv() As String
            Get
                If Me.IsCodice_ProvvNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableListinoOrdine.Codice_ProvvColumn),String)
                End If
            End Get
            Set
                Me(Me.tableListinoOrdine.Codice_ProvvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Flags() As String
            Get
                If Me.IsFlagsNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableListinoOrdine.FlagsColumn),String)
                End If
            End Get
            Set
                Me(Me.tableListinoOrdine.FlagsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Note() As String
            Get
                If Me.IsNoteNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableListinoOrdine.NoteColumn),String)
                End If
            End Get
            Set
                Me(Me.tableListinoOrdine.NoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Campagna() As String
            Get
                If Me.IsCampagnaNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableListinoOrdine.CampagnaColumn),String)
                End If
            End Get
            Set
                Me(Me.tableListinoOrdine.CampagnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descrizione2() As String
            Get
                If Me.IsDescrizione2Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableListinoOrdine.Descrizione2Column),String)
                End If
            End Get
            Set
                Me(Me.tableListinoOrdine.Descrizione2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ColorePrincipale() As String
            Get
                If Me.IsColorePrincipaleNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableListinoOrdine.ColorePrincipaleColumn),String)
                End If
            End Get
            Set
                Me(Me.tableListinoOrdine.ColorePrincipaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Disponibilita() As Double
            Get
                Try 
                    Return CType(Me(Me.tableListinoOrdine.DisponibilitaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Disponibilita' nella tabella 'ListinoOrdine' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableListinoOrdine.DisponibilitaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GroupIns() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableListinoOrdine.GroupInsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'GroupIns' nella tabella 'ListinoOrdine' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableListinoOrdine.GroupInsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserIns() As String
            Get
                Try 
                    Return CType(Me(Me.tableListinoOrdine.UserInsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'UserIns' nella tabella 'ListinoOrdine' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableListinoOrdine.UserInsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DtaIns() As Date
            Get
                Try 
                    Return CType(Me(Me.tableListinoOrdine.DtaInsColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DtaIns' nella tabella 'ListinoOrdine' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableListinoOrdine.DtaInsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GroupMod() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableListinoOrdine.GroupModColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'GroupMod' nella tabella 'ListinoOrdine' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableListinoOrdine.GroupModColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserMod() As String
            Get
                Try 
                    Return CType(Me(Me.tableListinoOrdine.UserModColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'UserMod' nella tabella 'ListinoOrdine' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableListinoOrdine.UserModColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DtaMod() As Date
            Get
                Try 
                    Return CType(Me(Me.tableListinoOrdine.DtaModColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DtaMod' nella tabella 'ListinoOrdine' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableListinoOrdine.DtaModColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDArticolo() As Global.System.Guid
            Get
                Return CType(Me(Me.tableListinoOrdine.IDArticoloColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableListinoOrdine.IDArticoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAnnoStagioneNull() As Boolean
            Return Me.IsNull(Me.tableListinoOrdine.AnnoStagioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAnnoStagioneNull()
            Me(Me.tableListinoOrdine.AnnoStagioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodiceListinoNull() As Boolean
            Return Me.IsNull(Me.tableListinoOrdine.CodiceListinoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodiceListinoNull()
            Me(Me.tableListinoOrdine.CodiceListinoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodiceColoreNull() As Boolean
            Return Me.IsNull(Me.tableListinoOrdine.CodiceColoreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodiceColoreNull()
            Me(Me.tableListinoOrdine.CodiceColoreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescrizioneColoreNull() As Boolean
            Return Me.IsNull(Me.tableListinoOrdine.DescrizioneColoreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescrizioneColoreNull()
            Me(Me.tableListinoOrdine.DescrizioneColoreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUbicazioneNull() As Boolean
            Return Me.IsNull(Me.tableListinoOrdine.UbicazioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUbicazioneNull()
            Me(Me.tableListinoOrdine.UbicazioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLineaNull() As Boolean
            Return Me.IsNull(Me.tableListinoOrdine.LineaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLineaNull()
            Me(Me.tableListinoOrdine.LineaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodiceNull() As Boolean
            Return Me.IsNull(Me.tableListinoOrdine.CodiceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodiceNull()
            Me(Me.tableListinoOrdine.CodiceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescrizioneNull() As Boolean
            Return Me.IsNull(Me.tableListinoOrdine.DescrizioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescrizioneNull()
            Me(Me.tableListinoOrdine.DescrizioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFamigliaNull() As Boolean
            Return Me.IsNull(Me.tableListinoOrdine.FamigliaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFamigliaNull()
            Me(Me.tableListinoOrdine.FamigliaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSottofamigliaNull() As Boolean
            Return Me.IsNull(Me.tableListinoOrdine.SottofamigliaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSottofamigliaNull()
            Me(Me.tableListinoOrdine.SottofamigliaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSubSottoFamigliaNull() As Boolean
            Return Me.IsNull(Me.tableListinoOrdine.SubSottoFamigliaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSubSottoFamigliaNull()
            Me(Me.tableListinoOrdine.SubSottoFamigliaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCategoriaNull() As Boolean
            Return Me.IsNull(Me.tableListinoOrdine.CategoriaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCategoriaNull()
            Me(Me.tableListinoOrdine.CategoriaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSottocategoriaNull() As Boolean
            Return Me.IsNull(Me.tableListinoOrdine.SottocategoriaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSottocategoriaNull()
            Me(Me.tableListinoOrdine.SottocategoriaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipoConfezioneNull() As Boolean
            Return Me.IsNull(Me.tableListinoOrdine.TipoConfezioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipoConfezioneNull()
            Me(Me.tableListinoOrdine.TipoConfezioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsConfezioneNull() As Boolean
            Return Me.IsNull(Me.tableListinoOrdine.ConfezioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetConfezioneNull()
            Me(Me.tableListinoOrdine.ConfezioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatoNull() As Boolean
            Return Me.IsNull(Me.tableListinoOrdine.StatoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatoNull()
            Me(Me.tableListinoOrdine.StatoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAliquotaIvaNull() As Boolean
            Return Me.IsNull(Me.tableListinoOrdine.AliquotaIvaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAliquotaIvaNull()
            Me(Me.tableListinoOrdine.AliquotaIvaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUMNull() As Boolean
            Return Me.IsNull(Me.tableListinoOrdine.UMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUMNull()
            Me(Me.tableListinoOrdine.UMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPXCNull() As Boolean
            Return Me.IsNull(Me.tableListinoOrdine.PXCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPXCNull()
            Me(Me.tableListinoOrdine.PXCColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
End Namespace
