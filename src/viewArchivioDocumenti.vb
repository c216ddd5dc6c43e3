' Shows archived documents in a grid with the print button hidden. Double-clicking a row passes
' its number to a document dialog, then refreshes only that row through updateData. With no
' number, updateData reloads the whole table; with one, it re-reads that record and adds,
' overwrites or deletes the local row.
Imports Janus.Windows.GridEX
Imports Janus.Windows.GridEX.EditControls

Namespace ContactNet
Public Class viewArchivioDocumenti
    Inherits ContactNet.viewBaseArchivio

    Public Sub New()
        MyBase.new()
        sNomeArchivio = "Documenti"
        ' Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()

        ' Aggiungere le eventuali istruzioni di inizializzazione dopo la chiamata a InitializeComponent().
        Me.btnStampa.Visible = False

    End Sub

    Private Sub viewArchivioDocumenti_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub GridEX1_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles GridEX1.DoubleClick
        ' apro modifica documento
        If Me.GridEX1.CurrentRow Is Nothing Then
            Exit Sub
        End If

        Dim par As New Hashtable
        par.Add("numero", Me.GridEX1.CurrentRow.Cells("NumeroDocumentoT").Value)

        Dim FormBase As New frmDialogDocumento
        FormBase.seleziona(par)
        ' The row is re-read after seleziona returns, so changes made in the dialog appear without
        ' a full reload.
        Me.updateData(CStr(Me.GridEX1.CurrentRow.Cells("NumeroDocumentoT").Value))

    End Sub

    Public Sub updateData(Optional ByVal numero As String = "")
        ' An empty number, which is also the default, reloads every document.
        If numero = "" Then
            ArchivioDocumentiTableAdapter.Fill(Me.ContactNetDS.ArchivioDocumenti)
        Else
            Dim dt As DataTable = Me.ArchivioDocumentiTableAdapter.GetDataByPK(numero)
            If dt.Rows.Count > 0 Then
                Dim dr As DataRow = Me.ContactNetDS.ArchivioDocumenti.FindByNumeroDocumentoT(numero)
                If dr Is Nothing Then
                    dr = Me.ContactNetDS.ArchivioDocumenti.NewRow
                    ' ItemArray copies by position, so both tables must share the same column
                    ' order.
                    dr.ItemArray = dt.Rows(0).ItemArray
                    Me.ContactNetDS.ArchivioDocumenti.Rows.Add(dr)
                Else
                    dr.ItemArray = dt.Rows(0).ItemArray
                End If
            Else
                ' The record is no longer in the database, so the local row is marked deleted.
                If Not Me.ContactNetDS.ArchivioDocumenti.FindByNumeroDocumentoT(numero) Is Nothing Then
                    Me.ContactNetDS.ArchivioDocumenti.FindByNumeroDocumentoT(numero).Delete()
                End If
            End If
        End If

    End Sub

End Class
End Namespace
