Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Linq
Imports System.Reflection
Imports System.Windows.Forms
Imports Janus.Windows.GridEX

Namespace ContactNet.Tests
    ''' <summary>
    ''' The archive screens: the grid dialogs their commands open, the layout they save, the Bolle
    ''' archive command, the refresh of one order row and the order print. Each test seeds its own
    ''' rows under keys no other test uses.
    ''' </summary>
    Public Class ArchiviTests




        ''' <summary>A customer, whom the archive lists join to every order and document.</summary>
        Private Shared Function Cliente() As Guid
            Dim id As Guid = Guid.NewGuid
            ' Codice is a fresh Chiave on each call, so customers seeded by different tests never
            ' share a code; the returned ID is what the order and document rows below put in
            ' IDAnagrafica.
            Esegui("INSERT INTO Anagrafica (ID, Codice, RagioneSociale, GroupIns, UserIns, DtaIns) VALUES (@p0, @p1, 'Rossi Srl', 0, 'test', @p2)", id, Chiave(), Now)
            Return id
        End Function

        ''' <summary>Shows the screen in a window and starts it, as the main window does.</summary>
        Private Shared Function Apri(Of T As {viewBaseArchivio, New})() As T
            ' The host window stays open when this returns; each caller disposes it through
            ' FindForm in a Finally, which also disposes the view it contains.
            Dim finestra As New Form
            finestra.Size = New Size(800, 600)
            Dim vista As New T
            vista.Dock = DockStyle.Fill
            finestra.Controls.Add(vista)
            ' The window is shown before start, so start runs on a view whose handle already
            ' exists and which is already docked to fill the shown window.
            finestra.Show()
            vista.start(New Hashtable)
            Return vista
        End Function

        ''' <summary>
        ''' Searches the whole control tree for the control named GridEX1 and takes the first match;
        ''' if there is none, indexing the empty array throws IndexOutOfRangeException and the test
        ''' fails there.
        ''' </summary>
        Private Shared Function Griglia(ByVal vista As Control) As GridEX
            Return CType(vista.Controls.Find("GridEX1", True)(0), GridEX)
        End Function

        ''' <summary>
        ''' Same search by name as Griglia, at any depth; a control of another type under that name
        ''' fails the cast with InvalidCastException.
        ''' </summary>
        Private Shared Function Controllo(Of C As Control)(ByVal dlg As Control, ByVal nome As String) As C
            Return CType(dlg.Controls.Find(nome, True)(0), C)
        End Function

        Private Shared Sub Premi(ByVal dlg As Control, ByVal nome As String)
            Controllo(Of Button)(dlg, nome).PerformClick()
        End Sub

        ''' <summary>
        ''' The combo's items are GridEXColumn objects, so the column is picked by its Key; First
        ''' throws InvalidOperationException when no column item has that key.
        ''' </summary>
        Private Shared Sub Scegli(ByVal dlg As Control, ByVal combo As String, ByVal colonna As String)
            Dim cbo As ComboBox = Controllo(Of ComboBox)(dlg, combo)
            cbo.SelectedItem = cbo.Items.OfType(Of GridEXColumn)().First(Function(c) c.Key = colonna)
        End Sub

        ''' <summary>
        ''' Sort and group dialogs of the order archive: Cancel changes nothing, OK applies the keys
        ''' in the chosen order, and the view summary both reports and edits them.
        ''' </summary>
        <Fact>
        Public Sub OrdinaERaggruppa_IlRiepilogoMostraChiaviEGruppi()
            Dim vista As viewArchivioOrdini = Apri(Of viewArchivioOrdini)()
            Try
                Dim grid As GridEX = Griglia(vista)
                ' AlDialogo calls ShowSortDialog, which blocks on the modal dialog while its timer
                ' fills the dialog in; this first pass cancels, so the chosen column must not
                ' reach the grid.
                AlDialogo(Of frmSort)(AddressOf vista.ShowSortDialog, Sub(d)
                    Scegli(d, "cboColonna1", "Data")
                    Premi(d, "btnCancel")
                End Sub)
                Assert.Equal(0, grid.RootTable.SortKeys.Count)

                AlDialogo(Of frmSort)(AddressOf vista.ShowSortDialog, Sub(d)
                    Scegli(d, "cboColonna1", "Data")
                    ' Index 1 of an order combo gives Descending; cboOrdine2 is left untouched and
                    ' the second key comes out Ascending, so that is its default.
                    Controllo(Of ComboBox)(d, "cboOrdine1").SelectedIndex = 1
                    Scegli(d, "cboColonna2", "NumeroOrdineT")
                    Premi(d, "btnOK")
                End Sub)
                Dim chiavi As GridEXSortKey() = grid.RootTable.SortKeys.ToArray()
                Assert.Equal({"Data", "NumeroOrdineT"}, chiavi.Select(Function(k) k.Column.Key).ToArray())
                Assert.Equal({Janus.Windows.GridEX.SortOrder.Descending, Janus.Windows.GridEX.SortOrder.Ascending}, chiavi.Select(Function(k) k.SortOrder).ToArray())

                Dim colonne As GridEXColumnCollection = grid.RootTable.Columns
                AlDialogo(Of frmViewSummary)(AddressOf vista.ShowViewSummaryDialog, Sub(s)
                    ' Expected text: each key as its column caption with its order in brackets,
                    ' keys joined by a comma and a space in the order they were chosen.
                    Assert.Equal(colonne("Data").Caption & " (Descending), " & colonne("NumeroOrdineT").Caption & " (Ascending)", Controllo(Of Label)(s, "lblSort").Text)
                    Assert.Equal("None", Controllo(Of Label)(s, "lblGroupBy").Text)
                    ' A dialog opened from inside another: the button click runs within the
                    ' summary's modal loop, and this inner AlDialogo drives frmGroupBy there while
                    ' the outer one is still inside its action.
                    AlDialogo(Of frmGroupBy)(Sub() Premi(s, "btnGroupBy"), Sub(d)
                        Scegli(d, "cboColonna1", "Agente")
                        Controllo(Of ComboBox)(d, "cboOrdine1").SelectedIndex = 1
                        Premi(d, "btnOK")
                    End Sub)
                    Assert.Equal(colonne("Agente").Caption & " (Descending)", Controllo(Of Label)(s, "lblGroupBy").Text)
                    Premi(s, "btnOK")
                End Sub)
                ' The group reaches the grid only through the summary's OK, and it is the grid's
                ' own Agente column object.
                Assert.Same(colonne("Agente"), grid.RootTable.Groups(0).Column)

                AlDialogo(Of frmGroupBy)(AddressOf vista.ShowGroupByDialog, Sub(d)
                    ' Changing the first group column and then cancelling must keep the single
                    ' group applied above.
                    Controllo(Of ComboBox)(d, "cboColonna1").SelectedIndex = 0
                    Premi(d, "btnCancel")
                End Sub)
                Assert.Equal(1, grid.RootTable.Groups.Count)
            Finally
                ' Disposing the host window in Finally also disposes the view, even when an
                ' assertion above has failed.
                vista.FindForm().Dispose()
            End Try
        End Sub

        ''' <summary>
        ''' Field dialog of the order archive: unticking and reordering act only on OK, and the
        ''' field chooser lists the hidden column and can show it again.
        ''' </summary>
        <Fact>
        Public Sub CampiMostrati_OrdineEVisibilitaERipristinoDalSelettore()
            Dim vista As viewArchivioOrdini = Apri(Of viewArchivioOrdini)()
            Try
                Dim grid As GridEX = Griglia(vista)
                Dim colonne As GridEXColumnCollection = grid.RootTable.Columns
                Dim agente As GridEXColumn = colonne("Agente")
                Dim posizione As Integer = agente.Position
                ' Unticks Agente and moves it one place up: Cancel keeps both, OK applies both.
                Dim sceltaCampi As Action(Of frmShowFields) = Sub(d)
                    Dim lista As CheckedListBox = Controllo(Of CheckedListBox)(d, "lstCampi")
                    ' The list's items are the grid's GridEXColumn objects, so selecting by
                    ' reference finds Agente; its SelectedIndex is then the row to untick.
                    lista.SelectedItem = agente
                    lista.SetItemChecked(lista.SelectedIndex, False)
                    ' btnSu moves the selected item one place up, which the grid shows after OK as
                    ' Position minus one.
                    Premi(d, "btnSu")
                End Sub
                AlDialogo(Of frmShowFields)(AddressOf vista.ShowFieldsDialog, Sub(d)
                    sceltaCampi(d)
                    Premi(d, "btnCancel")
                End Sub)
                Assert.True(agente.Visible)
                Assert.Equal(posizione, agente.Position)
                AlDialogo(Of frmShowFields)(AddressOf vista.ShowFieldsDialog, Sub(d)
                    sceltaCampi(d)
                    Premi(d, "btnOK")
                End Sub)
                Assert.False(agente.Visible)
                Assert.Equal(posizione - 1, agente.Position)

                Using selettore As New frmFieldChooser
                    ' Show with the grid and an owner is modeless, so the chooser is driven
                    ' directly without AlDialogo; Using disposes it at the end.
                    selettore.Show(grid, vista.FindForm())
                    Dim nascosti As ListBox = Controllo(Of ListBox)(selettore, "lstCampi")
                    ' The chooser lists exactly Agente, the column hidden by the OK above.
                    Assert.Equal({agente}, nascosti.Items.Cast(Of GridEXColumn)().ToArray())
                    nascosti.SelectedIndex = 0
                    Premi(selettore, "btnMostra")
                    Assert.True(agente.Visible)
                    Assert.Equal(0, nascosti.Items.Count)
                End Using
            Finally
                vista.FindForm().Dispose()
            End Try
        End Sub

        ''' <summary>
        ''' Filter, format conditions and view format of the order archive: each dialog's Cancel
        ''' leaves the grid as it was and its OK applies the choices.
        ''' </summary>
        <Fact>
        Public Sub FiltroFormattazioneEVista_OKApplicaCancelLascia()
            Dim vista As viewArchivioOrdini = Apri(Of viewArchivioOrdini)()
            Try
                Dim grid As GridEX = Griglia(vista)
                AlDialogo(Of frmFilter)(AddressOf vista.ShowFilterDialog, Sub(d)
                    Scegli(d, "cboColonna", "Agente")
                    Controllo(Of ComboBox)(d, "cboOperatore").SelectedItem = ConditionOperator.BeginsWith
                    Controllo(Of TextBox)(d, "txtValore").Text = "Ros"
                    Premi(d, "btnOK")
                End Sub)
                Dim filtro As GridEXFilterCondition = grid.RootTable.FilterCondition
                Assert.Equal("Agente", filtro.Column.Key)
                Assert.Equal(ConditionOperator.BeginsWith, filtro.ConditionOperator)
                Assert.Equal("Ros", filtro.Value1)
                AlDialogo(Of frmFilter)(AddressOf vista.ShowFilterDialog, Sub(d)
                    ' Index 0 of cboColonna clears the filter, as the OK pass below shows; after
                    ' Cancel the very same condition object must still be on the grid.
                    Controllo(Of ComboBox)(d, "cboColonna").SelectedIndex = 0
                    Premi(d, "btnCancel")
                End Sub)
                Assert.Same(filtro, grid.RootTable.FilterCondition)
                AlDialogo(Of frmFilter)(AddressOf vista.ShowFilterDialog, Sub(d)
                    Controllo(Of ComboBox)(d, "cboColonna").SelectedIndex = 0
                    Premi(d, "btnOK")
                End Sub)
                Assert.Null(grid.RootTable.FilterCondition)

                ' Fills in one condition and adds it to the dialog's list; only the dialog's OK
                ' passes the list on to the grid.
                Dim nuovaCondizione As Action(Of frmFormatConditions) = Sub(d)
                    Scegli(d, "cboColonna", "StatoOrdine")
                    Controllo(Of TextBox)(d, "txtValore").Text = "APERTO"
                    ' Colours are chosen by name; the applied condition's BackColor reports the
                    ' same name.
                    Controllo(Of ComboBox)(d, "cboColore").SelectedItem = "LightGreen"
                    Premi(d, "btnAggiungi")
                End Sub
                AlDialogo(Of frmFormatConditions)(AddressOf vista.ShowFormatConditionsDialog, Sub(d)
                    nuovaCondizione(d)
                    Premi(d, "btnCancel")
                End Sub)
                Assert.Equal(0, grid.RootTable.FormatConditions.Count)
                AlDialogo(Of frmFormatConditions)(AddressOf vista.ShowFormatConditionsDialog, Sub(d)
                    nuovaCondizione(d)
                    Premi(d, "btnOK")
                End Sub)
                Dim condizione As GridEXFormatCondition = grid.RootTable.FormatConditions(0)
                Assert.Equal({"StatoOrdine", "APERTO", "LightGreen"}, {condizione.Column.Key, CStr(condizione.Value1), condizione.FormatStyle.BackColor.Name})
                AlDialogo(Of frmFormatConditions)(AddressOf vista.ShowFormatConditionsDialog, Sub(d)
                    ' Selecting the one listed condition, removing it and pressing OK empties the
                    ' grid's conditions.
                    Controllo(Of ListBox)(d, "lstCondizioni").SelectedIndex = 0
                    Premi(d, "btnRimuovi")
                    Premi(d, "btnOK")
                End Sub)
                Assert.Equal(0, grid.RootTable.FormatConditions.Count)

                Dim formatoVista As Action(Of frmFormatView) = Sub(d)
                    Controllo(Of NumericUpDown)(d, "numDimensione").Value = 12
                    Controllo(Of CheckBox)(d, "chkGroupByBox").Checked = True
                    Controllo(Of CheckBox)(d, "chkFiltro").Checked = False
                End Sub
                ' The Font object is kept to check by reference that Cancel does not replace it;
                ' GroupByBoxVisible is switched off first so that ticking the box is a real
                ' change.
                Dim carattere As Font = grid.Font
                grid.GroupByBoxVisible = False
                AlDialogo(Of frmFormatView)(AddressOf vista.ShowFormatViewDialog, Sub(d)
                    formatoVista(d)
                    Premi(d, "btnCancel")
                End Sub)
                Assert.Same(carattere, grid.Font)
                Assert.False(grid.GroupByBoxVisible)
                Assert.Equal(FilterMode.Automatic, grid.FilterMode)
                AlDialogo(Of frmFormatView)(AddressOf vista.ShowFormatViewDialog, Sub(d)
                    formatoVista(d)
                    Premi(d, "btnOK")
                End Sub)
                Assert.Equal(12.0F, grid.Font.Size)
                Assert.True(grid.GroupByBoxVisible)
                Assert.Equal(FilterMode.None, grid.FilterMode)
            Finally
                vista.FindForm().Dispose()
            End Try
        End Sub

        ''' <summary>
        ''' A layout saved by one instance is not applied by start but is restored by LoadSettings
        ''' on a new instance.
        ''' </summary>
        <Fact>
        Public Sub SaveSettings_LoadSettingsRipristinaOrdinamentoEColonneNascoste()
            Dim prima As viewArchivioAnagrafiche = Apri(Of viewArchivioAnagrafiche)()
            ' The file name is read before any change, so that Finally can delete it however the
            ' test ends and later runs start with no saved layout.
            Dim file As String = prima.getSettingFileName()
            Try
                Dim grid As GridEX = Griglia(prima)
                grid.RootTable.SortKeys.Add(New GridEXSortKey(grid.RootTable.Columns("RagioneSociale"), Janus.Windows.GridEX.SortOrder.Descending))
                grid.RootTable.Columns("Codice").Visible = False
                prima.SaveSettings()
                prima.FindForm().Dispose()

                Dim dopo As viewArchivioAnagrafiche = Apri(Of viewArchivioAnagrafiche)()
                Try
                    grid = Griglia(dopo)
                    ' A fresh instance shows no sort keys after start, so the saved layout is not
                    ' loaded on opening.
                    Assert.Equal(0, grid.RootTable.SortKeys.Count)
                    dopo.LoadSettings()
                    Assert.Equal("RagioneSociale", grid.RootTable.SortKeys(0).Column.Key)
                    Assert.Equal(Janus.Windows.GridEX.SortOrder.Descending, grid.RootTable.SortKeys(0).SortOrder)
                    Assert.False(grid.RootTable.Columns("Codice").Visible)
                    Assert.True(grid.RootTable.Columns("RagioneSociale").Visible)
                Finally
                    dopo.FindForm().Dispose()
                End Try
            Finally
                IO.File.Delete(file)
            End Try
        End Sub

        ''' <summary>
        ''' fillCombo turns a grid column into a combo whose entries are the Desvar rows of one key,
        ''' showing each Descrizione for its Tag.
        ''' </summary>
        <Fact>
        Public Sub FillCombo_LaColonnaMostraLeDescrizioniDellaChiave()
            Dim tabella As String = Chiave()
            ' Rows go in with Sequenza 2 first; the expected list starts with Sequenza 1.
            Esegui("INSERT INTO Desvar (ID, Chiave, Sequenza, Descrizione, Tag, DtaIns) VALUES (@p0, @p1, 2, 'Archiviata', 'ARCHIVIATO', @p2)", Guid.NewGuid, tabella, Now)
            Esegui("INSERT INTO Desvar (ID, Chiave, Sequenza, Descrizione, Tag, DtaIns) VALUES (@p0, @p1, 1, 'Aperta', 'APERTO', @p2)", Guid.NewGuid, tabella, Now)
            Dim dati As New DataTable
            dati.Columns.Add("Stato")
            dati.Columns.Add("Agente")
            ' Both columns hold the same tag, so any difference in their shown text comes from the
            ' value list alone.
            dati.Rows.Add("ARCHIVIATO", "ARCHIVIATO")
            Using finestra As New Form, grid As New GridEX
                finestra.Controls.Add(grid)
                grid.DataSource = dati
                finestra.Show()
                GridUtil.fillCombo(grid, "Stato", tabella)
                ' A fresh key has no Desvar rows: the column gets no value list and keeps showing
                ' the raw value.
                GridUtil.fillCombo(grid, "Agente", Chiave())

                Dim stato As GridEXColumn = grid.RootTable.Columns("Stato")
                Assert.True(stato.HasValueList)
                Assert.Equal(EditType.Combo, stato.EditType)
                ' Each entry's Value is the row's Tag and its Text the Descrizione.
                Assert.Equal({"APERTO:Aperta", "ARCHIVIATO:Archiviata"}, stato.ValueList.Select(Function(v) v.Value & ":" & v.Text).ToArray())
                Assert.Equal("Archiviata", grid.CurrentRow.Cells("Stato").Text)
                Assert.False(grid.RootTable.Columns("Agente").HasValueList)
                Assert.Equal("ARCHIVIATO", grid.CurrentRow.Cells("Agente").Text)
            End Using
        End Sub

        ''' <summary>
        ''' archiviaBolle sets ARCHIVIATO on the selected delivery notes, in the database and in the
        ''' grid, and leaves unselected ones as they were.
        ''' </summary>
        <Fact>
        Public Sub ArchiviaBolle_SoloLeBolleSelezionate()
            Dim prefisso As String = Chiave()
            Dim id As Guid = Cliente()
            ' A1 and A2 match the filter set below and B1 does not; the unique prefix keeps other
            ' tests' documents out of the filtered rows.
            For Each numero As String In {prefisso & "A1", prefisso & "A2", prefisso & "B1"}
                Esegui("INSERT INTO DocumentoT (NumeroDocumentoT, Data, Tipo, IDAnagrafica, Stato) VALUES (@p0, @p1, 'VIS', @p2, 'APERTO')", numero, Now, id)
            Next
            Dim vista As viewArchivioDocumentiBol = Apri(Of viewArchivioDocumentiBol)()
            Try
                Dim grid As GridEX = Griglia(vista)
                grid.RootTable.FilterCondition = New GridEXFilterCondition(grid.RootTable.Columns("NumeroDocumentoT"), ConditionOperator.BeginsWith, prefisso & "A")
                ' The GridEX here hosts a DataGridView, either as a direct child or one level
                ' lower; SelectAll on it selects the rows the filter leaves, A1 and A2.
                Dim tabella As DataGridView = grid.Controls.OfType(Of DataGridView)().FirstOrDefault()
                If tabella Is Nothing Then tabella = grid.Controls.Cast(Of Control)().SelectMany(Function(c) c.Controls.OfType(Of DataGridView)()).First()
                tabella.SelectAll()
                vista.archiviaBolle()

                Assert.Equal("ARCHIVIATO", Esegui("SELECT Stato FROM DocumentoT WHERE NumeroDocumentoT = @p0", prefisso & "A1"))
                Assert.Equal("ARCHIVIATO", Esegui("SELECT Stato FROM DocumentoT WHERE NumeroDocumentoT = @p0", prefisso & "A2"))
                Assert.Equal("APERTO", Esegui("SELECT Stato FROM DocumentoT WHERE NumeroDocumentoT = @p0", prefisso & "B1"))
                ' The grid row of a selected document already shows the new state, without
                ' reloading the archive.
                Assert.Equal("ARCHIVIATO", grid.SelectedItems.Cast(Of GridEXSelectedItem)().First().GetRow().Cells("Stato").Value)
            Finally
                vista.FindForm().Dispose()
            End Try
        End Sub

        ''' <summary>
        ''' The delivery note archive opened from the main window's ribbon holds the open document
        ''' and leaves out the archived one.
        ''' </summary>
        <Fact>
        Public Sub Bolle_DallaFinestraPrincipaleSenzaLeArchiviate()
            Dim id As Guid = Cliente()
            Dim aperta As String = Chiave(), archiviata As String = Chiave()
            Esegui("INSERT INTO DocumentoT (NumeroDocumentoT, Data, Tipo, IDAnagrafica, Stato) VALUES (@p0, @p1, 'VIS', @p2, 'APERTO')", aperta, Now, id)
            Esegui("INSERT INTO DocumentoT (NumeroDocumentoT, Data, Tipo, IDAnagrafica, Stato) VALUES (@p0, @p1, 'VIS', @p2, 'ARCHIVIATO')", archiviata, Now, id)
            ' Comando clicks the ribbon command and returns the loaded view; its ContactNetDS
            ' member is read by reflection.
            Dim bolle As ContactNetDS.ArchivioDocumentiDataTable = CType(Membro(Comando("rcmdBolle"), "ContactNetDS"), ContactNetDS).ArchivioDocumenti
            Assert.NotNull(bolle.FindByNumeroDocumentoT(aperta))
            Assert.Null(bolle.FindByNumeroDocumentoT(archiviata))
        End Sub

        ''' <summary>
        ''' resetSettings with no saved layout on disk replaces the invoice archive with a new view
        ''' instance that shows the default columns.
        ''' </summary>
        <Fact>
        Public Sub RipristinaVista_SenzaLayoutSalvatoRicaricaLArchivio()
            Dim vista As viewBase = Comando("rcmdFatture")
            IO.File.Delete(vista.getSettingFileName())
            Griglia(vista).RootTable.Columns("Stato").Visible = False
            vista.resetSettings()
            Dim nuova As viewBase = Principale().objCurrentView.myView
            Assert.IsType(Of viewArchivioDocumentiFat)(nuova)
            Assert.NotSame(vista, nuova)
            Assert.True(Griglia(nuova).RootTable.Columns("Stato").Visible)
        End Sub

        ''' <summary>
        ''' A row typed into the price list grid and saved with salva is written to Ar_Listini_tmp.
        ''' </summary>
        <Fact>
        Public Sub Listino_UnaRigaAggiuntaNellaGrigliaVaNelDatabase()
            Dim vista As viewBaseArchivio = Comando("rcmdListino")
            Dim tabella As DataGridView = Griglia(vista).Controls.OfType(Of DataGridView)().First()
            Dim articolo As String = Chiave()
            Dim riga As DataGridViewRow = tabella.Rows(tabella.Rows.Add())
            ' Values are typed as text; PrezzoFascia2 entered as 20 is read back as the number 20.
            For Each campo As String() In {({"AnnoStagione", "2030/PE"}), ({"CodiceListino", "EUI"}), ({"Linea", "L1"}), ({"CodiceArticolo", articolo}), _
                                          ({"PrezzoFascia1", "10"}), ({"PrezzoFascia2", "20"}), ({"PrezzoFascia3", "30"})}
                riga.Cells(campo(0)).Value = campo(1)
            Next
            vista.salva()
            Assert.Equal(20.0, CDbl(Esegui("SELECT PrezzoFascia2 FROM Ar_Listini_tmp WHERE CodiceArticolo = @p0", articolo)))
        End Sub

        ''' <summary>
        ''' updateData refreshes one order row from the database: it adds the row when missing,
        ''' updates it in place, and removes it when the order is gone.
        ''' </summary>
        <Fact>
        Public Sub UpdateData_AggiungeAggiornaETogliLaRigaDellOrdine()
            Dim stagionale As String = Chiave()
            ' This order exists before the view opens, so the initial load already lists it.
            Esegui("INSERT INTO OrdineT (NumeroOrdineT, Data, AnnoStagione, IDAnagrafica) VALUES (@p0, @p1, '2030/PE', @p2)", stagionale, Now, Cliente())
            Dim numero As String = Chiave()
            Dim vista As viewArchivioOrdini = Apri(Of viewArchivioOrdini)()
            ' Inserted only after the view has loaded, so the grid lacks it until updateData is
            ' called.
            Esegui("INSERT INTO OrdineT (NumeroOrdineT, Data, AnnoStagione, IDAnagrafica, Agente) VALUES (@p0, @p1, '2030/PE', @p2, 'Rossi')", numero, Now, Cliente())
            Try
                Dim righe As BindingSource = CType(Griglia(vista).DataSource, BindingSource)
                Dim riga As Func(Of DataRowView) = Function() righe.Cast(Of DataRowView)().FirstOrDefault(Function(r) CStr(r("NumeroOrdineT")) = numero)
                Assert.Null(riga())
                Assert.True(righe.Cast(Of DataRowView)().Any(Function(r) CStr(r("NumeroOrdineT")) = stagionale))

                vista.updateData(numero)
                Assert.Equal("Rossi", riga.Invoke().Item("Agente"))
                Dim quante As Integer = righe.Count
                Esegui("UPDATE OrdineT SET Agente = 'Bianchi' WHERE NumeroOrdineT = @p0", numero)
                vista.updateData(numero)
                Assert.Equal("Bianchi", riga.Invoke().Item("Agente"))
                Assert.Equal(quante, righe.Count)
                Esegui("DELETE FROM OrdineT WHERE NumeroOrdineT = @p0", numero)
                vista.updateData(numero)
                Assert.Null(riga())
                Assert.Equal(quante - 1, righe.Count)
            Finally
                vista.FindForm().Dispose()
            End Try
        End Sub

        ''' <summary>Prints the document page by page on bitmaps and counts the pages.</summary>
        Private Shared Function Pagine(ByVal documento As PrintDocument) As Integer
            ' The protected OnBeginPrint and OnPrintPage are invoked by reflection, so the
            ' document's handlers run without a printer or a print controller.
            Dim flags As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic
            GetType(PrintDocument).GetMethod("OnBeginPrint", flags).Invoke(documento, {New PrintEventArgs()})
            Dim n As Integer = 0
            Dim ancora As Boolean = True
            ' Pages are drawn until the document reports no more pages; the cap of 50 ends a
            ' document that never does, and 50 is then returned.
            While ancora AndAlso n < 50
                Using foglio As New Bitmap(850, 1100), g As Graphics = Graphics.FromImage(foglio)
                    Dim e As New PrintPageEventArgs(g, New Rectangle(50, 50, 750, 1000), New Rectangle(0, 0, 850, 1100), New PageSettings())
                    GetType(PrintDocument).GetMethod("OnPrintPage", flags).Invoke(documento, {e})
                    ancora = e.HasMorePages
                End Using
                n += 1
            End While
            Return n
        End Function

        ''' <summary>
        ''' An order with few lines prints on one page; one with 200 lines goes on to further pages,
        ''' and printing it again gives the same page count.
        ''' </summary>
        <Fact>
        Public Sub Stampa_LeRigheDellOrdineContinuanoSullePagineSeguenti()
            Dim id As Guid = Cliente()
            Dim corto As String = Chiave()
            Dim lungo As String = Chiave()
            For Each numero As String In {corto, lungo}
                Esegui("INSERT INTO OrdineT (NumeroOrdineT, Data, IDAnagrafica, TotalePezzi) VALUES (@p0, @p1, @p2, 10)", numero, Now, id)
                ' 3 lines for the short order and 200 for the long one, each with Riga counting
                ' from 1.
                For riga As Integer = 1 To If(numero = corto, 3, 200)
                    Esegui("INSERT INTO OrdineD (ID, NumeroOrdineT, Riga, CodiceArticolo, DescrizioneArticolo, Qta, Prezzo, ValoreNetto, UserIns, DtaIns) " & _
                           "VALUES (@p0, @p1, @p2, 'ART', 'Maglia', 1, 10, 10, 'test', @p3)", Guid.NewGuid, numero, riga, Now)
                Next
            Next

            Using stampa As New frmStampa
                stampa.carica("ORDINE", New Hashtable From {{"numero", corto}})
                Assert.Equal(1, Pagine(stampa.Document))
            End Using
            Using stampa As New frmStampa
                stampa.carica("ORDINE", New Hashtable From {{"numero", lungo}})
                Dim n As Integer = Pagine(stampa.Document)
                ' At least 3 pages and below the 50 cap of Pagine, so a document that never stops
                ' fails here.
                Assert.InRange(n, 3, 49)
                ' The same count on a second print of the same PrintDocument shows that each print
                ' starts again from the order's first line.
                Assert.Equal(n, Pagine(stampa.Document))
            End Using
        End Sub

    End Class
End Namespace
