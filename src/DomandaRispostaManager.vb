' Looks up question IDs and answer rows in the Sk_ tables through adapters shared by every call;
' the string from GetIDDomanda, with a record ID, can feed GetRispostaFromDomanda.
Namespace ContactNet
Public Class DomandaRispostaManager

    Private Shared schedaTA As New ContactNetDSTableAdapters.SkedeTableAdapter
    Private Shared famigliaTA As New ContactNetDSTableAdapters.Sk_FamiglieTableAdapter
    Private Shared domandaTA As New ContactNetDSTableAdapters.Sk_DomandeTableAdapter
    Private Shared rispostaTA As New ContactNetDSTableAdapters.Sk_RisposteTableAdapter


    Public Shared Function GetIDDomanda(ByVal sDesTabella As String, ByVal sDesScheda As String, ByVal sDesFamiglia As String, _
                                        ByVal sDesDomanda As String) As String
        Dim sID As String = ""

        Dim dt As New ContactNetDS.Sk_DomandeDataTable
        ' Returns the empty string when no row matches; with several matches only the first row's
        ' IDDomanda is used.
        domandaTA.FillByDomanda(dt, sDesTabella, sDesScheda, sDesFamiglia, sDesDomanda)
        If dt.Rows.Count > 0 Then
            sID = dt.Rows(0).Item("IDDomanda").ToString
        End If
        Return sID

    End Function

    Public Shared Function GetRispostaFromDomanda(ByVal IDDomanda As String, ByVal IDRecord As String) As ContactNetDS.Sk_RisposteRow
        Dim dt As New ContactNetDS.Sk_RisposteDataTable
        ' Both IDs must be GUID text, as New Guid throws a FormatException otherwise, including on
        ' the empty string GetIDDomanda returns for no match.
        rispostaTA.FillByDomanda(dt, New Guid(IDDomanda), New Guid(IDRecord))
        If dt.Rows.Count > 0 Then
            Return dt.Rows(0)
        Else
            Return Nothing
        End If
    End Function

End Class
End Namespace
