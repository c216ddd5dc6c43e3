' Lets the user enter quantities per size for each colour of one article on one order line, inside
' a modal dialog. seleziona stores the order context in fields and loads the article, its season
' price list and, outside "/CAMP", a package. It then has loadGridTagliaColore set up the grid
' bound to ContactNetDS.OrdineD_TagliaColore before showing the form. Cell edits recompute totals,
' check the delivery date or expand the package multiplier. The copy and paste buttons move the 30
' size quantities between rows through qtaClip. When the dialog closes with OK, seleziona returns
' the bound table.
#Region "Imports"

Imports System.Data.OleDb
Imports System.Data.OleDb.OleDbException
Imports System.Data.SqlClient
Imports System.Data.SqlClient.SqlException
Imports System.Transactions
#End Region

Namespace ContactNet
Public Class frmDialogSceltaArticoloOrdine

#Region "Dichiarazione Variabili"
    Dim codiceArticolo As String
    Dim lineaArticolo As String
    Dim numeroOrdineT As String
    Dim riga As Integer
    Dim data As Date
    Dim dataConsegnaOrdine As Date
    Dim annoStagione As String
    Dim tagliaColoreDt As ContactNetDS.OrdineD_TagliaColoreDataTable
    ''' <summary>
    ''' When set, the size columns become read-only and quantities come only from the package's
    ''' QtaTaglia1..QtaTaglia30 times the multiplier.
    ''' </summary>
    Dim package As ContactNetDS.PackageRow
    ''' <summary>
    ''' Thirty slots: index 0..29 holds the quantity of column Qta1..Qta30, so every access adds 1
    ''' to the index.
    ''' </summary>
    Dim qtaClip(29) As Decimal

    Dim articolo As ContactNetDS.Articoli_CampionarioRow
    Dim articoloCampionarioTA As New ContactNetDSTableAdapters.Articoli_CampionarioTableAdapter

    ''' <summary>
    ''' Stays Nothing unless the season lookup returns exactly one row; every price derived from it
    ''' then falls back to 0.
    ''' </summary>
    Dim articoloListino As ContactNetDS.Ar_ListiniRow
    Dim articoloListinoTA As New ContactNetDSTableAdapters.Ar_ListiniTableAdapter


#End Region

#Region "Buttons"

    ''' <summary>
    ''' Qta is the row total written by calcolaQtaTotale, so a current row with no computed total
    ''' blocks OK. EndEdit and UpdateData push pending cell edits into the DataTable before Close,
    ''' so the table seleziona returns includes the last edit.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If Not gridScelta.CurrentRow Is Nothing AndAlso Not IsDBNull(gridScelta.CurrentRow.Cells("Qta").Value) Then
            DialogResult = System.Windows.Forms.DialogResult.OK
            OrdineD_TagliaColoreBindingSource.EndEdit()
            gridScelta.UpdateData()
            Close()
        Else
            frmMsgBox.MostraMessaggio("Attenzione selezionare almeno una quantità!", frmMsgBox.tipoFinestra.Ok, frmMsgBox.defaultposition.Si)
        End If
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        DialogResult = System.Windows.Forms.DialogResult.Cancel
        Close()
    End Sub
