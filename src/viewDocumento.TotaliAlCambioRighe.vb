' Recomputes four quantity totals whenever the detail-line list changes, rescanning every row and
' summing QtaFattura1 to QtaFattura30 from its first size/colour child row into a bucket chosen by
' the third character of CodiceArticolo.
Imports System.Drawing.Printing

Imports System.Data.SqlClient
Namespace ContactNet
Partial Public Class viewDocumento
    Inherits ContactNet.viewBase

    Private Sub DocumentoDBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles DocumentoDBindingSource.ListChanged
        Dim totH As Integer = 0
        Dim totP As Integer = 0
        Dim totA As Integer = 0
        Dim totAcc As Integer = 0

        Dim Drv As DataRowView
        Dim D As ContactNetDS.DocumentoDRow
        Dim DT As ContactNetDS.DocumentoD_TagliaColoreRow
        For Each Drv In DocumentoDBindingSource.List
            D = Drv.Row
            ' Lines with no size/colour row add nothing, and only the first child row is read.
            If D.GetDocumentoD_TagliaColoreRows.Length > 0 Then
                DT = D.GetDocumentoD_TagliaColoreRows(0)
                For i As Integer = 1 To 30
                    If Not IsDBNull(DT.Item("QtaFattura" & i)) Then
                        ' Index 2 is zero-based, so this tests the third character: a digit or M
                        ' counts as pairs.
                        If IsNumeric(D.CodiceArticolo(2)) Or D.CodiceArticolo(2) = "M" Then
                            ' A quantity of exactly 0.5 counts once in the half-pair total; e.g.
                            ' 0.5, 2, 0.5 gives totH 2 and totP 2.
                            If DT.Item("QtaFattura" & i) = 0.5 Then
                                totH += 1
                            Else
                                totP += CInt(DT.Item("QtaFattura" & i))
                            End If
                        Else
                            ' A third character of A goes to accessories, and any other character
                            ' goes to apparel.
                            If D.CodiceArticolo(2) = "A" Then
                                totAcc += DT.Item("QtaFattura" & i)
                            Else
                                totA += DT.Item("QtaFattura" & i)
                            End If
                        End If
                    End If

                Next
            End If
        Next
        TotalehPaia.Value = totH
        TotalePaia.Value = totP
        TotaleAbbigliamento.Value = totA
        TotaleAccessori.Value = totAcc
    End Sub


End Class
End Namespace
