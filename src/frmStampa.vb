Imports System.Drawing.Printing
Namespace ContactNet
''' <summary>
''' Print preview of an order: header, customer and lines, read through the table adapters and
''' drawn page by page.
''' </summary>
Public Class frmStampa

    ''' <summary>
    ''' The order number read by carica; it goes in the page title and in the print document's name.
    ''' </summary>
    Private numero As String
    Private ordineT As New ContactNetDS.OrdineTDataTable
    Private ordineD As New ContactNetDS.OrdineDDataTable
    Private anagrafica As New ContactNetDS.AnagraficaDataTable
    ''' <summary>
    ''' The order lines sorted by Riga. rigaCorrente is the index of the next line to print and
    ''' carries over from one PrintPage call to the next, so each page goes on where the last one
    ''' stopped.
    ''' </summary>
    Private righe() As DataRow
    Private rigaCorrente As Integer
    Private pagina As Integer

    ' Columns of the lines table: caption and share of the page width.
    Private intestazioni() As String = {"Riga", "Articolo", "Descrizione", "Qta", "Valore lordo"}
    ''' <summary>
    ''' The shares add up to 1.0, so the five columns fill the margin width exactly. disegnaRiga
    ''' reads a share by the position of each value, so each row passed to it must have one value
    ''' per share, in the same order as intestazioni.
    ''' </summary>
    Private larghezze() As Single = {0.07, 0.18, 0.47, 0.12, 0.16}

    ''' <summary>
    ''' Shows the preview of the order params("numero"); tipo names the printed document.
    ''' </summary>
    Public Shared Sub avvia(ByVal tipo As String, ByVal params As Hashtable)
        ' carica must run before ShowDialog, because the preview draws only from the tables it
        ' fills. The form is disposed once the modal preview closes.
        Dim frm As New frmStampa
        frm.carica(tipo, params)
        frm.ShowDialog()
        frm.Dispose()
    End Sub

    ''' <summary>
    ''' The customer is read only when the header row exists and its IDAnagrafica is not null.
    ''' Otherwise anagrafica stays the empty table created with the field, and PrintPage skips the
    ''' customer block.
    ''' </summary>
    Public Sub carica(ByVal tipo As String, ByVal params As Hashtable)
        numero = CStr(params("numero"))
        Dim taOrdineT As New ContactNetDSTableAdapters.OrdineTTableAdapter
        taOrdineT.FillByPk(ordineT, numero)
        Dim taOrdineD As New ContactNetDSTableAdapters.OrdineDTableAdapter
        taOrdineD.FillByNumeroOrdineT(ordineD, numero)
        ' An empty filter keeps every line. The sort on Riga sets the printed order, whatever
        ' order the adapter returned them in.
        righe = ordineD.Select("", "Riga")
        If ordineT.Rows.Count > 0 AndAlso Not IsDBNull(ordineT.Rows(0)("IDAnagrafica")) Then
            Dim taAnagrafica As New ContactNetDSTableAdapters.AnagraficaTableAdapter
            anagrafica = taAnagrafica.GetDataByID(CType(ordineT.Rows(0)("IDAnagrafica"), Guid))
        End If
        PrintDocument1.DocumentName = tipo & " " & numero
    End Sub

    ''' <summary>
    ''' A null value prints as an empty string. With a format, the value must implement
    ''' IFormattable, and the Nothing provider uses the current culture. For example, Qta 12.50 with
    ''' "0.##" gives "12.5".
    ''' </summary>
    Private Function testo(ByVal row As DataRow, ByVal colonna As String, Optional ByVal formato As String = "") As String
        Dim valore As Object = row(colonna)
        If IsDBNull(valore) Then
            Return ""
        ElseIf formato <> "" Then
            Return CType(valore, IFormattable).ToString(formato, Nothing)
        Else
            Return CStr(valore)
        End If
    End Function

    ''' <summary>
    ''' Each print or preview run starts again from the first line and page 1. Without this, a
    ''' second run would start past the last line and print only the totals.
    ''' </summary>
    Private Sub PrintDocument1_BeginPrint(ByVal sender As Object, ByVal e As PrintEventArgs) Handles PrintDocument1.BeginPrint
        rigaCorrente = 0
        pagina = 0
    End Sub

    ''' <summary>
    ''' Called once for each page while HasMorePages stays True. Each call creates its fonts and
    ''' disposes them, and it advances y by one font height for each line it draws.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim g As Graphics = e.Graphics
        Dim area As Rectangle = e.MarginBounds
        Dim y As Single = area.Top
        pagina += 1
        Using fTitolo As New Font("Tahoma", 14, FontStyle.Bold), f As New Font("Tahoma", 9), fGrassetto As New Font("Tahoma", 9, FontStyle.Bold)
            Dim h As Single = f.GetHeight(g)
            ' The title, order data, customer and destination appear only on the first page.
            If pagina = 1 Then
                g.DrawString("Ordine n. " & numero, fTitolo, Brushes.Black, area.Left, y)
                y += fTitolo.GetHeight(g) + h / 2
                If ordineT.Rows.Count > 0 Then
                    Dim t As DataRow = ordineT.Rows(0)
                    g.DrawString("Data: " & testo(t, "Data", "dd/MM/yyyy") & "    Stagione: " & testo(t, "AnnoStagione") & _
                                 "    Consegna: " & testo(t, "DataConsegna", "dd/MM/yyyy") & "    Pagamento: " & testo(t, "Pagamento"), f, Brushes.Black, area.Left, y)
                    y += h * 1.5F
                    If anagrafica.Rows.Count > 0 Then
                        Dim a As DataRow = anagrafica.Rows(0)
                        g.DrawString("Cliente: " & testo(a, "Codice") & " - " & testo(a, "RagioneSociale") & " " & testo(a, "RagioneSociale2"), fGrassetto, Brushes.Black, area.Left, y)
                        y += h
                        g.DrawString(testo(a, "Indirizzo") & " - " & testo(a, "Cap") & " " & testo(a, "Localita") & " (" & testo(a, "Provincia") & ")", f, Brushes.Black, area.Left, y)
                        y += h
                        g.DrawString("P.IVA: " & testo(a, "PartitaIva") & "    C.F.: " & testo(a, "CodiceFiscale"), f, Brushes.Black, area.Left, y)
                        y += h
                    End If
                    If testo(t, "RagioneSociale_Sped") <> "" Then
                        g.DrawString("Destinazione: " & testo(t, "RagioneSociale_Sped") & " " & testo(t, "RagioneSociale2_Sped") & ", " & testo(t, "Indirizzo_Sped") & _
                                     " - " & testo(t, "Cap_Sped") & " " & testo(t, "Localita_Sped") & " (" & testo(t, "Provincia_Sped") & ")", f, Brushes.Black, area.Left, y)
                        y += h
                    End If
                End If
                y += h
            End If

            ' Column headings on every page, then as many lines as fit.
            disegnaRiga(g, fGrassetto, area, y, intestazioni)
            y += h
            g.DrawLine(Pens.Black, area.Left, y, area.Right, y)
            ' A line is drawn only if it fits completely. For example, with Bottom 1000 and h 15,
            ' a line at y 990 would end at 1005, so it moves to the next page.
            While rigaCorrente < righe.Length AndAlso y + h <= area.Bottom
                Dim r As DataRow = righe(rigaCorrente)
                disegnaRiga(g, f, area, y, New String() {testo(r, "Riga"), testo(r, "CodiceArticolo"), testo(r, "DescrizioneArticolo"), _
                                                         testo(r, "Qta", "0.##"), testo(r, "ValoreLordo", "N2")})
                y += h
                rigaCorrente += 1
            End While

            ' The totals close the last page; when they do not fit, they go on a page of their own.
            If rigaCorrente < righe.Length OrElse y + 4 * h > area.Bottom Then
                e.HasMorePages = True
            Else
                g.DrawLine(Pens.Black, area.Left, y, area.Right, y)
                y += h / 2
                If ordineT.Rows.Count > 0 Then
                    Dim t As DataRow = ordineT.Rows(0)
                    g.DrawString("Totale pezzi: " & testo(t, "TotalePezzi", "0.##") & "    Totale lordo: " & testo(t, "TotaleValoreLordo", "N2") & _
                                 "    Totale netto: " & testo(t, "TotaleValoreNetto", "N2"), fGrassetto, Brushes.Black, area.Left, y)
                End If
                e.HasMorePages = False
            End If
        End Using
    End Sub

    ''' <summary>
    ''' Each column starts where the previous one ends. The 4 units taken off the width leave a gap
    ''' between columns. NoWrap with ellipsis trimming keeps each value on one line and cuts long
    ''' text.
    ''' </summary>
    Private Sub disegnaRiga(ByVal g As Graphics, ByVal f As Font, ByVal area As Rectangle, ByVal y As Single, ByVal valori() As String)
        Dim x As Single = area.Left
        Dim formato As New StringFormat(StringFormatFlags.NoWrap)
        formato.Trimming = StringTrimming.EllipsisCharacter
        For i As Integer = 0 To valori.Length - 1
            Dim larghezza As Single = area.Width * larghezze(i)
            ' Numbers are right-aligned, text left-aligned.
            If i = 0 OrElse i >= 3 Then
                formato.Alignment = StringAlignment.Far
            Else
                formato.Alignment = StringAlignment.Near
            End If
            g.DrawString(valori(i), f, Brushes.Black, New RectangleF(x, y, larghezza - 4, f.GetHeight(g)), formato)
            x += larghezza
        Next
        formato.Dispose()
    End Sub

End Class
End Namespace