#End Region

    ''' <summary>
    ''' Blocks on ShowDialog and returns the form's own OrdineD_TagliaColore table rather than a new
    ''' one. It returns Nothing if the article is not found or the dialog ends in any way other than
    ''' OK. When rigaTG has rows, they replace the table contents instead of a database load.
    ''' </summary>
    Public Function seleziona(ByVal codiceArticolo As String, ByVal lineaArticolo As String, ByVal numeroOrdine As String, ByVal riga As Integer, ByVal annoStagione As String, ByVal data As Date, ByVal dataConsegna As Date, Optional ByVal rigaTG As ContactNetDS.OrdineD_TagliaColoreDataTable = Nothing) As ContactNetDS.OrdineD_TagliaColoreDataTable

        Me.codiceArticolo = codiceArticolo
        Me.lineaArticolo = lineaArticolo
        Me.numeroOrdineT = numeroOrdine
        Me.riga = riga
        Me.data = data
        Me.dataConsegnaOrdine = dataConsegna
        Me.annoStagione = annoStagione
        Me.tagliaColoreDt = rigaTG

        Dim articoloDT As New ContactNetDS.Articoli_CampionarioDataTable
        articoloCampionarioTA.FillByCodiceLinea(articoloDT, codiceArticolo, lineaArticolo)

        ' Zero matches and duplicate matches both count as "not found".
        If articoloDT.Rows.Count = 1 Then

            Me.articolo = articoloDT.Rows(0)
            Dim articoloListinoDT As New ContactNetDS.Ar_ListiniDataTable
            ' If there is no price list row or more than one for the season, prices are treated as
            ' missing instead of picking one.
            articoloListinoTA.FillByCodiceLineaAnnoStagione(articoloListinoDT, codiceArticolo, lineaArticolo, annoStagione)
            If articoloListinoDT.Rows.Count = 1 Then
                Me.articoloListino = articoloListinoDT.Rows(0)
            Else
                Me.articoloListino = Nothing
            End If

            ' Sample-season ("/CAMP") lines never use a package, which leaves the size columns
            ' editable.
            If annoStagione <> "/CAMP" Then
                Me.package = ArticoloManager.getPackageArticolo(codiceArticolo)
            Else
                Me.package = Nothing
            End If

            loadGridTagliaColore()
            ShowDialog()
        Else
            frmMsgBox.MostraMessaggio("Attenzione articolo non trovato..", frmMsgBox.tipoFinestra.Ok, frmMsgBox.defaultposition.Si)
            Return Nothing
        End If

        ' Closing the window with the title-bar button leaves DialogResult as Cancel, so it also
        ' yields Nothing.
        If DialogResult = Windows.Forms.DialogResult.OK Then
            Return ContactNetDS.OrdineD_TagliaColore
        Else
            Return Nothing
        End If
    End Function

    Private Sub frmDialogSceltaArticolo_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
    End Sub

    Private Sub loadGridTagliaColore()
        ' Captions come from the TaglieRow fields Taglia1..Taglia30. If several size rows are
        ' returned, the last one's captions remain. All 30 columns start hidden and are shown
        ' later only within the article's range.
        Dim taglieArticolo As ContactNetDS.TaglieDataTable = ArticoloManager.getTaglieArticolo(articolo.Taglie)
        For Each taglie As ContactNetDS.TaglieRow In taglieArticolo.Rows
            For i As Integer = 1 To 30
                gridScelta.RootTable.Columns("Qta" & i).Visible = False
                gridScelta.RootTable.Columns("Qta" & i).Caption = taglie("Taglia" & i)
                gridScelta.RootTable.Columns("Qta" & i).WordWrap = True
                gridScelta.RootTable.Columns("Qta" & i).MaxLines = 2
                gridScelta.RootTable.Columns("Qta" & i).HeaderAlignment = Janus.Windows.GridEX.TextAlignment.Center
                gridScelta.RootTable.Columns("Qta" & i).TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
                gridScelta.RootTable.Columns("Qta" & i).HeaderStyle.FontSize = 7
                gridScelta.RootTable.Columns("Qta" & i).FormatMode = Janus.Windows.GridEX.FormatMode.Custom
                gridScelta.RootTable.Columns("Qta" & i).FormatString = "n1"
                If Not package Is Nothing Then
                    gridScelta.RootTable.Columns("Qta" & i).EditType = Janus.Windows.GridEX.EditType.NoEdit
                Else
                    gridScelta.RootTable.Columns("Qta" & i).EditType = Janus.Windows.GridEX.EditType.TextBox
                End If
            Next
        Next

        'Setto la colonna Moltiplicatore di package
        With gridScelta.RootTable.Columns("moltiplicatore")
            .Width = 55
            .FormatString = ""
            .HeaderAlignment = Janus.Windows.GridEX.TextAlignment.Center
            .HeaderStyle.FontSize = 7
            .EditType = Janus.Windows.GridEX.EditType.NoEdit
            .CellStyle.BackColor = Color.White
            .HeaderAlignment = Janus.Windows.GridEX.TextAlignment.Center
            .TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
            .FormatString = "n1"
            If Not package Is Nothing Then
                .EditType = Janus.Windows.GridEX.EditType.TextBox
                .CellStyle.BackColor = Color.Yellow
            End If
        End With

        'Setto la colonna delle quantità
        With gridScelta.RootTable.Columns("Qta")
            .Width = 55
            .FormatString = ""
            .HeaderAlignment = Janus.Windows.GridEX.TextAlignment.Center
            .TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
            .HeaderStyle.FontSize = 7
            .FormatString = "n1"
        End With

        gridScelta.RootTable.Columns("colore").HasValueList = True

        ' Only sizes inside both TagliaMin..TagliaMax and 1..30 are shown, then grouped into price
        ' bands. Example: TagliaMin=2, TagliaMaxPrezzo1=4, TagliaMaxPrezzo2=6, TagliaMaxPrezzo3=8
        ' gives columns 2-4 band 1, 5-6 band 2 and 7-8 band 3. A visible size above
        ' TagliaMaxPrezzo3 gets no band style and no price in its caption.
        For i As Integer = articolo.TagliaMin To articolo.TagliaMax
            If i >= 1 And i <= 30 Then
                gridScelta.RootTable.Columns("Qta" & i).Visible = True
                gridScelta.RootTable.Columns("Qta" & i).Width = 55
                If i >= articolo.TagliaMin And i <= articolo.TagliaMaxPrezzo1 Then
                    If Not articoloListino Is Nothing Then
                        ' A null band-1 price is shown as 0 in the caption.
                        gridScelta.RootTable.Columns("Qta" & i).Caption = gridScelta.RootTable.Columns("Qta" & i).Caption & "  (" & Format(IIf(IsDBNull(articoloListino("PrezzoFascia1")), 0, articoloListino("PrezzoFascia1")), "Standard") & ")"
                    End If
                    gridScelta.RootTable.Columns("Qta" & i).CellStyle = gridScelta.FormatStyles("FasciaPrezzo1")
                End If
                If i > articolo.TagliaMaxPrezzo1 And i <= articolo.TagliaMaxPrezzo2 Then
                    If Not articoloListino Is Nothing Then
                        gridScelta.RootTable.Columns("Qta" & i).Caption = gridScelta.RootTable.Columns("Qta" & i).Caption & "  (" & Format(articoloListino.PrezzoFascia2, "Standard") & ")"
                    End If
                    gridScelta.RootTable.Columns("Qta" & i).CellStyle = gridScelta.FormatStyles("FasciaPrezzo2")
                End If
                If i > articolo.TagliaMaxPrezzo2 And i <= articolo.TagliaMaxPrezzo3 Then
                    If Not articoloListino Is Nothing Then
                        gridScelta.RootTable.Columns("Qta" & i).Caption = gridScelta.RootTable.Columns("Qta" & i).Caption & "  (" & Format(articoloListino.PrezzoFascia3, "Standard") & ")"
                    End If
                    gridScelta.RootTable.Columns("Qta" & i).CellStyle = gridScelta.FormatStyles("FasciaPrezzo3")
                End If
            End If
        Next


        'Carico anche i colori
        Dim listaColori As Janus.Windows.GridEX.GridEXValueListItemCollection = gridScelta.RootTable.Columns("colore").ValueList

        ' An empty or missing passed table means the rows are loaded from the database by order
        ' number and line.
        If tagliaColoreDt Is Nothing OrElse tagliaColoreDt.Rows.Count = 0 Then
            OrdineD_TagliaColoreTableAdapter.FillByRigaPK(ContactNetDS.OrdineD_TagliaColore, numeroOrdineT, riga)
        Else
            ' Clear before Merge so rows left from an earlier use of this dataset don't mix with
            ' the passed ones.
            ContactNetDS.OrdineD_TagliaColore.Clear()
            ContactNetDS.OrdineD_TagliaColore.Merge(tagliaColoreDt)
        End If

        ' A new line gets one row per article colour, with Sequenza 10, 20, 30 and so on, a fresh
        ' GUID and the delivery date of the order.
        If ContactNetDS.OrdineD_TagliaColore.Rows.Count = 0 Then ' Non sono state trovate taglie e colori per questo articolo

            Dim codiceColoreArticolo As ContactNetDS.Ar_Colori_CampionarioDataTable = ArticoloManager.getColoriArticoloCampionario(codiceArticolo)
            Dim sequenza As Integer = 10
            For Each colore As ContactNetDS.Ar_Colori_CampionarioRow In codiceColoreArticolo.Rows
                Dim ordineTgTc As ContactNetDS.OrdineD_TagliaColoreRow = ContactNetDS.OrdineD_TagliaColore.NewOrdineD_TagliaColoreRow
                ordineTgTc.ID = System.Guid.NewGuid()
                ordineTgTc.NumeroOrdineT = numeroOrdineT
                ordineTgTc.Riga = riga
                ordineTgTc.Sequenza = sequenza
                ordineTgTc.DataConsegna = dataConsegnaOrdine
                ordineTgTc.Colore = colore.CodiceColore
                ordineTgTc.DtaIns = Now
                preparaRigaTagliaColore(ordineTgTc)

                ' Fills prezzo1..prezzo30 with the same band rule used for the captions, so
                ' calcolaQtaTotale can price each size. Without a price list every in-range size
                ' gets 0.
                For i As Integer = articolo.TagliaMin To articolo.TagliaMax
                    If i >= 1 And i <= 30 Then
                        If i >= articolo.TagliaMin And i <= articolo.TagliaMaxPrezzo1 Then
                            If articoloListino Is Nothing Then
                                ordineTgTc("prezzo" & i) = 0
                            Else
                                ordineTgTc("prezzo" & i) = articoloListino.PrezzoFascia1
                            End If
                        End If
                        If i > articolo.TagliaMaxPrezzo1 And i <= articolo.TagliaMaxPrezzo2 Then
                            If articoloListino Is Nothing Then
                                ordineTgTc("prezzo" & i) = 0
                            Else
                                ordineTgTc("prezzo" & i) = articoloListino.PrezzoFascia2
                            End If
                        End If
                        If i > articolo.TagliaMaxPrezzo2 And i <= articolo.TagliaMaxPrezzo3 Then
                            If articoloListino Is Nothing Then
                                ordineTgTc("prezzo" & i) = 0
                            Else
                                ordineTgTc("prezzo" & i) = articoloListino.PrezzoFascia3
                            End If
                        End If
                    End If
                Next
                ContactNetDS.OrdineD_TagliaColore.Rows.Add(ordineTgTc)
                ' Both branches fill the colour value list with code to description pairs, so the
                ' grid shows colour names instead of codes.
                listaColori.Add(colore.CodiceColore, colore.Descrizione)

                sequenza += 10
            Next
        Else
            ' Existing rows keep their colours; only the display list is rebuilt from the
            ' article's sample colours.
            Dim codiceColoreArticolo As ContactNetDS.Ar_Colori_CampionarioDataTable = ArticoloManager.getColoriArticoloCampionario(codiceArticolo)
            For Each colore As ContactNetDS.Ar_Colori_CampionarioRow In codiceColoreArticolo.Rows
                listaColori.Add(colore.CodiceColore, colore.Descrizione)
            Next
        End If

    End Sub

    ''' <summary>
    ''' Copies the article's size range, band limits and three band prices onto the row, so each
    ''' saved row carries its own pricing context. It is called for each generated row before the
    ''' row is added. It requires articolo to be loaded first, which seleziona does.
    ''' </summary>
    Public Sub preparaRigaTagliaColore(ByVal riga As ContactNetDS.OrdineD_TagliaColoreRow)
        riga.TaglieArticolo = articolo.Taglie
        riga.TagliaMinArticolo = articolo.TagliaMin
        riga.TagliaMaxArticolo = articolo.TagliaMax
        riga.TagliaMaxPrezzo1Articolo = articolo.TagliaMaxPrezzo1
        riga.TagliaMaxPrezzo2Articolo = articolo.TagliaMaxPrezzo2
        riga.TagliaMaxPrezzo3Articolo = articolo.TagliaMaxPrezzo3
        If articoloListino Is Nothing Then
            riga.PrezzoFascia1 = 0.0
            riga.PrezzoFascia2 = 0.0
            riga.PrezzoFascia3 = 0.0
        Else
            riga.PrezzoFascia1 = articoloListino.PrezzoFascia1
            riga.PrezzoFascia2 = articoloListino.PrezzoFascia2
            riga.PrezzoFascia3 = articoloListino.PrezzoFascia3
        End If
        riga.DataConsegna = dataConsegnaOrdine
    End Sub

    Private Sub gridScelta_CellUpdated(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.ColumnActionEventArgs) Handles gridScelta.CellUpdated
        ' The "Qta" prefix also matches the total column Qta itself. Editing it triggers a
        ' recompute that overwrites it with the sum of the sizes.
        If e.Column.DataMember.StartsWith("Qta") Then
            calcolaQtaTotale()
        End If
        If e.Column.DataMember.StartsWith("DataConsegna") Then
            validaDataConsegna()
        End If
        ' This test uses the column Key, while the two above use DataMember.
        If e.Column.Key.StartsWith("Moltiplicatore") Then
            applicaMoltiplicatore()
        End If
    End Sub

    ''' <summary>
    ''' Sets each size quantity to the package quantity times the multiplier. For example,
    ''' QtaTaglia3=2 with a multiplier of 5 gives Qta3=10. Sizes whose package entry is null keep
    ''' their current value. It relies on package being set, which is the only case where the
    ''' multiplier can be edited.
    ''' </summary>
    Public Sub applicaMoltiplicatore()
        Dim moltiplicatore As Decimal = gridScelta.CurrentRow.Cells("Moltiplicatore").Value
        For i As Integer = 1 To 30
            If Not IsDBNull(package("QtaTaglia" & i)) Then
                gridScelta.CurrentRow.Cells("Qta" & i).Value = (package("QtaTaglia" & i) * moltiplicatore)
            End If
        Next
        calcolaQtaTotale()

    End Sub

    ''' <summary>
    ''' Sample seasons skip the check. Otherwise the season text must contain "/", and the part
    ''' after it is passed with the order date to get the earliest allowed delivery date. An earlier
    ''' date is reported and replaced by that limit.
    ''' </summary>
    Public Sub validaDataConsegna()
        If annoStagione <> "/CAMP" Then
            Dim dataMassima As Date = OrdineManager.ValidaDataConsegna(data, annoStagione.Split("/")(1))
            'controllo data consegna
            If dataMassima > gridScelta.CurrentRow.Cells("DataConsegna").Value Then
                frmMsgBox.MostraMessaggio("Attenzione data consegna errata!", frmMsgBox.tipoFinestra.Ok, frmMsgBox.defaultposition.Si)
                gridScelta.CurrentRow.Cells("DataConsegna").Value = dataMassima
            End If
        End If
    End Sub

    ''' <summary>
    ''' Recomputes the current row's total quantity and gross value. A size counts towards the
    ''' quantity when its Qta is non-null, and towards the value only when its price is also
    ''' non-null. Example: Qta2=3 with Prezzo2=10 and Qta3=2 with no price gives Qta=5 and
    ''' ValoreLordo=30.
    ''' </summary>
    Public Sub calcolaQtaTotale()
        Dim qta As Decimal = 0, valoreLordo As Decimal = 0
        For i As Integer = 1 To 30
            If Not IsDBNull(gridScelta.CurrentRow.Cells("Qta" & i).Value) Then
                qta = qta + gridScelta.CurrentRow.Cells("Qta" & i).Value
                If Not IsDBNull(gridScelta.CurrentRow.Cells("Prezzo" & i).Value) Then
                    valoreLordo = valoreLordo + (gridScelta.CurrentRow.Cells("Prezzo" & i).Value * gridScelta.CurrentRow.Cells("Qta" & i).Value)
                End If
            End If
        Next
        gridScelta.CurrentRow.Cells("Qta").Value = qta
        gridScelta.CurrentRow.Cells("ValoreLordo").Value = valoreLordo
    End Sub



    ''' <summary>
    ''' Null quantities are stored as 0. The clipboard lives as long as this form instance, so it
    ''' can be pasted into any other colour row.
    ''' </summary>
    Private Sub btCopia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCopia.Click
        If Not gridScelta.CurrentRow Is Nothing Then
            For i As Integer = 0 To qtaClip.Length - 1
                qtaClip(i) = 0
                If Not IsDBNull(gridScelta.CurrentRow.Cells("Qta" & i + 1).Value) Then
                    qtaClip(i) = gridScelta.CurrentRow.Cells("Qta" & i + 1).Value
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Overwrites every visible size column, zeros included. Values for hidden sizes are dropped,
    ''' and the warning appears only when a dropped value was positive.
    ''' </summary>
    Private Sub btIncolla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btIncolla.Click
        If Not gridScelta.CurrentRow Is Nothing Then
            Dim erroreTaglie As Boolean = False
            For i As Integer = 0 To qtaClip.Length - 1
                If gridScelta.CurrentRow.Cells("Qta" & (i + 1)).Column.Visible Then
                    gridScelta.CurrentRow.Cells("Qta" & i + 1).Value = qtaClip(i)
                Else
                    If qtaClip(i) > 0 Then
                        erroreTaglie = True
                    End If
                End If
            Next
            calcolaQtaTotale()
            If erroreTaglie Then
                frmMsgBox.MostraMessaggio("Attenzione alcuni valori non sono stati incollati perchè le taglie non corrispondono", frmMsgBox.tipoFinestra.Ok, frmMsgBox.defaultposition.Si)
            End If
        End If
    End Sub
End Class
End Namespace
