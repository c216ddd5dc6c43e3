Namespace ContactNet
Partial Public Class ContactNetDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class OrdineAnagraficaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cap_Sped() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdineAnagrafica.Cap_SpedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Cap_Sped' nella tabella 'OrdineAnagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineAnagrafica.Cap_SpedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Localita_Sped() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdineAnagrafica.Localita_SpedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Localita_Sped' nella tabella 'OrdineAnagrafica' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineAnagrafica.Localita_SpedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Provincia_Sped() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdineAnagrafica.Provincia_SpedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Provincia_Sped' nella tabella 'OrdineAnagrafica' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdineAnagrafica.Provincia_SpedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodiceNull() As Boolean
            Return Me.IsNull(Me.tableOrdineAnagrafica.CodiceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodiceNull()
            Me(Me.tableOrdineAnagrafica.CodiceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRagioneSocialeNull() As Boolean
            Return Me.IsNull(Me.tableOrdineAnagrafica.RagioneSocialeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRagioneSocialeNull()
            Me(Me.tableOrdineAnagrafica.RagioneSocialeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDataNull() As Boolean
            Return Me.IsNull(Me.tableOrdineAnagrafica.DataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDataNull()
            Me(Me.tableOrdineAnagrafica.DataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAnnoStagioneNull() As Boolean
            Return Me.IsNull(Me.tableOrdineAnagrafica.AnnoStagioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAnnoStagioneNull()
            Me(Me.tableOrdineAnagrafica.AnnoStagioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatoOrdineNull() As Boolean
            Return Me.IsNull(Me.tableOrdineAnagrafica.StatoOrdineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatoOrdineNull()
            Me(Me.tableOrdineAnagrafica.StatoOrdineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatoEvasioneNull() As Boolean
            Return Me.IsNull(Me.tableOrdineAnagrafica.StatoEvasioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatoEvasioneNull()
            Me(Me.tableOrdineAnagrafica.StatoEvasioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAgenteNull() As Boolean
            Return Me.IsNull(Me.tableOrdineAnagrafica.AgenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAgenteNull()
            Me(Me.tableOrdineAnagrafica.AgenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalePezziNull() As Boolean
            Return Me.IsNull(Me.tableOrdineAnagrafica.TotalePezziColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalePezziNull()
            Me(Me.tableOrdineAnagrafica.TotalePezziColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotaleValoreLordoNull() As Boolean
            Return Me.IsNull(Me.tableOrdineAnagrafica.TotaleValoreLordoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotaleValoreLordoNull()
            Me(Me.tableOrdineAnagrafica.TotaleValoreLordoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodice_SpedNull() As Boolean
            Return Me.IsNull(Me.tableOrdineAnagrafica.Codice_SpedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodice_SpedNull()
            Me(Me.tableOrdineAnagrafica.Codice_SpedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRagioneSociale_SpedNull() As Boolean
            Return Me.IsNull(Me.tableOrdineAnagrafica.RagioneSociale_SpedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRagioneSociale_SpedNull()
            Me(Me.tableOrdineAnagrafica.RagioneSociale_SpedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIndirizzo_SpedNull() As Boolean
            Return Me.IsNull(Me.tableOrdineAnagrafica.Indirizzo_SpedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIndirizzo_SpedNull()
            Me(Me.tableOrdineAnagrafica.Indirizzo_SpedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCap_SpedNull() As Boolean
            Return Me.IsNull(Me.tableOrdineAnagrafica.Cap_SpedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCap_SpedNull()
            Me(Me.tableOrdineAnagrafica.Cap_SpedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLocalita_SpedNull() As Boolean
            Return Me.IsNull(Me.tableOrdineAnagrafica.Localita_SpedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLocalita_SpedNull()
            Me(Me.tableOrdineAnagrafica.Localita_SpedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProvincia_SpedNull() As Boolean
            Return Me.IsNull(Me.tableOrdineAnagrafica.Provincia_SpedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProvincia_SpedNull()
            Me(Me.tableOrdineAnagrafica.Provincia_SpedColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Ar_ColoriRow
        Inherits Global.System.Data.DataRow
        
        Private tableAr_Colori As Ar_ColoriDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAr_Colori = CType(Me.Table,Ar_ColoriDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Global.System.Guid
            Get
                Dim value As Object = Me(Me.tableAr_Colori.IDColumn)
                If (Not ((value) Is Nothing)) Then 
                    Return CType(value,Global.System.Guid)
                Else 
                    Return Nothing
                End If
            End Get
            Set
                Me(Me.tableAr_Colori.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Linea() As String
            Get
                Return CType(Me(Me.tableAr_Colori.LineaColumn),String)
            End Get
            Set
                Me(Me.tableAr_Colori.LineaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodiceArticolo() As String
            Get
                Return CType(Me(Me.tableAr_Colori.CodiceArticoloColumn),String)
            End Get
            Set
                Me(Me.tableAr_Colori.CodiceArticoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodiceColore() As String
            Get
                Return CType(Me(Me.tableAr_Colori.CodiceColoreColumn),String)
            End Get
            Set
                Me(Me.tableAr_Colori.CodiceColoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sequenza() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAr_Colori.SequenzaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Sequenza' nella tabella 'Ar_Colori' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAr_Colori.SequenzaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ubicazione() As String
            Get
                Try 
                    Return CType(Me(Me.tableAr_Colori.UbicazioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Ubicazione' nella tabella 'Ar_Colori' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAr_Colori.UbicazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descrizione() As String
            Get
                Try 
                    Return CType(Me(Me.tableAr_Colori.DescrizioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Descrizione' nella tabella 'Ar_Colori' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAr_Colori.DescrizioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DtaIns() As Date
            Get
                Return CType(Me(Me.tableAr_Colori.DtaInsColumn),Date)
            End Get
            Set
                Me(Me.tableAr_Colori.DtaInsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DtaMod() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAr_Colori.DtaModColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DtaMod' nella tabella 'Ar_Colori' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAr_Colori.DtaModColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSequenzaNull() As Boolean
            Return Me.IsNull(Me.tableAr_Colori.SequenzaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSequenzaNull()
            Me(Me.tableAr_Colori.SequenzaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUbicazioneNull() As Boolean
            Return Me.IsNull(Me.tableAr_Colori.UbicazioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUbicazioneNull()
            Me(Me.tableAr_Colori.UbicazioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescrizioneNull() As Boolean
            Return Me.IsNull(Me.tableAr_Colori.DescrizioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescrizioneNull()
            Me(Me.tableAr_Colori.DescrizioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDtaModNull() As Boolean
            Return Me.IsNull(Me.tableAr_Colori.DtaModColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDtaModNull()
            Me(Me.tableAr_Colori.DtaModColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class Ar_DisponibilitaRow
        Inherits Global.System.Data.DataRow
        
        Private tableAr_Disponibilita As Ar_DisponibilitaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAr_Disponibilita = CType(Me.Table,Ar_DisponibilitaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Global.System.Guid
            Get
                Dim value As Object = Me(Me.tableAr_Disponibilita.IDColumn)
                If (Not ((value) Is Nothing)) Then 
                    Return CType(value,Global.System.Guid)
                Else 
                    Return Nothing
                End If
            End Get
            Set
                Me(Me.tableAr_Disponibilita.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Linea() As String
            Get
                Return CType(Me(Me.tableAr_Disponibilita.LineaColumn),String)
            End Get
            Set
                Me(Me.tableAr_Disponibilita.LineaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodiceArticolo() As String
            Get
                Return CType(Me(Me.tableAr_Disponibilita.CodiceArticoloColumn),String)
            End Get
            Set
                Me(Me.tableAr_Disponibilita.CodiceArticoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodiceColore() As String
            Get
                Return CType(Me(Me.tableAr_Disponibilita.CodiceColoreColumn),String)
            End Get
            Set
                Me(Me.tableAr_Disponibilita.CodiceColoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Data() As Date
            Get
                Return CType(Me(Me.tableAr_Disponibilita.DataColumn),Date)
            End Get
            Set
                Me(Me.tableAr_Disponibilita.DataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAr_Disponibilita.QtaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta' nella tabella 'Ar_Disponibilita' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAr_Disponibilita.QtaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAr_Disponibilita.Qta1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta1' nella tabella 'Ar_Disponibilita' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAr_Disponibilita.Qta1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAr_Disponibilita.Qta2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta2' nella tabella 'Ar_Disponibilita' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAr_Disponibilita.Qta2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAr_Disponibilita.Qta3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta3' nella tabella 'Ar_Disponibilita' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAr_Disponibilita.Qta3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAr_Disponibilita.Qta4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta4' nella tabella 'Ar_Disponibilita' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAr_Disponibilita.Qta4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta5() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAr_Disponibilita.Qta5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta5' nella tabella 'Ar_Disponibilita' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAr_Disponibilita.Qta5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta6() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAr_Disponibilita.Qta6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta6' nella tabella 'Ar_Disponibilita' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAr_Disponibilita.Qta6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta7() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAr_Disponibilita.Qta7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta7' nella tabella 'Ar_Disponibilita' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAr_Disponibilita.Qta7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta8() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAr_Disponibilita.Qta8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta8' nella tabella 'Ar_Disponibilita' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAr_Disponibilita.Qta8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta9() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAr_Disponibilita.Qta9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta9' nella tabella 'Ar_Disponibilita' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAr_Disponibilita.Qta9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta10() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAr_Disponibilita.Qta10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta10' nella tabella 'Ar_Disponibilita' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAr_Disponibilita.Qta10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta11() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAr_Disponibilita.Qta11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta11' nella tabella 'Ar_Disponibilita' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAr_Disponibilita.Qta11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta12() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAr_Disponibilita.Qta12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta12' nella tabella 'Ar_Disponibilita' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAr_Disponibilita.Qta12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta13() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAr_Disponibilita.Qta13Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta13' nella tabella 'Ar_Disponibilita' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAr_Disponibilita.Qta13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta14() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAr_Disponibilita.Qta14Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta14' nella tabella 'Ar_Disponibilita' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAr_Disponibilita.Qta14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta15() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAr_Disponibilita.Qta15Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta15' nella tabella 'Ar_Disponibilita' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAr_Disponibilita.Qta15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta16() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAr_Disponibilita.Qta16Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta16' nella tabella 'Ar_Disponibilita' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAr_Disponibilita.Qta16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qta17() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAr_Disponibilita.Qta17Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qta17' nella tabella 'Ar_Disponibilita' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAr_Disponibilita.Qta17Column) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
