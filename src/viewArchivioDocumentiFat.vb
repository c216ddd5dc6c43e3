' Loads the archive rows of type "FAT" into the dataset when the form loads.
Namespace ContactNet
Public Class viewArchivioDocumentiFat


    Private Sub viewArchivioDocumentiFat_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.ArchivioDocumentiTableAdapter.FillByTipo(Me.ContactNetDS.ArchivioDocumenti, "FAT")


    End Sub
End Class
End Namespace
