Namespace ContactNet
Partial Public Class ContactNetDS
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAr_Listini_tmp() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As ContactNetDS = New ContactNetDS()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AnagraficaDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnCodice As Global.System.Data.DataColumn
        
        Private columnRagioneSociale As Global.System.Data.DataColumn
        
        Private columnRagioneSociale2 As Global.System.Data.DataColumn
        
        Private columnIndirizzo As Global.System.Data.DataColumn
        
        Private columnCap As Global.System.Data.DataColumn
        
        Private columnLocalita As Global.System.Data.DataColumn
        
        Private columnProvincia As Global.System.Data.DataColumn
        
        Private columnPartitaIva As Global.System.Data.DataColumn
        
        Private columnCodiceFiscale As Global.System.Data.DataColumn
        
        Private columnTelUfficio1 As Global.System.Data.DataColumn
        
        Private columnTelUfficio2 As Global.System.Data.DataColumn
        
        Private columnTelUfficio3 As Global.System.Data.DataColumn
        
        Private columnFaxUfficio1 As Global.System.Data.DataColumn
        
        Private columnFaxUfficio2 As Global.System.Data.DataColumn
        
        Private columnE_Mail1 As Global.System.Data.DataColumn
        
        Private columnE_Mail2 As Global.System.Data.DataColumn
        
        Private columnWeb1 As Global.System.Data.DataColumn
        
        Private columnWeb2 As Global.System.Data.DataColumn
        
        Private columnAgente As Global.System.Data.DataColumn
        
        Private columnCategoria As Global.System.Data.DataColumn
        
        Private columnAttivita As Global.System.Data.DataColumn
        
        Private columnSpec_Attivita As Global.System.Data.DataColumn
        
        Private columnRapporto As Global.System.Data.DataColumn
        
        Private columnZona As Global.System.Data.DataColumn
        
        Private columnArea As Global.System.Data.DataColumn
        
        Private columnNs_Referente As Global.System.Data.DataColumn
        
        Private columnResponsabile As Global.System.Data.DataColumn
        
        Private columnProfilo As Global.System.Data.DataColumn
        
        Private columnStato As Global.System.Data.DataColumn
        
        Private columnID_Fatt As Global.System.Data.DataColumn
        
        Private columnCodice_Fatt As Global.System.Data.DataColumn
        
        Private columnRagioneSociale_Fatt As Global.System.Data.DataColumn
        
        Private columnRagioneSociale2_Fatt As Global.System.Data.DataColumn
        
        Private columnIndirizzo_Fatt As Global.System.Data.DataColumn
        
        Private columnCap_Fatt As Global.System.Data.DataColumn
        
        Private columnLocalita_Fatt As Global.System.Data.DataColumn
        
        Private columnProvincia_Fatt As Global.System.Data.DataColumn
        
        Private columnID_Sped As Global.System.Data.DataColumn
        
        Private columnCodice_Sped As Global.System.Data.DataColumn
        
        Private columnRagioneSociale_Sped As Global.System.Data.DataColumn
        
        Private columnRagioneSociale2_Sped As Global.System.Data.DataColumn
        
        Private columnIndirizzo_Sped As Global.System.Data.DataColumn
        
        Private columnCap_Sped As Global.System.Data.DataColumn
        
        Private columnLocalita_Sped As Global.System.Data.DataColumn
        
        Private columnProvincia_Sped As Global.System.Data.DataColumn
        
        Private columnIDListino As Global.System.Data.DataColumn
        
        Private columnScontoCliente As Global.System.Data.DataColumn
        
        Private columnScontoCassa As Global.System.Data.DataColumn
        
        Private columnReperibilita As Global.System.Data.DataColumn
        
        Private columnRicevimentoMerci As Global.System.Data.DataColumn
        
        Private columnRicevimentoAgenti As Global.System.Data.DataColumn
        
        Private columnAliquotaIva As Global.System.Data.DataColumn
        
        Private columnPagamento As Global.System.Data.DataColumn
        
        Private columnBancaAppoggio As Global.System.Data.DataColumn
        
        Private columnAgenzia As Global.System.Data.DataColumn
        
        Private columnABI As Global.System.Data.DataColumn
        
        Private columnCAB As Global.System.Data.DataColumn
        
        Private columnNumeroCC As Global.System.Data.DataColumn
        
        Private columnSpeseTrasporto As Global.System.Data.DataColumn
        
        Private columnSpeseIncasso As Global.System.Data.DataColumn
        
        Private columnID_Rif As Global.System.Data.DataColumn
        
        Private columnCodice_Rif As Global.System.Data.DataColumn
        
        Private columnID_Provv As Global.System.Data.DataColumn
        
        Private columnCodice_Provv As Global.System.Data.DataColumn
        
        Private columnNote As Global.System.Data.DataColumn
        
        Private columnTrasporto As Global.System.Data.DataColumn
        
        Private columnFido As Global.System.Data.DataColumn
        
        Private columnIndiceSolvibilita As Global.System.Data.DataColumn
        
        Private columnProvvigione As Global.System.Data.DataColumn
        
        Private columnDivisa As Global.System.Data.DataColumn
        
        Private columnNazione As Global.System.Data.DataColumn
        
        Private columnSconto1 As Global.System.Data.DataColumn
        
        Private columnSconto2 As Global.System.Data.DataColumn
        
        Private columnSconto3 As Global.System.Data.DataColumn
        
        Private columnMeseEsclusione1 As Global.System.Data.DataColumn
        
        Private columnMeseEsclusione2 As Global.System.Data.DataColumn
        
        Private columnProvvigione1 As Global.System.Data.DataColumn
        
        Private columnProvvigione2 As Global.System.Data.DataColumn
        
        Private columnProvvigione3 As Global.System.Data.DataColumn
        
        Private columnSconto1Max As Global.System.Data.DataColumn
        
        Private columnProvvigione1Min As Global.System.Data.DataColumn
        
        Private columnSconto2Max As Global.System.Data.DataColumn
        
        Private columnProvvigione2Min As Global.System.Data.DataColumn
        
        Private columnSconto3Max As Global.System.Data.DataColumn
        
        Private columnProvvigione3Min As Global.System.Data.DataColumn
        
        Private columnSinonimo As Global.System.Data.DataColumn
        
        Private columnSpeseTrasportoMax As Global.System.Data.DataColumn
        
        Private columnSpeseTrasportoPerc As Global.System.Data.DataColumn
        
        Private columnMezzoPreferenziale As Global.System.Data.DataColumn
        
        Private columnHostName As Global.System.Data.DataColumn
        
        Private columnGiro As Global.System.Data.DataColumn
        
        Private columnSequenza As Global.System.Data.DataColumn
        
        Private columnFrequenza As Global.System.Data.DataColumn
        
        Private columnNuovo As Global.System.Data.DataColumn
        
        Private columnModificato As Global.System.Data.DataColumn
        
        Private columnSegnalare As Global.System.Data.DataColumn
        
        Private columnSubAgente As Global.System.Data.DataColumn
        
        Private columnProvvSubAgente As Global.System.Data.DataColumn
        
        Private columnCodiceSconto1 As Global.System.Data.DataColumn
        
        Private columnCodiceSconto2 As Global.System.Data.DataColumn
        
        Private columnCodiceSconto3 As Global.System.Data.DataColumn
        
        Private columnCodiceSconto4 As Global.System.Data.DataColumn
        
        Private columnSconto4 As Global.System.Data.DataColumn
        
        Private columnSconto4Max As Global.System.Data.DataColumn
        
        Private columnProvvigione4 As Global.System.Data.DataColumn
        
        Private columnProvvigione4Min As Global.System.Data.DataColumn
        
        Private columnResa As Global.System.Data.DataColumn
        
        Private columnConsegna As Global.System.Data.DataColumn
        
        Private columnCausale As Global.System.Data.DataColumn
        
        Private columnCorriere As Global.System.Data.DataColumn
        
        Private columnMagazzino As Global.System.Data.DataColumn
        
        Private columnDecorrenzaPagamento As Global.System.Data.DataColumn
        
        Private columnFlags As Global.System.Data.DataColumn
        
        Private columnGroupIns As Global.System.Data.DataColumn
        
        Private columnUserIns As Global.System.Data.DataColumn
        
        Private columnDtaIns As Global.System.Data.DataColumn
        
        Private columnGroupMod As Global.System.Data.DataColumn
        
        Private columnUserMod As Global.System.Data.DataColumn
        
        Private columnDtaMod As Global.System.Data.DataColumn
        
        Private columnProprietari As Global.System.Data.DataColumn
        
        Private columnIpotesiOrdine As Global.System.Data.DataColumn
        
        Private columnNumDipendenti As Global.System.Data.DataColumn
        
        Private columnDaQuando As Global.System.Data.DataColumn
        
        Private columnBeni As Global.System.Data.DataColumn
        
        Private columnAltreAttivita As Global.System.Data.DataColumn
        
        Private columnAltriPuntiVendita As Global.System.Data.DataColumn
        
        Private columnFatturatoStimato As Global.System.Data.DataColumn
        
        Private columnTipologia As Global.System.Data.DataColumn
        
        Private columnPosizione As Global.System.Data.DataColumn
        
        Private columnNumeroVetrine As Global.System.Data.DataColumn
        
        Private columnAbitanti As Global.System.Data.DataColumn
        
        Private columnDimensioninegozio As Global.System.Data.DataColumn
        
        Private columnLivelloPrezzi As Global.System.Data.DataColumn
        
        Private columnAltriMarchi As Global.System.Data.DataColumn
        
        Private columnClassifica As Global.System.Data.DataColumn
        
        Private columnIBAN As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Anagrafica"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RagioneSocialeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRagioneSociale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RagioneSociale2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRagioneSociale2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IndirizzoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndirizzo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CapColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCap
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LocalitaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocalita
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProvinciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvincia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PartitaIvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartitaIva
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodiceFiscaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodiceFiscale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TelUfficio1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelUfficio1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TelUfficio2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelUfficio2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TelUfficio3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelUfficio3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FaxUfficio1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFaxUfficio1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FaxUfficio2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFaxUfficio2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property E_Mail1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnE_Mail1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property E_Mail2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnE_Mail2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Web1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeb1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Web2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeb2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AgenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAgente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CategoriaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCategoria
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AttivitaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAttivita
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Spec_AttivitaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpec_Attivita
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RapportoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRapporto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ZonaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZona
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AreaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArea
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ns_ReferenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNs_Referente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ResponsabileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResponsabile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProfiloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProfilo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStato
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ID_FattColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_Fatt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Codice_FattColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodice_Fatt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RagioneSociale_FattColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRagioneSociale_Fatt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RagioneSociale2_FattColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRagioneSociale2_Fatt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Indirizzo_FattColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndirizzo_Fatt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Cap_FattColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCap_Fatt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Localita_FattColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocalita_Fatt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Provincia_FattColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvincia_Fatt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ID_SpedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_Sped
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Codice_SpedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodice_Sped
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RagioneSociale_SpedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRagioneSociale_Sped
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RagioneSociale2_SpedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRagioneSociale2_Sped
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Indirizzo_SpedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndirizzo_Sped
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Cap_SpedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCap_Sped
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Localita_SpedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocalita_Sped
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Provincia_SpedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvincia_Sped
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDListinoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDListino
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ScontoClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnScontoCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ScontoCassaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnScontoCassa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReperibilitaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReperibilita
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RicevimentoMerciColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRicevimentoMerci
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RicevimentoAgentiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRicevimentoAgenti
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AliquotaIvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAliquotaIva
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PagamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPagamento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BancaAppoggioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBancaAppoggio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AgenziaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAgenzia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ABIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnABI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CABColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumeroCCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroCC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SpeseTrasportoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpeseTrasporto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SpeseIncassoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpeseIncasso
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ID_RifColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_Rif
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Codice_RifColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodice_Rif
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ID_ProvvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_Provv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Codice_ProvvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodice_Provv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNote
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TrasportoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrasporto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFido
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IndiceSolvibilitaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndiceSolvibilita
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProvvigioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvvigione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DivisaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDivisa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNazione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sconto1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSconto1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sconto2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSconto2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sconto3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSconto3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MeseEsclusione1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMeseEsclusione1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MeseEsclusione2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMeseEsclusione2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Provvigione1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvvigione1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Provvigione2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvvigione2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Provvigione3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvvigione3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sconto1MaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSconto1Max
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Provvigione1MinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvvigione1Min
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sconto2MaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSconto2Max
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Provvigione2MinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvvigione2Min
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sconto3MaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSconto3Max
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Provvigione3MinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvvigione3Min
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SinonimoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSinonimo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SpeseTrasportoMaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpeseTrasportoMax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SpeseTrasportoPercColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpeseTrasportoPerc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MezzoPreferenzialeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMezzoPreferenziale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HostNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHostName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GiroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGiro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SequenzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSequenza
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FrequenzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFrequenza
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NuovoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNuovo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ModificatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModificato
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SegnalareColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSegnalare
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SubAgenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubAgente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProvvSubAgenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvvSubAgente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodiceSconto1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodiceSconto1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodiceSconto2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodiceSconto2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodiceSconto3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodiceSconto3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodiceSconto4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodiceSconto4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sconto4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSconto4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sconto4MaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSconto4Max
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Provvigione4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvvigione4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Provvigione4MinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvvigione4Min
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ResaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ConsegnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConsegna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CausaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCausale
            End Get
        End Property
        
        Public Event AnagraficaRowChanging As AnagraficaRowChangeEventHandler
        
        Public Event AnagraficaRowChanged As AnagraficaRowChangeEventHandler
        
        Public Event AnagraficaRowDeleting As AnagraficaRowChangeEventHandler
        
        Public Event AnagraficaRowDeleted As AnagraficaRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
