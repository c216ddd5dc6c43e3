Namespace ContactNet
Partial Public Class ContactNetDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ListinoOrdineRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipoNull() As Boolean
            Return Me.IsNull(Me.tableListinoOrdine.TipoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipoNull()
            Me(Me.tableListinoOrdine.TipoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaglieNull() As Boolean
            Return Me.IsNull(Me.tableListinoOrdine.TaglieColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaglieNull()
            Me(Me.tableListinoOrdine.TaglieColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTagliaMinNull() As Boolean
            Return Me.IsNull(Me.tableListinoOrdine.TagliaMinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTagliaMinNull()
            Me(Me.tableListinoOrdine.TagliaMinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTagliaMaxNull() As Boolean
            Return Me.IsNull(Me.tableListinoOrdine.TagliaMaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTagliaMaxNull()
            Me(Me.tableListinoOrdine.TagliaMaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTagliaMaxPrezzo1Null() As Boolean
            Return Me.IsNull(Me.tableListinoOrdine.TagliaMaxPrezzo1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTagliaMaxPrezzo1Null()
            Me(Me.tableListinoOrdine.TagliaMaxPrezzo1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTagliaMaxPrezzo2Null() As Boolean
            Return Me.IsNull(Me.tableListinoOrdine.TagliaMaxPrezzo2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTagliaMaxPrezzo2Null()
            Me(Me.tableListinoOrdine.TagliaMaxPrezzo2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTagliaMaxPrezzo3Null() As Boolean
            Return Me.IsNull(Me.tableListinoOrdine.TagliaMaxPrezzo3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTagliaMaxPrezzo3Null()
            Me(Me.tableListinoOrdine.TagliaMaxPrezzo3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObsoletoNull() As Boolean
            Return Me.IsNull(Me.tableListinoOrdine.ObsoletoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObsoletoNull()
            Me(Me.tableListinoOrdine.ObsoletoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDataObsolescenzaNull() As Boolean
            Return Me.IsNull(Me.tableListinoOrdine.DataObsolescenzaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDataObsolescenzaNull()
            Me(Me.tableListinoOrdine.DataObsolescenzaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsComposizioneNull() As Boolean
            Return Me.IsNull(Me.tableListinoOrdine.ComposizioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetComposizioneNull()
            Me(Me.tableListinoOrdine.ComposizioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrigineNull() As Boolean
            Return Me.IsNull(Me.tableListinoOrdine.OrigineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOrigineNull()
            Me(Me.tableListinoOrdine.OrigineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCostoNull() As Boolean
            Return Me.IsNull(Me.tableListinoOrdine.CostoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCostoNull()
            Me(Me.tableListinoOrdine.CostoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrezzoNull() As Boolean
            Return Me.IsNull(Me.tableListinoOrdine.PrezzoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrezzoNull()
            Me(Me.tableListinoOrdine.PrezzoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImmagineNull() As Boolean
            Return Me.IsNull(Me.tableListinoOrdine.ImmagineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImmagineNull()
            Me(Me.tableListinoOrdine.ImmagineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsID_RifNull() As Boolean
            Return Me.IsNull(Me.tableListinoOrdine.ID_RifColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetID_RifNull()
            Me(Me.tableListinoOrdine.ID_RifColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodice_RifNull() As Boolean
            Return Me.IsNull(Me.tableListinoOrdine.Codice_RifColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodice_RifNull()
            Me(Me.tableListinoOrdine.Codice_RifColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsID_ProvvNull() As Boolean
            Return Me.IsNull(Me.tableListinoOrdine.ID_ProvvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetID_ProvvNull()
            Me(Me.tableListinoOrdine.ID_ProvvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodice_ProvvNull() As Boolean
            Return Me.IsNull(Me.tableListinoOrdine.Codice_ProvvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodice_ProvvNull()
            Me(Me.tableListinoOrdine.Codice_ProvvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFlagsNull() As Boolean
            Return Me.IsNull(Me.tableListinoOrdine.FlagsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFlagsNull()
            Me(Me.tableListinoOrdine.FlagsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoteNull() As Boolean
            Return Me.IsNull(Me.tableListinoOrdine.NoteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoteNull()
            Me(Me.tableListinoOrdine.NoteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCampagnaNull() As Boolean
            Return Me.IsNull(Me.tableListinoOrdine.CampagnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCampagnaNull()
            Me(Me.tableListinoOrdine.CampagnaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescrizione2Null() As Boolean
            Return Me.IsNull(Me.tableListinoOrdine.Descrizione2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescrizione2Null()
            Me(Me.tableListinoOrdine.Descrizione2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColorePrincipaleNull() As Boolean
            Return Me.IsNull(Me.tableListinoOrdine.ColorePrincipaleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColorePrincipaleNull()
            Me(Me.tableListinoOrdine.ColorePrincipaleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDisponibilitaNull() As Boolean
            Return Me.IsNull(Me.tableListinoOrdine.DisponibilitaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDisponibilitaNull()
            Me(Me.tableListinoOrdine.DisponibilitaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGroupInsNull() As Boolean
            Return Me.IsNull(Me.tableListinoOrdine.GroupInsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGroupInsNull()
            Me(Me.tableListinoOrdine.GroupInsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserInsNull() As Boolean
            Return Me.IsNull(Me.tableListinoOrdine.UserInsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserInsNull()
            Me(Me.tableListinoOrdine.UserInsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDtaInsNull() As Boolean
            Return Me.IsNull(Me.tableListinoOrdine.DtaInsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDtaInsNull()
            Me(Me.tableListinoOrdine.DtaInsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGroupModNull() As Boolean
            Return Me.IsNull(Me.tableListinoOrdine.GroupModColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGroupModNull()
            Me(Me.tableListinoOrdine.GroupModColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserModNull() As Boolean
            Return Me.IsNull(Me.tableListinoOrdine.UserModColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserModNull()
            Me(Me.tableListinoOrdine.UserModColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDtaModNull() As Boolean
            Return Me.IsNull(Me.tableListinoOrdine.DtaModColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDtaModNull()
            Me(Me.tableListinoOrdine.DtaModColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Sk_DomandeRow
        Inherits Global.System.Data.DataRow
        
        Private tableSk_Domande As Sk_DomandeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSk_Domande = CType(Me.Table,Sk_DomandeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDDomanda() As System.Guid
            Get
                Return CType(Me(Me.tableSk_Domande.IDDomandaColumn),System.Guid)
            End Get
            Set
                Me(Me.tableSk_Domande.IDDomandaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDFamiglia() As System.Guid
            Get
                Return CType(Me(Me.tableSk_Domande.IDFamigliaColumn),System.Guid)
            End Get
            Set
                Me(Me.tableSk_Domande.IDFamigliaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sequenza() As Integer
            Get
                Return CType(Me(Me.tableSk_Domande.SequenzaColumn),Integer)
            End Get
            Set
                Me(Me.tableSk_Domande.SequenzaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesDomanda() As String
            Get
                Return CType(Me(Me.tableSk_Domande.DesDomandaColumn),String)
            End Get
            Set
                Me(Me.tableSk_Domande.DesDomandaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Libero() As Boolean
            Get
                Return CType(Me(Me.tableSk_Domande.LiberoColumn),Boolean)
            End Get
            Set
                Me(Me.tableSk_Domande.LiberoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Elenco() As Boolean
            Get
                Return CType(Me(Me.tableSk_Domande.ElencoColumn),Boolean)
            End Get
            Set
                Me(Me.tableSk_Domande.ElencoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tipo() As String
            Get
                Try 
                    Return CType(Me(Me.tableSk_Domande.TipoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Tipo' nella tabella 'Sk_Domande' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSk_Domande.TipoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MapPoint() As Boolean
            Get
                Return CType(Me(Me.tableSk_Domande.MapPointColumn),Boolean)
            End Get
            Set
                Me(Me.tableSk_Domande.MapPointColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sk_FamiglieRow() As Sk_FamiglieRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Sk_Domande_Sk_Famiglie")),Sk_FamiglieRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Sk_Domande_Sk_Famiglie"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipoNull() As Boolean
            Return Me.IsNull(Me.tableSk_Domande.TipoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipoNull()
            Me(Me.tableSk_Domande.TipoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetSk_RisposteRows() As Sk_RisposteRow()
            If (Me.Table.ChildRelations("FK_Sk_Risposte_Sk_Domande") Is Nothing) Then
                Return New Sk_RisposteRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_Sk_Risposte_Sk_Domande")),Sk_RisposteRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetSk_ValoriRows() As Sk_ValoriRow()
            If (Me.Table.ChildRelations("FK_Sk_Valori_Sk_Domande") Is Nothing) Then
                Return New Sk_ValoriRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_Sk_Valori_Sk_Domande")),Sk_ValoriRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Sk_FamiglieRow
        Inherits Global.System.Data.DataRow
        
        Private tableSk_Famiglie As Sk_FamiglieDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSk_Famiglie = CType(Me.Table,Sk_FamiglieDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDFamiglia() As System.Guid
            Get
                Return CType(Me(Me.tableSk_Famiglie.IDFamigliaColumn),System.Guid)
            End Get
            Set
                Me(Me.tableSk_Famiglie.IDFamigliaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDSkeda() As System.Guid
            Get
                Return CType(Me(Me.tableSk_Famiglie.IDSkedaColumn),System.Guid)
            End Get
            Set
                Me(Me.tableSk_Famiglie.IDSkedaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sequenza() As Integer
            Get
                Return CType(Me(Me.tableSk_Famiglie.SequenzaColumn),Integer)
            End Get
            Set
                Me(Me.tableSk_Famiglie.SequenzaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesFamiglia() As String
            Get
                Return CType(Me(Me.tableSk_Famiglie.DesFamigliaColumn),String)
            End Get
            Set
                Me(Me.tableSk_Famiglie.DesFamigliaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SkedeRow() As SkedeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Sk_Famiglie_Skede")),SkedeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Sk_Famiglie_Skede"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetSk_DomandeRows() As Sk_DomandeRow()
            If (Me.Table.ChildRelations("FK_Sk_Domande_Sk_Famiglie") Is Nothing) Then
                Return New Sk_DomandeRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_Sk_Domande_Sk_Famiglie")),Sk_DomandeRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class Sk_RisposteRow
        Inherits Global.System.Data.DataRow
        
        Private tableSk_Risposte As Sk_RisposteDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSk_Risposte = CType(Me.Table,Sk_RisposteDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDRisposta() As System.Guid
            Get
                Return CType(Me(Me.tableSk_Risposte.IDRispostaColumn),System.Guid)
            End Get
            Set
                Me(Me.tableSk_Risposte.IDRispostaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDDomanda() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableSk_Risposte.IDDomandaColumn),System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IDDomanda' nella tabella 'Sk_Risposte' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSk_Risposte.IDDomandaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDRecord() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableSk_Risposte.IDRecordColumn),System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IDRecord' nella tabella 'Sk_Risposte' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSk_Risposte.IDRecordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Risposta() As String
            Get
                Return CType(Me(Me.tableSk_Risposte.RispostaColumn),String)
            End Get
            Set
                Me(Me.tableSk_Risposte.RispostaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ultimo() As Boolean
            Get
                Return CType(Me(Me.tableSk_Risposte.UltimoColumn),Boolean)
            End Get
            Set
                Me(Me.tableSk_Risposte.UltimoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserIns() As String
            Get
                Try 
                    Return CType(Me(Me.tableSk_Risposte.UserInsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'UserIns' nella tabella 'Sk_Risposte' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSk_Risposte.UserInsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DtaIns() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSk_Risposte.DtaInsColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DtaIns' nella tabella 'Sk_Risposte' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSk_Risposte.DtaInsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserMod() As String
            Get
                Try 
                    Return CType(Me(Me.tableSk_Risposte.UserModColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'UserMod' nella tabella 'Sk_Risposte' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSk_Risposte.UserModColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DtaMod() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSk_Risposte.DtaModColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DtaMod' nella tabella 'Sk_Risposte' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSk_Risposte.DtaModColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ValoreRisposta() As String
            Get
                If Me.IsValoreRispostaNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableSk_Risposte.ValoreRispostaColumn),String)
                End If
            End Get
            Set
                Me(Me.tableSk_Risposte.ValoreRispostaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sk_DomandeRow() As Sk_DomandeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Sk_Risposte_Sk_Domande")),Sk_DomandeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Sk_Risposte_Sk_Domande"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDDomandaNull() As Boolean
            Return Me.IsNull(Me.tableSk_Risposte.IDDomandaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDDomandaNull()
            Me(Me.tableSk_Risposte.IDDomandaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDRecordNull() As Boolean
            Return Me.IsNull(Me.tableSk_Risposte.IDRecordColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDRecordNull()
            Me(Me.tableSk_Risposte.IDRecordColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserInsNull() As Boolean
            Return Me.IsNull(Me.tableSk_Risposte.UserInsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserInsNull()
            Me(Me.tableSk_Risposte.UserInsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDtaInsNull() As Boolean
            Return Me.IsNull(Me.tableSk_Risposte.DtaInsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDtaInsNull()
            Me(Me.tableSk_Risposte.DtaInsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserModNull() As Boolean
            Return Me.IsNull(Me.tableSk_Risposte.UserModColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserModNull()
            Me(Me.tableSk_Risposte.UserModColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDtaModNull() As Boolean
            Return Me.IsNull(Me.tableSk_Risposte.DtaModColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDtaModNull()
            Me(Me.tableSk_Risposte.DtaModColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsValoreRispostaNull() As Boolean
            Return Me.IsNull(Me.tableSk_Risposte.ValoreRispostaColumn)
        End Function
        
    End Class
    
End Class
End Namespace
