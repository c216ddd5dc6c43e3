' Typed row classes for the ContactNetDS dataset give column-by-column access to rows of the
' Articoli, Desvar, Settings and ListinoOrdine tables. Each row holds a reference to its owning
' typed table, and every accessor reads or writes a cell through that table's column objects with
' the DataRow indexer. The Desvar, Settings and ListinoOrdine rows set this reference in their
' constructors from the DataRowBuilder the table supplies. Nullable columns get paired IsXNull and
' SetXNull methods that test for and store DBNull. The typed getters differ on DBNull: Desvar and
' Settings getters throw StrongTypingException, while ListinoOrdine getters return Nothing or an
' empty string. Callers of a throwing getter should check the matching IsXNull first.
Namespace ContactNet
Partial Public Class ContactNetDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ArticoliRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Clears UM by storing DBNull.Value through the column object held by the owning Articoli
        ''' table. Like any DataRow write, this raises the table's column-change events and moves an
        ''' Unchanged row to Modified. A later DataAdapter update therefore treats the cleared cell
        ''' as a change to send.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUMNull()
            ' If the UM column was defined with AllowDBNull set to False, ADO.NET rejects this
            ' assignment with NoNullAllowedException and the cell is not cleared.
            Me(Me.tableArticoli.UMColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' DataRow.IsNull reads the current value of the cell. A PXC cleared by SetPXCNull reports
        ''' True at once, before AcceptChanges is ever called.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPXCNull() As Boolean
            Return Me.IsNull(Me.tableArticoli.PXCColumn)
        End Function
        
        ''' <summary>
        ''' After this call IsPXCNull returns True until a non-null value is written back to the
        ''' same cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPXCNull()
            Me(Me.tableArticoli.PXCColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True only when the Tipo cell holds DBNull. An empty string or zero stored in the
        ''' cell is a value, not a null, so it gives False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipoNull() As Boolean
            Return Me.IsNull(Me.tableArticoli.TipoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipoNull()
            Me(Me.tableArticoli.TipoColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Taglie has its own null state. Testing or clearing it does not touch TagliaMin or
        ''' TagliaMax.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaglieNull() As Boolean
            Return Me.IsNull(Me.tableArticoli.TaglieColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaglieNull()
            Me(Me.tableArticoli.TaglieColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' TagliaMin and TagliaMax are tested and cleared separately. Nothing in these methods
        ''' keeps the two ends of the range consistent, so clearing one end leaves the other as it
        ''' was.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTagliaMinNull() As Boolean
            Return Me.IsNull(Me.tableArticoli.TagliaMinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTagliaMinNull()
            Me(Me.tableArticoli.TagliaMinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTagliaMaxNull() As Boolean
            Return Me.IsNull(Me.tableArticoli.TagliaMaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTagliaMaxNull()
            Me(Me.tableArticoli.TagliaMaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Each of the three TagliaMaxPrezzo columns has its own independent pair. Calling
        ''' SetTagliaMaxPrezzo1Null leaves TagliaMaxPrezzo2 and TagliaMaxPrezzo3 untouched.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTagliaMaxPrezzo1Null() As Boolean
            Return Me.IsNull(Me.tableArticoli.TagliaMaxPrezzo1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTagliaMaxPrezzo1Null()
            Me(Me.tableArticoli.TagliaMaxPrezzo1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTagliaMaxPrezzo2Null() As Boolean
            Return Me.IsNull(Me.tableArticoli.TagliaMaxPrezzo2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTagliaMaxPrezzo2Null()
            Me(Me.tableArticoli.TagliaMaxPrezzo2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTagliaMaxPrezzo3Null() As Boolean
            Return Me.IsNull(Me.tableArticoli.TagliaMaxPrezzo3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTagliaMaxPrezzo3Null()
            Me(Me.tableArticoli.TagliaMaxPrezzo3Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Obsoleto and DataObsolescenza are separate cells. Clearing one never clears the other,
        ''' so a row can end up with a date and no Obsoleto value, or the reverse.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObsoletoNull() As Boolean
            Return Me.IsNull(Me.tableArticoli.ObsoletoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObsoletoNull()
            Me(Me.tableArticoli.ObsoletoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDataObsolescenzaNull() As Boolean
            Return Me.IsNull(Me.tableArticoli.DataObsolescenzaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDataObsolescenzaNull()
            Me(Me.tableArticoli.DataObsolescenzaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsComposizioneNull() As Boolean
            Return Me.IsNull(Me.tableArticoli.ComposizioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetComposizioneNull()
            Me(Me.tableArticoli.ComposizioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrigineNull() As Boolean
            Return Me.IsNull(Me.tableArticoli.OrigineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOrigineNull()
            Me(Me.tableArticoli.OrigineColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Costo and Prezzo are independent. SetCostoNull does not recompute or clear Prezzo.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCostoNull() As Boolean
            Return Me.IsNull(Me.tableArticoli.CostoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCostoNull()
            Me(Me.tableArticoli.CostoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrezzoNull() As Boolean
            Return Me.IsNull(Me.tableArticoli.PrezzoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrezzoNull()
            Me(Me.tableArticoli.PrezzoColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsNull answers from the cell's null state alone, whatever type the Immagine column
        ''' stores, so checking it never converts the stored data.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImmagineNull() As Boolean
            Return Me.IsNull(Me.tableArticoli.ImmagineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImmagineNull()
            Me(Me.tableArticoli.ImmagineColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' ID_Rif and Codice_Rif are cleared one at a time. Clearing only the ID keeps Codice_Rif,
        ''' so the two can disagree until both are set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsID_RifNull() As Boolean
            Return Me.IsNull(Me.tableArticoli.ID_RifColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetID_RifNull()
            Me(Me.tableArticoli.ID_RifColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodice_RifNull() As Boolean
            Return Me.IsNull(Me.tableArticoli.Codice_RifColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodice_RifNull()
            Me(Me.tableArticoli.Codice_RifColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' ID_Provv and Codice_Provv follow the same separate-cell rule as the Rif pair. Each has
        ''' its own test and clear.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsID_ProvvNull() As Boolean
            Return Me.IsNull(Me.tableArticoli.ID_ProvvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetID_ProvvNull()
            Me(Me.tableArticoli.ID_ProvvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodice_ProvvNull() As Boolean
            Return Me.IsNull(Me.tableArticoli.Codice_ProvvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodice_ProvvNull()
            Me(Me.tableArticoli.Codice_ProvvColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A Flags cell holding DBNull is distinct from one holding a value. This test gives True
        ''' only for DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFlagsNull() As Boolean
            Return Me.IsNull(Me.tableArticoli.FlagsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFlagsNull()
            Me(Me.tableArticoli.FlagsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoteNull() As Boolean
            Return Me.IsNull(Me.tableArticoli.NoteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoteNull()
            Me(Me.tableArticoli.NoteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCampagnaNull() As Boolean
            Return Me.IsNull(Me.tableArticoli.CampagnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCampagnaNull()
            Me(Me.tableArticoli.CampagnaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescrizione2Null() As Boolean
            Return Me.IsNull(Me.tableArticoli.Descrizione2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescrizione2Null()
            Me(Me.tableArticoli.Descrizione2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColorePrincipaleNull() As Boolean
            Return Me.IsNull(Me.tableArticoli.ColorePrincipaleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColorePrincipaleNull()
            Me(Me.tableArticoli.ColorePrincipaleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDisponibilitaNull() As Boolean
            Return Me.IsNull(Me.tableArticoli.DisponibilitaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDisponibilitaNull()
            Me(Me.tableArticoli.DisponibilitaColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' GroupMod, UserMod and DtaMod are plain cells. Clearing them stamps nothing
        ''' automatically, and any audit values must be written by the caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGroupModNull() As Boolean
            Return Me.IsNull(Me.tableArticoli.GroupModColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGroupModNull()
            Me(Me.tableArticoli.GroupModColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserModNull() As Boolean
            Return Me.IsNull(Me.tableArticoli.UserModColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserModNull()
            Me(Me.tableArticoli.UserModColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDtaModNull() As Boolean
            Return Me.IsNull(Me.tableArticoli.DtaModColumn)
        End Function
        
        ''' <summary>
        ''' Writing DBNull.Value raises the ColumnChanging event like any other assignment. A
        ''' handler on the table can still reject or react to the clear.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDtaModNull()
            Me(Me.tableArticoli.DtaModColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DesvarRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed view of the owning table. The constructor caches it so that each accessor reaches
        ''' the Desvar column objects without casting Me.Table again.
        ''' </summary>
        Private tableDesvar As DesvarDataTable
        
        ''' <summary>
        ''' Friend constructor: the typed table creates rows, for example through NewRow, and passes
        ''' the DataRowBuilder, so code outside the assembly cannot create rows directly. The CType
        ''' after MyBase.New needs the row's table to be a DesvarDataTable, otherwise it throws
        ''' InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDesvar = CType(Me.Table,DesvarDataTable)
        End Sub
        
        ''' <summary>
        ''' No Try block here. If the cell holds DBNull, CType raises a bare InvalidCastException
        ''' rather than a StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableDesvar.IDColumn),Global.System.Guid)
            End Get
            Set
                ' Stores the Guid as given. The indexer write marks the row Modified when it was
                ' Unchanged.
                Me(Me.tableDesvar.IDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' When the cell holds DBNull, CType(DBNull.Value, String) throws InvalidCastException. The
        ''' getter catches it and throws StrongTypingException, keeping the original as
        ''' InnerException. Check IsChiaveNull first to read the column without an exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Chiave() As String
            Get
                Try 
                    Return CType(Me(Me.tableDesvar.ChiaveColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Chiave' nella tabella 'Desvar' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDesvar.ChiaveColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A stored 5 comes back as 5. A DBNull cell makes the Integer conversion fail, and that
        ''' failure is rethrown as StrongTypingException naming Sequenza and Desvar.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sequenza() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDesvar.SequenzaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Sequenza' nella tabella 'Desvar' è DBNull.", e)
                End Try
            End Get
            Set
                ' The Integer passed in is boxed into the cell. SetSequenzaNull is the way to make
                ' the value empty again.
                Me(Me.tableDesvar.SequenzaColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same DBNull-to-StrongTypingException path as Chiave. Only the column and the message
        ''' text change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descrizione() As String
            Get
                Try 
                    Return CType(Me(Me.tableDesvar.DescrizioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Descrizione' nella tabella 'Desvar' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDesvar.DescrizioneColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same guarded read for Tag: a DBNull cell raises StrongTypingException, and any string
        ''' value is returned as stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tag() As String
            Get
                Try 
                    Return CType(Me(Me.tableDesvar.TagColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Tag' nella tabella 'Desvar' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDesvar.TagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same guarded read for Note. Use IsNoteNull before reading when the note may be absent.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Note() As String
            Get
                Try 
                    Return CType(Me(Me.tableDesvar.NoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Note' nella tabella 'Desvar' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDesvar.NoteColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same guarded read for Codice. A stored empty string is returned as is and does not count
        ''' as null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codice() As String
            Get
                Try 
                    Return CType(Me(Me.tableDesvar.CodiceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Codice' nella tabella 'Desvar' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDesvar.CodiceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like ID, DtaIns has no Try block. A DBNull cell surfaces as a plain InvalidCastException
        ''' from the Date conversion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DtaIns() As Date
            Get
                Return CType(Me(Me.tableDesvar.DtaInsColumn),Date)
            End Get
            Set
                Me(Me.tableDesvar.DtaInsColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike DtaIns, this getter wraps the DBNull failure in StrongTypingException. That
        ''' matches DtaMod having IsDtaModNull and SetDtaModNull while DtaIns has neither.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DtaMod() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDesvar.DtaModColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DtaMod' nella tabella 'Desvar' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDesvar.DtaModColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Is/Set pairs exist here for Chiave, Sequenza, Descrizione, Tag, Note, Codice and DtaMod
        ''' only. ID and DtaIns have none in this class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsChiaveNull() As Boolean
            Return Me.IsNull(Me.tableDesvar.ChiaveColumn)
        End Function
        
        ''' <summary>
        ''' After this call the Chiave getter throws StrongTypingException until a string is
        ''' assigned again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetChiaveNull()
            Me(Me.tableDesvar.ChiaveColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test this before reading Sequenza. It is the only way to tell an empty cell apart
        ''' without catching the exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSequenzaNull() As Boolean
            Return Me.IsNull(Me.tableDesvar.SequenzaColumn)
        End Function
        
        ''' <summary>
        ''' Storing DBNull in an Integer column is allowed only if the column permits nulls.
        ''' Otherwise ADO.NET raises NoNullAllowedException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSequenzaNull()
            Me(Me.tableDesvar.SequenzaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescrizioneNull() As Boolean
            Return Me.IsNull(Me.tableDesvar.DescrizioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescrizioneNull()
            Me(Me.tableDesvar.DescrizioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTagNull() As Boolean
            Return Me.IsNull(Me.tableDesvar.TagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTagNull()
            Me(Me.tableDesvar.TagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoteNull() As Boolean
            Return Me.IsNull(Me.tableDesvar.NoteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoteNull()
            Me(Me.tableDesvar.NoteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodiceNull() As Boolean
            Return Me.IsNull(Me.tableDesvar.CodiceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodiceNull()
            Me(Me.tableDesvar.CodiceColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True when no modification date is stored. The DtaMod getter would throw
        ''' StrongTypingException in that state.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDtaModNull() As Boolean
            Return Me.IsNull(Me.tableDesvar.DtaModColumn)
        End Function
        
        ''' <summary>
        ''' Clearing DtaMod leaves DtaIns as it was, because the two dates are separate cells.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDtaModNull()
            Me(Me.tableDesvar.DtaModColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SettingsRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached typed reference to the owning Settings table, assigned once by the constructor
        ''' and used by every accessor below.
        ''' </summary>
        Private tableSettings As SettingsDataTable
        
        ''' <summary>
        ''' Built only by the table through a DataRowBuilder. The cast assumes the row belongs to a
        ''' SettingsDataTable and throws InvalidCastException for any other table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSettings = CType(Me.Table,SettingsDataTable)
        End Sub
        
        ''' <summary>
        ''' Read without a guard: a DBNull ID fails with InvalidCastException, not
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableSettings.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableSettings.IDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A DBNull cell causes CType to throw InvalidCastException, which becomes
        ''' StrongTypingException naming Utente and Settings. IsUtenteNull lets a caller tell a row
        ''' with no user apart without catching the exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Utente() As String
            Get
                Try 
                    Return CType(Me(Me.tableSettings.UtenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Utente' nella tabella 'Settings' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSettings.UtenteColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same guarded read as Utente, for Sezione.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sezione() As String
            Get
                Try 
                    Return CType(Me(Me.tableSettings.SezioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Sezione' nella tabella 'Settings' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSettings.SezioneColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same guarded read for Chiave. Settings and Desvar each have their own Chiave column, and
        ''' this one reads the Settings column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Chiave() As String
            Get
                Try 
                    Return CType(Me(Me.tableSettings.ChiaveColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Chiave' nella tabella 'Settings' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSettings.ChiaveColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Valore comes back exactly as stored. A DBNull cell makes this getter throw
        ''' StrongTypingException, so test IsValoreNull before reading a setting that may be unset.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Valore() As String
            Get
                Try 
                    Return CType(Me(Me.tableSettings.ValoreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Valore' nella tabella 'Settings' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSettings.ValoreColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DtaIns has no null guard in this class either. A DBNull cell raises InvalidCastException
        ''' from the Date conversion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DtaIns() As Date
            Get
                Return CType(Me(Me.tableSettings.DtaInsColumn),Date)
            End Get
            Set
                Me(Me.tableSettings.DtaInsColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Wrapped in StrongTypingException on DBNull, matching the IsDtaModNull and SetDtaModNull
        ''' pair below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DtaMod() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSettings.DtaModColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DtaMod' nella tabella 'Settings' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSettings.DtaModColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Is/Set pairs cover Utente, Sezione, Chiave, Valore and DtaMod. ID and DtaIns have none.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUtenteNull() As Boolean
            Return Me.IsNull(Me.tableSettings.UtenteColumn)
        End Function
        
        ''' <summary>
        ''' Each Set call writes one cell only. Clearing Utente leaves Sezione, Chiave and Valore in
        ''' place.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUtenteNull()
            Me(Me.tableSettings.UtenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSezioneNull() As Boolean
            Return Me.IsNull(Me.tableSettings.SezioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSezioneNull()
            Me(Me.tableSettings.SezioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsChiaveNull() As Boolean
            Return Me.IsNull(Me.tableSettings.ChiaveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetChiaveNull()
            Me(Me.tableSettings.ChiaveColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when the setting has no stored value. Reading Valore in that state would throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsValoreNull() As Boolean
            Return Me.IsNull(Me.tableSettings.ValoreColumn)
        End Function
        
        ''' <summary>
        ''' After this call the row stays in the table with an empty Valore. It is not the same as
        ''' deleting the setting row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetValoreNull()
            Me(Me.tableSettings.ValoreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDtaModNull() As Boolean
            Return Me.IsNull(Me.tableSettings.DtaModColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDtaModNull()
            Me(Me.tableSettings.DtaModColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ListinoOrdineRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Caches the owning ListinoOrdineDataTable in tableListinoOrdine for the accessors below.
        ''' As in the other rows, only the table creates rows through a DataRowBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableListinoOrdine = CType(Me.Table,ListinoOrdineDataTable)
        End Sub
        
        ''' <summary>
        ''' Unlike the Desvar and Settings getters, this one checks IsAnnoStagioneNull first and
        ''' returns Nothing for DBNull, so reading never throws StrongTypingException. Callers must
        ''' handle a Nothing result before using string members on it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AnnoStagione() As String
            Get
                If Me.IsAnnoStagioneNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableListinoOrdine.AnnoStagioneColumn),String)
                End If
            End Get
            Set
                Me(Me.tableListinoOrdine.AnnoStagioneColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Null-tolerant like AnnoStagione: a DBNull cell returns Nothing and any stored string is
        ''' returned unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodiceListino() As String
            Get
                If Me.IsCodiceListinoNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableListinoOrdine.CodiceListinoColumn),String)
                End If
            End Get
            Set
                Me(Me.tableListinoOrdine.CodiceListinoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns Nothing when CodiceColore holds DBNull, otherwise the stored string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodiceColore() As String
            Get
                If Me.IsCodiceColoreNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableListinoOrdine.CodiceColoreColumn),String)
                End If
            End Get
            Set
                Me(Me.tableListinoOrdine.CodiceColoreColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns Nothing when DescrizioneColore holds DBNull. A stored empty string still comes
        ''' back as an empty string, so the two cases stay distinct.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DescrizioneColore() As String
            Get
                If Me.IsDescrizioneColoreNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableListinoOrdine.DescrizioneColoreColumn),String)
                End If
            End Get
            Set
                Me(Me.tableListinoOrdine.DescrizioneColoreColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns Nothing when Ubicazione holds DBNull, otherwise the stored string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ubicazione() As String
            Get
                If Me.IsUbicazioneNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableListinoOrdine.UbicazioneColumn),String)
                End If
            End Get
            Set
                Me(Me.tableListinoOrdine.UbicazioneColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ID has no null check. A DBNull cell fails the Guid conversion with InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableListinoOrdine.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableListinoOrdine.IDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns String.Empty, not Nothing, for DBNull. Both a DBNull cell and a stored "" give
        ''' "", so use IsLineaNull when the difference matters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Linea() As String
            Get
                If Me.IsLineaNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableListinoOrdine.LineaColumn),String)
                End If
            End Get
            Set
                Me(Me.tableListinoOrdine.LineaColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like Linea, a DBNull Codice reads as String.Empty. String operations on the result never
        ''' hit Nothing, but an unset Codice cannot be told from an empty one without IsCodiceNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codice() As String
            Get
                If Me.IsCodiceNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableListinoOrdine.CodiceColumn),String)
                End If
            End Get
            Set
                ' The setter writes the value straight into the cell. The empty-string
                ' substitution applies only when reading.
                Me(Me.tableListinoOrdine.CodiceColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
