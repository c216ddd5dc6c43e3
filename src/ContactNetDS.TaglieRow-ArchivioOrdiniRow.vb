' Gives typed access and null handling to rows of two tables in the ContactNet dataset. TaglieRow
' offers, for its Taglia columns and DtaMod, an Is...Null function that asks DataRow.IsNull
' whether the field holds DBNull, and a Set...Null sub that stores Convert.DBNull into it; both
' reach the column through the row's tableTaglie reference. ArchivioOrdiniRow caches its owning
' ArchivioOrdiniDataTable in its constructor, and every property then reads or writes one field
' through that table's column objects. Most getters turn an InvalidCastException from the
' conversion into a StrongTypingException naming the column, while RagioneSociale and
' NumeroOrdineT let it through unchanged.
Option Strict Off
Option Explicit On

Namespace ContactNet
Partial Public Class ContactNetDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TaglieRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Writes Convert.DBNull, the same object as DBNull.Value, through the DataRow indexer. The
        ''' usual column-changing and column-changed events fire, and the row state moves as for any
        ''' other edit. Afterwards IsNull on Taglia5 reports True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaglia5Null()
            Me(Me.tableTaglie.Taglia5Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' DataRow.IsNull checks the row's default version of the field and only asks whether it is
        ''' DBNull. The default version is the proposed value while an edit is open and the current
        ''' value otherwise. It never converts the value, so it cannot fail the way a typed read
        ''' can. Testing it first is how a caller avoids converting a DBNull Taglia6.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaglia6Null() As Boolean
            Return Me.IsNull(Me.tableTaglie.Taglia6Column)
        End Function
        
        ''' <summary>
        ''' Clears Taglia6 to DBNull. IsTaglia6Null then returns True until some value is written
        ''' back into the column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaglia6Null()
            Me(Me.tableTaglie.Taglia6Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The Is/Set pairs from here on, numbered up to Taglia30, differ only in the column object
        ''' they pass. Adding or renaming one of these columns means adding or renaming its pair in
        ''' the same way.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaglia7Null() As Boolean
            Return Me.IsNull(Me.tableTaglie.Taglia7Column)
        End Function
        
        ''' <summary>
        ''' Worked case: a row whose Taglia7 holds a value gives IsTaglia7Null False. After
        ''' SetTaglia7Null it gives True, and an Unchanged row becomes Modified, because the write
        ''' goes through the indexer outside any open edit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaglia7Null()
            Me(Me.tableTaglie.Taglia7Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Passing the DataColumn object rather than a column name avoids a name lookup on every
        ''' call.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaglia8Null() As Boolean
            Return Me.IsNull(Me.tableTaglie.Taglia8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaglia8Null()
            ' Because the write goes through the indexer, a ReadOnly Taglia8 column would make
            ' this raise the DataRow's read-only exception instead of clearing the field.
            Me(Me.tableTaglie.Taglia8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaglia9Null() As Boolean
            Return Me.IsNull(Me.tableTaglie.Taglia9Column)
        End Function
        
        ''' <summary>
        ''' Only the current version of the field is replaced. On a Modified row, RejectChanges puts
        ''' back the original Taglia9 value that this sub overwrote.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaglia9Null()
            Me(Me.tableTaglie.Taglia9Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Inside an open BeginEdit, this reads the proposed value. A SetTaglia10Null made during
        ''' the edit therefore already shows as True before EndEdit is called.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaglia10Null() As Boolean
            Return Me.IsNull(Me.tableTaglie.Taglia10Column)
        End Function
        
        ''' <summary>
        ''' Within an open edit, the change to DBNull is only proposed. CancelEdit drops it, and
        ''' IsTaglia10Null returns to its earlier answer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaglia10Null()
            Me(Me.tableTaglie.Taglia10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaglia11Null() As Boolean
            Return Me.IsNull(Me.tableTaglie.Taglia11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaglia11Null()
            Me(Me.tableTaglie.Taglia11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaglia12Null() As Boolean
            Return Me.IsNull(Me.tableTaglie.Taglia12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaglia12Null()
            Me(Me.tableTaglie.Taglia12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaglia13Null() As Boolean
            Return Me.IsNull(Me.tableTaglie.Taglia13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaglia13Null()
            Me(Me.tableTaglie.Taglia13Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A deleted row has no current version to test, so calling this or any other Is...Null
        ''' method on it raises an exception rather than returning a Boolean.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaglia14Null() As Boolean
            Return Me.IsNull(Me.tableTaglie.Taglia14Column)
        End Function
        
        ''' <summary>
        ''' Setting DBNull on a deleted row fails in the same way, since the indexer refuses writes
        ''' to deleted rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaglia14Null()
            Me(Me.tableTaglie.Taglia14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaglia15Null() As Boolean
            Return Me.IsNull(Me.tableTaglie.Taglia15Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaglia15Null()
            Me(Me.tableTaglie.Taglia15Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaglia16Null() As Boolean
            Return Me.IsNull(Me.tableTaglie.Taglia16Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaglia16Null()
            Me(Me.tableTaglie.Taglia16Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaglia17Null() As Boolean
            Return Me.IsNull(Me.tableTaglie.Taglia17Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaglia17Null()
            Me(Me.tableTaglie.Taglia17Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaglia18Null() As Boolean
            Return Me.IsNull(Me.tableTaglie.Taglia18Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaglia18Null()
            Me(Me.tableTaglie.Taglia18Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns a plain Boolean and never throws for a DBNull field, so it is the check to put
        ''' in a loop that scans the Taglia columns of many rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaglia19Null() As Boolean
            Return Me.IsNull(Me.tableTaglie.Taglia19Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaglia19Null()
            Me(Me.tableTaglie.Taglia19Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaglia20Null() As Boolean
            Return Me.IsNull(Me.tableTaglie.Taglia20Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaglia20Null()
            Me(Me.tableTaglie.Taglia20Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaglia21Null() As Boolean
            Return Me.IsNull(Me.tableTaglie.Taglia21Column)
        End Function
        
        ''' <summary>
        ''' Raises the same row events as a normal assignment, so any handler watching Taglia21 also
        ''' sees a change to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaglia21Null()
            Me(Me.tableTaglie.Taglia21Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaglia22Null() As Boolean
            Return Me.IsNull(Me.tableTaglie.Taglia22Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaglia22Null()
            Me(Me.tableTaglie.Taglia22Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaglia23Null() As Boolean
            Return Me.IsNull(Me.tableTaglie.Taglia23Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaglia23Null()
            Me(Me.tableTaglie.Taglia23Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaglia24Null() As Boolean
            Return Me.IsNull(Me.tableTaglie.Taglia24Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaglia24Null()
            Me(Me.tableTaglie.Taglia24Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaglia25Null() As Boolean
            Return Me.IsNull(Me.tableTaglie.Taglia25Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaglia25Null()
            Me(Me.tableTaglie.Taglia25Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaglia26Null() As Boolean
            Return Me.IsNull(Me.tableTaglie.Taglia26Column)
        End Function
        
        ''' <summary>
        ''' Setting the field to DBNull twice is harmless. The second call stores the same DBNull
        ''' again, and IsTaglia26Null stays True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaglia26Null()
            Me(Me.tableTaglie.Taglia26Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaglia27Null() As Boolean
            Return Me.IsNull(Me.tableTaglie.Taglia27Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaglia27Null()
            Me(Me.tableTaglie.Taglia27Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaglia28Null() As Boolean
            Return Me.IsNull(Me.tableTaglie.Taglia28Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaglia28Null()
            Me(Me.tableTaglie.Taglia28Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaglia29Null() As Boolean
            Return Me.IsNull(Me.tableTaglie.Taglia29Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaglia29Null()
            Me(Me.tableTaglie.Taglia29Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Taglia30 is the highest-numbered Taglia column that these methods handle.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaglia30Null() As Boolean
            Return Me.IsNull(Me.tableTaglie.Taglia30Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaglia30Null()
            Me(Me.tableTaglie.Taglia30Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' DtaMod gets the same pair as the Taglia columns. IsDtaModNull lets a caller tell an
        ''' unset DtaMod from a stored value without converting the field.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDtaModNull() As Boolean
            Return Me.IsNull(Me.tableTaglie.DtaModColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull into DtaMod through the indexer, with the same events and row-state change
        ''' as the Set methods for the Taglia columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDtaModNull()
            Me(Me.tableTaglie.DtaModColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ArchivioOrdiniRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Declared Friend, so only code in this assembly can call it, and it needs a
        ''' DataRowBuilder, which the DataTable itself supplies when it builds a row. The base
        ''' constructor binds the row to its table first, which is what makes Me.Table usable on the
        ''' next line.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Casting once here gives every property below direct access to the typed column
            ' objects. A row bound to a table of any other type fails this cast with
            ' InvalidCastException.
            Me.tableArchivioOrdini = CType(Me.Table,ArchivioOrdiniDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codice() As String
            Get
                ' CType converts the stored object to String, and a DBNull field makes that
                ' conversion throw InvalidCastException. The catch matches any
                ' InvalidCastException from this line, so the rethrown message names DBNull
                ' whatever value caused it.
                Try 
                    Return CType(Me(Me.tableArchivioOrdini.CodiceColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message, in Italian, names the column and the table and says the value
                    ' is DBNull. The original exception is kept as InnerException.
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Codice' nella tabella 'ArchivioOrdini' è DBNull.", e)
                End Try
            End Get
            Set
                ' The setter stores the String as given. The DataRow indexer then enforces the
                ' column's type and any constraints defined on the column or table, and raises its
                ' own exception when a value breaks them.
                Me(Me.tableArchivioOrdini.CodiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RagioneSociale() As String
            Get
                ' This getter has no catch, unlike Codice. A DBNull RagioneSociale lets the
                ' InvalidCastException from CType reach the caller unchanged, so code that catches
                ' only StrongTypingException will not intercept it.
                Return CType(Me(Me.tableArchivioOrdini.RagioneSocialeColumn),String)
            End Get
            Set
                Me(Me.tableArchivioOrdini.RagioneSocialeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RagioneSociale2() As String
            Get
                Try 
                    ' Follows the Codice pattern. The & line continuation below only splits the
                    ' message literal, which still reads as one string.
                    Return CType(Me(Me.tableArchivioOrdini.RagioneSociale2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'RagioneSociale2' nella tabella 'ArchivioOrdini' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioOrdini.RagioneSociale2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Indirizzo() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivioOrdini.IndirizzoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Indirizzo' nella tabella 'ArchivioOrdini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioOrdini.IndirizzoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cap() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivioOrdini.CapColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Cap' nella tabella 'ArchivioOrdini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioOrdini.CapColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Localita() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivioOrdini.LocalitaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Localita' nella tabella 'ArchivioOrdini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioOrdini.LocalitaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Provincia() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivioOrdini.ProvinciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Provincia' nella tabella 'ArchivioOrdini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioOrdini.ProvinciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PartitaIva() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivioOrdini.PartitaIvaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PartitaIva' nella tabella 'ArchivioOrdini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioOrdini.PartitaIvaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodiceFiscale() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivioOrdini.CodiceFiscaleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceFiscale' nella tabella 'ArchivioOrdini' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioOrdini.CodiceFiscaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TelUfficio1() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivioOrdini.TelUfficio1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TelUfficio1' nella tabella 'ArchivioOrdini' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioOrdini.TelUfficio1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumeroOrdineT() As String
            Get
                ' Like RagioneSociale, this is read without a try block, so a DBNull NumeroOrdineT
                ' surfaces as a plain InvalidCastException.
                Return CType(Me(Me.tableArchivioOrdini.NumeroOrdineTColumn),String)
            End Get
            Set
                Me(Me.tableArchivioOrdini.NumeroOrdineTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Data() As Date
            Get
                Try 
                    ' Date is a value type and has no empty value to return for DBNull. A DBNull
                    ' in Data therefore always ends in the StrongTypingException, and an unfilled
                    ' date must be detected with the row's IsNull before reading.
                    Return CType(Me(Me.tableArchivioOrdini.DataColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Data' nella tabella 'ArchivioOrdini' è DBNull.", e)
                End Try
            End Get
            Set
                ' The assigned Date is boxed into the field. This setter cannot store DBNull, so
                ' clearing Data takes a direct DBNull write through the row's indexer.
                Me(Me.tableArchivioOrdini.DataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AnnoStagione() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivioOrdini.AnnoStagioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnnoStagione' nella tabella 'ArchivioOrdini' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioOrdini.AnnoStagioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tipo() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivioOrdini.TipoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Tipo' nella tabella 'ArchivioOrdini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioOrdini.TipoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Causale() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivioOrdini.CausaleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Causale' nella tabella 'ArchivioOrdini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioOrdini.CausaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDAnagrafica() As Global.System.Guid
            Get
                Try 
                    ' Guid is a value type too, so a DBNull IDAnagrafica cannot come back as an
                    ' empty result and is reported through the StrongTypingException instead.
                    Return CType(Me(Me.tableArchivioOrdini.IDAnagraficaColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IDAnagrafica' nella tabella 'ArchivioOrdini' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                ' Stores the Guid boxed. As with Data, DBNull cannot be written through this
                ' property.
                Me(Me.tableArchivioOrdini.IDAnagraficaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StatoOrdine() As String
            Get
                Try 
                    ' String columns such as StatoOrdine can come back as Nothing only if the
                    ' field holds Nothing. DBNull always goes down the exception path.
                    Return CType(Me(Me.tableArchivioOrdini.StatoOrdineColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'StatoOrdine' nella tabella 'ArchivioOrdini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioOrdini.StatoOrdineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StatoEvasione() As String
            Get
                Try 
                    ' StatoEvasione is read and written independently of StatoOrdine. Nothing in
                    ' this row ties the two fields together.
                    Return CType(Me(Me.tableArchivioOrdini.StatoEvasioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'StatoEvasione' nella tabella 'ArchivioOrdini' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioOrdini.StatoEvasioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Agente() As String
            Get
                Try 
                    ' Agente and SubAgente below are separate fields, each with its own DBNull
                    ' check.
                    Return CType(Me(Me.tableArchivioOrdini.AgenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Agente' nella tabella 'ArchivioOrdini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioOrdini.AgenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Provvigione() As Decimal
            Get
                Try 
                    ' Worked case: a field holding 7.5 comes back as 7.5D. A DBNull field throws
                    ' StrongTypingException, whose InnerException is the InvalidCastException from
                    ' CType.
                    Return CType(Me(Me.tableArchivioOrdini.ProvvigioneColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Provvigione' nella tabella 'ArchivioOrdini' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                ' The indexer stores the boxed Decimal. If it cannot convert the value to the
                ' column's DataType, it raises an ArgumentException instead of writing the value.
                Me(Me.tableArchivioOrdini.ProvvigioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubAgente() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivioOrdini.SubAgenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SubAgente' nella tabella 'ArchivioOrdini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioOrdini.SubAgenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubAgente_Provv() As Decimal
            Get
                Try 
                    ' Same Decimal rule as Provvigione. A DBNull SubAgente_Provv throws and does
                    ' not read as zero.
                    Return CType(Me(Me.tableArchivioOrdini.SubAgente_ProvvColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SubAgente_Provv' nella tabella 'ArchivioOrdini' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioOrdini.SubAgente_ProvvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDListino() As String
            Get
                Try 
                    ' IDListino is read as a String, so an existing string value is returned as
                    ' stored.
                    Return CType(Me(Me.tableArchivioOrdini.IDListinoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IDListino' nella tabella 'ArchivioOrdini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioOrdini.IDListinoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DataConsegna() As Date
            Get
                Try 
                    ' Same value-type rule as Data: an unfilled DataConsegna cannot be read
                    ' through this property and must be tested with IsNull first.
                    Return CType(Me(Me.tableArchivioOrdini.DataConsegnaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataConsegna' nella tabella 'ArchivioOrdini' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioOrdini.DataConsegnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pagamento() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivioOrdini.PagamentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Pagamento' nella tabella 'ArchivioOrdini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioOrdini.PagamentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DecorrenzaPagamento() As Date
            Get
                Try 
                    ' Same value-type rule as Data. DecorrenzaPagamento and Pagamento are separate
                    ' fields, and either one can be DBNull while the other holds a value.
                    Return CType(Me(Me.tableArchivioOrdini.DecorrenzaPagamentoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DecorrenzaPagamento' nella tabella 'ArchivioOrdini' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioOrdini.DecorrenzaPagamentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodiceSconto1() As String
            Get
                Try 
                    ' CodiceSconto1 and Sconto1 are separate fields. Nothing here requires one to
                    ' be set when the other is.
                    Return CType(Me(Me.tableArchivioOrdini.CodiceSconto1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceSconto1' nella tabella 'ArchivioOrdini' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioOrdini.CodiceSconto1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sconto1() As Decimal
            Get
                Try 
                    ' Decimal read with the same DBNull wrapping as Provvigione. A missing
                    ' discount value raises StrongTypingException instead of returning zero.
                    Return CType(Me(Me.tableArchivioOrdini.Sconto1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Sconto1' nella tabella 'ArchivioOrdini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivioOrdini.Sconto1Column) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
