Imports System.Data.SqlClient
Imports ContactNet.fendalia.common

Namespace ContactNet
''' <summary>
''' Looks up one stored setting by section and key, preferring the given user's row over the shared
''' 'Default' row. It falls back to the caller's default when neither row exists or the lookup
''' fails. Each call opens its own connection and closes it before returning.
''' </summary>
Public Class SettingsManager

    ''' <summary>
    ''' When sUserName is left as "Default", both halves of the union match the same row, and the
    ''' first one read still gives the right value.
    ''' </summary>
    Public Shared Function ReadSetting(ByVal sSection As String, ByVal sKeyName As String, Optional ByVal sDefault As String = "", Optional ByVal sUserName As String = "Default") As String
        Dim command As New SqlCommand
        Dim conn As New SqlConnection(My.Settings.ContactNet_ConnectionString)
        Dim returnValue As String = ""
        Try
            conn.Open()
            ' The user's row sorts as 0 and the shared 'Default' row as 1, so the first row read
            ' is the user's value when present. Otherwise it is the default.
            Dim sSQL = "SELECT Valore, 0 AS Ordine FROM Settings WHERE Utente = @utente AND Sezione = @sezione AND Chiave = @chiave " _
                   & "UNION ALL " _
                   & " SELECT Valore, 1 AS Ordine FROM Settings WHERE Utente = 'Default' AND Sezione = @sezione AND Chiave = @chiave " _
                   & "ORDER BY Ordine; "
            command.Connection = conn
            command.CommandText = sSQL
            command.Parameters.Add(New SqlParameter("@utente", SqlDbType.NVarChar))
            command.Parameters.Add(New SqlParameter("@sezione", SqlDbType.NVarChar))
            command.Parameters.Add(New SqlParameter("@chiave", SqlDbType.NVarChar))
            command.Parameters("@sezione").Value = sSection
            command.Parameters("@utente").Value = sUserName
            command.Parameters("@chiave").Value = sKeyName

            Dim dr As SqlDataReader = command.ExecuteReader()
            ' Only the first row is used. Two rows with the same Ordine have no set order between
            ' them.
            If dr.Read() Then
                returnValue = dr.GetString(dr.GetOrdinal("Valore"))
            Else
                ' No row for the user or for 'Default' gives sDefault.
                returnValue = sDefault
            End If
            dr.Close()
        Catch ex As Exception
            ' After any failure, including a NULL Valore, sDefault is returned.
            MyLog.SystemError("SettingManager", "Errore readSettings", ex)
            returnValue = sDefault
        Finally
            ' Closing here releases the connection whether the read succeeded or threw.
            conn.Close()
        End Try
        Return returnValue
    End Function

End Class
End Namespace
