' Reads lookup values from the Desvar table through a Shared table adapter, chiefly the year and
' season lists used to build season fields. All data members are Shared. getInstance lazily
' creates the one object the private constructor allows, though the Shared functions need no
' instance.
Imports System.Windows.Forms
Namespace ContactNet
    Public Class DescrizioneVarieManager

        Private Shared instance As DescrizioneVarieManager
        Private Shared desVarTA As New ContactNetDSTableAdapters.DesvarTableAdapter


        Public Shared Function getInstance() As DescrizioneVarieManager
            If (instance Is Nothing) Then
                instance = New DescrizioneVarieManager
            End If
            Return instance
        End Function


        Public Shared Function getAnnoStagioneCorrente() As String
            ' Takes the first ANNO row and the first STAGIONE row, so an empty table throws. A
            ' year Descrizione of "2009" and a season Codice of "E" give "2009/E".
            Dim anno As ContactNetDS.DesvarRow = CType(getAnnoStagione.Rows(0), ContactNetDS.DesvarRow)
            Dim stagione As ContactNetDS.DesvarRow = CType(getStagione.Rows(0), ContactNetDS.DesvarRow)
            Return anno.Descrizione + "/" + stagione.Codice
        End Function

        ''' <summary>
        ''' The season field as the season dialogs store it: seasons R, S and CAMP are stored
        ''' without a year, e.g. "/S"; any other season gets the chosen year in front, e.g.
        ''' "2009/E".
        ''' </summary>
        Public Shared Function componiAnnoStagione(ByVal anno As String, ByVal stagione As String) As String
            If stagione = "R" Or stagione = "S" Or stagione = "CAMP" Then
                Return "/" & stagione
            End If
            Return anno & "/" & stagione
        End Function

        Public Shared Function getAnnoStagione() As ContactNetDS.DesvarDataTable
            Dim tab As New ContactNetDS.DesvarDataTable
            desVarTA.FillByChiaveAndTag(tab, "ANNO")
            Return tab
        End Function


        Public Shared Function getStagione(Optional ByVal addCampionario As Boolean = False) As ContactNetDS.DesvarDataTable
            Dim tab As New ContactNetDS.DesvarDataTable
            desVarTA.FillByChiaveAndTag(tab, "STAGIONE")
            If addCampionario Then
                ' The CAMP row exists only in the returned in-memory table, with a new Guid and
                ' the current time. This method does not write it to the database.
                Dim row As DataRow = tab.NewDesvarRow
                row.Item("Codice") = "CAMP"
                row.Item("Descrizione") = "Camp"
                row.Item("ID") = Guid.NewGuid
                row.Item("DtaIns") = Now()
                tab.Rows.Add(row)
            End If
            Return tab
        End Function

        Public Shared Function getDescrizioneByChiave(ByVal chiave As String) As ContactNetDS.DesvarDataTable
            Dim tab As New ContactNetDS.DesvarDataTable
            desVarTA.FillByChiave(tab, chiave)
            Return tab
        End Function

        ''' <summary>
        ''' Private so objects can only come from getInstance.
        ''' </summary>
        Private Sub New()

        End Sub

    End Class


End Namespace
