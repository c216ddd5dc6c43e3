' Shows orders in a grid, filled at load by FillByOrdineCampionario. Double-clicking opens the
' current order in frmDialogOrdine, then updateData re-reads just that order by number. Calling
' updateData with no number refills the whole table with Fill. Printing sends the current order
' number to the ORDINE report.
Imports ContactNet.fendalia.common
Namespace ContactNet
Public Class viewArchivioOrdini
    Private Sub viewArchivioOrdini_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ArchivioOrdiniTableAdapter.FillByOrdineCampionario(Me.ContactNetDS.ArchivioOrdini)
    End Sub
    Public Sub New()
        MyBase.New()
        sNomeArchivio = "Ordini"
        InitializeComponent()

    End Sub


    Private Sub GridEX1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridEX1.DoubleClick
        If GridEX1.CurrentRow Is Nothing Then Exit Sub
        Dim h As New Hashtable
        h.Add("numero", GridEX1.CurrentRow.Cells("NumeroOrdineT").Value)
        ' A null tipo reads as empty, so only ORDINE_MODELLO rows add the modello entry.
        If DbUtil.noNull(GridEX1.CurrentRow.Cells("tipo").Value, "") = "ORDINE_MODELLO" Then
            h.Add("modello", "modello")
        End If
        Dim frm As New frmDialogOrdine
        frm.seleziona(h)
        updateData(GridEX1.CurrentRow.Cells("NumeroOrdineT").Value)

    End Sub

    Public Overrides Sub stampa()
        Dim h As New Hashtable
        h.Add("numero", GridEX1.CurrentRow.Cells("NumeroOrdineT").Value)
        frmStampa.avvia("ORDINE", h)
    End Sub
    Public Sub updateData(Optional ByVal numero As String = "")
        If numero = "" Then
            ArchivioOrdiniTableAdapter.Fill(Me.ContactNetDS.ArchivioOrdini)
        Else
            ' If the database still has the order, its values replace the local row or become a
            ' new row. If it no longer has the order, the local row is deleted.
            Dim dt As DataTable = ArchivioOrdiniTableAdapter.GetDataByPK(numero)
            If dt.Rows.Count > 0 Then
                Dim r As DataRow = Me.ContactNetDS.ArchivioOrdini.FindByNumeroOrdineT(numero)
                If r Is Nothing Then
                    r = Me.ContactNetDS.ArchivioOrdini.NewRow
                    r.ItemArray = dt.Rows(0).ItemArray
                    Me.ContactNetDS.ArchivioOrdini.Rows.Add(r)
                Else
                    r.ItemArray = dt.Rows(0).ItemArray
                End If

            Else
                If Not Me.ContactNetDS.ArchivioOrdini.FindByNumeroOrdineT(numero) Is Nothing Then
                    Me.ContactNetDS.ArchivioOrdini.FindByNumeroOrdineT(numero).Delete()
                End If
            End If
        End If

    End Sub
End Class
End Namespace
