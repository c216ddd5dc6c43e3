Imports System.Xml

Namespace ContactNet.fendalia.common
''' <summary>
''' Settings read from an XML file of the form
''' &lt;configuration&gt;&lt;appSettings&gt;&lt;add key="..." value="..."/&gt;&lt;/appSettings&gt;&lt;/configuration&gt;.
''' </summary>
Public Class XMLFileConfig

    Private mDocumento As New XmlDocument

    Public Sub New(ByVal NomeFile As String)
        mDocumento.Load(NomeFile)
    End Sub

    ''' <summary>
    ''' The value of the setting with the given key, or ValoreDefault when the file has none.
    ''' </summary>
    Public Function GetSettingDefault(ByVal Nome As String, ByVal ValoreDefault As String) As String
        For Each nodo As XmlNode In mDocumento.SelectNodes("/configuration/appSettings/add")
            If nodo.Attributes("key") IsNot Nothing AndAlso nodo.Attributes("key").Value = Nome Then
                If nodo.Attributes("value") Is Nothing Then
                    Return ValoreDefault
                End If
                Return nodo.Attributes("value").Value
            End If
        Next
        Return ValoreDefault
    End Function

End Class
End Namespace
