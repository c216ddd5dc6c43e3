' Reads article data through Shared table adapters, one per table: articles and sample articles,
' their colours, sizes, package and price lists, plus a temporary price-list table whose methods
' mirror the main ones. Single-row lookups return a typed row or Nothing. List lookups either
' return a new table or fill a table the caller passes in and return the row count from Fill.
' Because the adapters are Shared, every caller in the process goes through the same instances.
Imports System.Windows.Forms
Namespace ContactNet
    Public Class ArticoloManager

        Private Shared articoloTA As New ContactNetDSTableAdapters.ArticoliTableAdapter
        Private Shared articoloCampionarioTA As New ContactNetDSTableAdapters.Articoli_CampionarioTableAdapter
        Private Shared articoloColoreTA As New ContactNetDSTableAdapters.Ar_ColoriTableAdapter
        Private Shared articoloColoreCampionarioTA As New ContactNetDSTableAdapters.Ar_Colori_CampionarioTableAdapter
        Private Shared articoloListinoTA As New ContactNetDSTableAdapters.Ar_ListiniTableAdapter
        Private Shared articoloListinoTMPTA As New ContactNetDSTableAdapters.Ar_Listini_tmpTableAdapter
        Private Shared tagliaTA As New ContactNetDSTableAdapters.TaglieTableAdapter
        Private Shared packageTA As New ContactNetDSTableAdapters.PackageTableAdapter

        Public Shared Function getColoriArticolo(ByVal codiceArticolo As String) As ContactNetDS.Ar_ColoriDataTable
            Return articoloColoreTA.GetDataByCodiceArticolo(codiceArticolo)
        End Function

        Public Shared Function getColoriArticoloCampionario(ByVal codiceArticolo As String) As ContactNetDS.Ar_Colori_CampionarioDataTable
            Return articoloColoreCampionarioTA.GetDataByCodiceArticolo(codiceArticolo)
        End Function

        Public Shared Function getTaglieArticolo(ByVal codiceArticolo As String) As ContactNetDS.TaglieDataTable
            Return tagliaTA.GetDataByCodice(codiceArticolo)
        End Function

        Public Shared Function getPackageArticolo(ByVal codiceArticolo As String) As ContactNetDS.PackageRow
            Dim tab As ContactNetDS.PackageDataTable = packageTA.GetDataByCodiceArticolo(codiceArticolo)
            ' Returns a row only when exactly one package matches; none or several give Nothing.
            If tab.Rows.Count = 1 Then
                Return tab.Rows(0)
            End If
            Return Nothing
        End Function

        Public Shared Function findCampionarioByPK(ByVal codiceArticolo As String, ByVal linea As String) As ContactNetDS.Articoli_CampionarioRow
            ' A Nothing code or line returns Nothing without touching the database.
            If Not codiceArticolo Is Nothing AndAlso Not linea Is Nothing Then
                Dim tab As ContactNetDS.Articoli_CampionarioDataTable = articoloCampionarioTA.GetDataByCodiceLinea(codiceArticolo, linea)
                ' Unlike findByPK, any number of matches above zero is accepted and the first row
                ' is returned.
                If tab.Rows.Count > 0 Then
                    Return tab(0)
                End If
            End If
            Return Nothing
        End Function

        Public Shared Function findByPK(ByVal codiceArticolo As String, ByVal linea As String) As ContactNetDS.ArticoliRow
            If Not codiceArticolo Is Nothing AndAlso Not linea Is Nothing Then
                Dim tab As ContactNetDS.ArticoliDataTable = articoloTA.GetDataByCodiceLinea(codiceArticolo, linea)
                ' Requires exactly one match; duplicate rows on code and line give Nothing, just
                ' like no match.
                If tab.Rows.Count = 1 Then
                    Return tab.Rows(0)
                End If
            End If
            Return Nothing
        End Function

        ''' <summary>
        ''' Fills the caller's table with every article row and returns the count that Fill reports.
        ''' </summary>
        Public Shared Function findAll(ByVal articoli As ContactNetDS.ArticoliDataTable) As Integer
            Return articoloTA.Fill(articoli)
        End Function

        Public Shared Function findAllCampionario(ByVal articoli As ContactNetDS.Articoli_CampionarioDataTable) As Integer
            Return articoloCampionarioTA.Fill(articoli)
        End Function

        Public Shared Function findByCodiceDescrizioneCampionario(ByVal articoli As ContactNetDS.Articoli_CampionarioDataTable, ByVal codice As String, ByVal descrizione As String) As Integer
            Return articoloCampionarioTA.FillByCodiceDescrizione(articoli, codice, descrizione)
        End Function

        Public Shared Function getArticoloListino(ByVal codiceArticolo As String, ByVal lineaArticolo As String, ByVal annoStagione As String) As ContactNetDS.Ar_ListiniRow
            Dim tab As New ContactNetDS.Ar_ListiniDataTable
            ' In VB a Nothing string compares equal to "", so both Nothing and "" take the Else
            ' branch, which ignores the season. For example, annoStagione "2009/E" filters by that
            ' season, while "" returns rows of any season.
            If annoStagione <> "" Then
                articoloListinoTA.FillByCodiceLineaAnnoStagione(tab, codiceArticolo, lineaArticolo, annoStagione)
            Else
                articoloListinoTA.FillByCodiceArticoloLinea(tab, codiceArticolo, lineaArticolo)
            End If
            ' Only the first row is returned; with no season filter that may be any of the
            ' article's price lists, in the order the query gives.
            If tab.Rows.Count > 0 Then
                Return CType(tab.Rows(0), ContactNetDS.Ar_ListiniRow)
            End If
            Return Nothing
        End Function

        Public Shared Function getArticoloListinoTMP(ByVal codiceArticolo As String, ByVal lineaArticolo As String, ByVal annoStagione As String) As ContactNetDS.Ar_Listini_tmpRow
            Dim tab As New ContactNetDS.Ar_Listini_tmpDataTable
            ' Same season rule as getArticoloListino, applied to the temporary price-list table.
            If annoStagione <> "" Then
                articoloListinoTMPTA.FillByCodiceLineaAnnoStagione(tab, codiceArticolo, lineaArticolo, annoStagione)
            Else
                articoloListinoTMPTA.FillByCodiceArticoloLinea(tab, codiceArticolo, lineaArticolo)
            End If
            If tab.Rows.Count > 0 Then
                Return CType(tab.Rows(0), ContactNetDS.Ar_Listini_tmpRow)
            End If
            Return Nothing
        End Function

        ''' <summary>
        ''' Overload without a season: returns every price-list row for the code and line rather
        ''' than just the first.
        ''' </summary>
        Public Shared Function getArticoloListino(ByVal codiceArticolo As String, ByVal lineaArticolo As String) As ContactNetDS.Ar_ListiniDataTable
            Dim tab As New ContactNetDS.Ar_ListiniDataTable
            articoloListinoTA.FillByCodiceArticoloLinea(tab, codiceArticolo, lineaArticolo)
            Return tab
        End Function

        ''' <summary>
        ''' Temporary-table counterpart of the overload above, returning all matching rows.
        ''' </summary>
        Public Shared Function getArticoloListinoTMP(ByVal codiceArticolo As String, ByVal lineaArticolo As String) As ContactNetDS.Ar_Listini_tmpDataTable
            Dim tab As New ContactNetDS.Ar_Listini_tmpDataTable
            articoloListinoTMPTA.FillByCodiceArticoloLinea(tab, codiceArticolo, lineaArticolo)
            Return tab
        End Function


    End Class
End Namespace
