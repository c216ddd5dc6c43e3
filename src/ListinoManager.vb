' Hands out one shared ListinoManager, created on the first getInstance call, whose adapter fills
' price-list order tables.
Imports ContactNet.ContactNetDSTableAdapters
Imports ContactNet.Listino

Namespace ContactNet
Public Class ListinoManager


    'variabile privata di tipo ListinoManager
    Private Shared instance As ListinoManager
    'creo la funzione pubblica getInstance
    Public Shared Function getInstance() As ListinoManager

        If instance Is Nothing Then
            instance = New ListinoManager
        End If

        Return instance

    End Function

    Private articoloTa As New ArticoliTableAdapter
    Private listinoTA As New ListinoOrdineTableAdapter
    ''' <summary>
    ''' Private, so instances come only from getInstance.
    ''' </summary>
    Private Sub New()
    End Sub

    ''' <summary>
    ''' Fills the caller's table instead of returning one, so the caller owns it.
    ''' </summary>
    Public Sub getListino(ByVal listino As String, ByVal annoStagione As String, ByVal data As ContactNetDS.ListinoOrdineDataTable)
        listinoTA.Fill(data, listino, annoStagione)
    End Sub

End Class
End Namespace
