' Shows a modal dialog where the user picks one price-list row for a sample-collection article.
' The caller passes the article to seleziona, which stores it and shows the form. Load then fills
' Ar_Listini from both the permanent and the temporary price lists. If neither has rows, Load adds
' a placeholder row with zero prices and blocks grid editing. On OK, a lone newly added row is
' inserted through the temporary-table adapter, and seleziona returns the bound current row, or
' Nothing on cancel.
Imports System.Data.SqlClient
Imports ContactNet.ContactNetDS
Namespace ContactNet
Public Class frmDialogSceltaListinoArticolo

    ''' <summary>
    ''' Set by seleziona before ShowDialog and read by Load, so showing the form any other way
    ''' leaves the grid empty.
    ''' </summary>
    Dim articoloRow As ContactNetDS.Articoli_CampionarioRow
    Private Sub frmDialogSceltaListinoArticolo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Clearing first keeps rows from an earlier showing of this form from mixing with the
        ' current article's rows.
        Me.ContactNetDS.Ar_Listini.Clear()
        Me.CodiceEditBox.Text = ""
        Me.DescrizioneEditBox.Text = ""
        GridEX1.RootTable.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.True
        If Not articoloRow Is Nothing Then

            Me.ContactNetDS.Ar_Listini.Merge(ArticoloManager.getArticoloListino(Me.articoloRow.Codice, Me.articoloRow.Linea))
            Me.ContactNetDS.Ar_Listini.Merge(ArticoloManager.getArticoloListinoTMP(Me.articoloRow.Codice, Me.articoloRow.Linea))
            ' When both sources are empty, the placeholder is built in a separate tmp table so
            ' that merging brings it in with RowState Added, which btOKkClick tests for.
            If ContactNetDS.Ar_Listini.Rows.Count = 0 Then
                Dim listinoT As ContactNetDS.Ar_Listini_tmpDataTable
                Dim listinoR As ContactNetDS.Ar_Listini_tmpRow
                listinoT = New ContactNetDS.Ar_Listini_tmpDataTable
                listinoR = listinoT.NewAr_Listini_tmpRow
                'CAMPIONARIO
                listinoR.AnnoStagione = "/CAMP"
                listinoR.ID = Guid.NewGuid
                listinoR.CodiceArticolo = Me.articoloRow.Codice
                listinoR.Linea = Me.articoloRow.Linea
                listinoR.DtaIns = Now
                listinoR.PrezzoFascia1 = 0
                listinoR.PrezzoFascia2 = 0
                listinoR.PrezzoFascia3 = 0
                listinoR.CodiceListino = "EUI"
                listinoT.Rows.Add(listinoR)
                Me.ContactNetDS.Ar_Listini.Merge(listinoT)
                ' The placeholder stays read-only in the grid, so its zero prices can't be changed
                ' before it is saved.
                GridEX1.RootTable.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.False
            End If

            ' Refreshes the grid with the merged rows; False means only the data changed, not the
            ' schema.
            Ar_ListiniBindingSource.ResetBindings(False)
            Me.CodiceEditBox.Text = Me.articoloRow.Codice
            Me.DescrizioneEditBox.Text = Me.articoloRow.Descrizione
        End If

    End Sub
    Public Function seleziona(ByVal articoloR As ContactNetDS.Articoli_CampionarioRow) As ContactNetDS.Ar_ListiniRow
        Me.articoloRow = articoloR
        frmMain.VisualStyleManager1.AddControl(Me, True)
        Me.ShowDialog()

        If Me.DialogResult = Windows.Forms.DialogResult.OK Then
            If Not Ar_ListiniBindingSource.Current Is Nothing Then
                ' Current is a row view, and the late-bound .row yields its underlying DataRow.
                Return Ar_ListiniBindingSource.Current.row
            Else
                Return Nothing
            End If
        Else
            Return Nothing
        End If
    End Function

    Public Overrides Sub btOKkClick()
        ' True in the case where Load built the placeholder, which is copied into an
        ' Ar_Listini_tmp table so that the tmp adapter inserts it.
        If Me.ContactNetDS.Ar_Listini.Rows.Count = 1 AndAlso Me.ContactNetDS.Ar_Listini.Rows(0).RowState = Data.DataRowState.Added Then
            Dim listiniTmp As New ContactNetDS.Ar_Listini_tmpDataTable
            Dim ta As New ContactNetDSTableAdapters.Ar_Listini_tmpTableAdapter
            listiniTmp.Merge(Me.ContactNetDS.Ar_Listini)
            ta.Update(listiniTmp)
            ' Only the copy is accepted; the dialog's own row keeps its Added state.
            listiniTmp.AcceptChanges()
        End If
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

End Class
End Namespace
