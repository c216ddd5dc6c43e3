' Adds printing, Excel export and panel-layout persistence to the document editor. Printing saves
' the document, sends it to AS400 through DocumentoManager, and writes the new status both to the
' database and to the bound header row. Export runs a configured query for the current document
' number, binds the result to an export grid and writes it to a file. The layout is saved to and
' loaded from one XML file per form, and both methods take its path from getLayoutPath.
Imports Janus.Windows.GridEX
Imports System.IO
Imports Janus.Windows.UI.Dock
Imports System.Data.SqlClient


Namespace ContactNet
Partial Public Class viewDocumento
    Inherits ContactNet.viewBase

    ''' <summary>
    ''' Returns True only when the document was saved and sent. It needs a reference number unless
    ''' the type code is FAT, and it asks for confirmation when the status already reads STAMPATO.
    ''' </summary>
    Public Function stampa() As Boolean

        Dim bRet As Boolean = False


        If (Me.NumeroRifTextBox.Text <> "" OrElse tipoDocumentoRow.Codice = "FAT") Then
            Dim ris As Boolean
            ris = True
            If cmbStato.Text = "STAMPATO" Then
                ris = frmMsgBox.MostraMessaggio("Attenzione il documento risulta già stampato continuare?", frmMsgBox.tipoFinestra.SiNo, frmMsgBox.defaultposition.Si)
            End If
            ' AndAlso skips salva entirely when the user declines, so nothing is saved or sent.
            If ris AndAlso Me.salva Then

                ' Only VIS goes as a delivery note and becomes STAMPATO; every other code, FAT
                ' included, is sent as an invoice and becomes INVIATO/AS400. The status is written
                ' at once, so it stays even when the editor is closed without saving.
                If tipoDocumentoRow.Codice = "VIS" Then
                    DocumentoManager.sendAS400Bolla(NumeroDocumentoTTextBox.Text)
                    cmbStato.SelectedValue = "STAMPATO"
                    DocumentoTTableAdapter.UpdateStato("STAMPATO", NumeroDocumentoTTextBox.Text)
                    DocumentoTBindingSource.Current.row.item("Stato") = "STAMPATO"
                Else
                    DocumentoManager.sendAS400Fattura(NumeroDocumentoTTextBox.Text)
                    cmbStato.SelectedValue = "INVIATO/AS400"
                    DocumentoTTableAdapter.UpdateStato("INVIATO/AS400", NumeroDocumentoTTextBox.Text)
                    DocumentoTBindingSource.Current.row.item("Stato") = "INVIATO/AS400"


                End If
                ' The header row takes the written status as its original value too, so a later save
                ' of this editor still finds its row.
                DocumentoTBindingSource.Current.row.AcceptChanges()
                bRet = True


            End If
        End If

        Return bRet

    End Function

    ''' <summary>
    ''' Errors are shown in a message box and not rethrown. The Finally closes the connection
    ''' whether the query or the file write failed. FileMode.Create overwrites an existing file.
    ''' </summary>
    Public Sub exportExcel(ByVal file As String)
        Dim cm As SqlClient.SqlCommand = New SqlClient.SqlCommand

        Dim conn As SqlClient.SqlConnection = New SqlClient.SqlConnection(My.Settings.ContactNet_ConnectionString)
        Try
            conn.Open()

            cm.CommandText = My.Settings.ssqlExportDocumento

            cm.CommandType = CommandType.Text
            cm.Connection = conn

            cm.Parameters.Add("@numero", SqlDbType.NVarChar)
            cm.Parameters("@numero").Value = numero

            Dim dt As DataTable = New DataTable
            dt.Load(cm.ExecuteReader())

            GridEXExport.DataSource = dt

            ' Rebuilds the grid's columns from the loaded table, so they follow whatever the
            ' configured query returns.
            GridEXExport.RetrieveStructure()

            Using fs As New FileStream(file, FileMode.Create)
                GridEXExporter1.Export(fs)
            End Using

        Catch ex As Exception

            frmMsgBox.MostraMessaggio("Attenzione errore export excel..." + ex.Message, frmMsgBox.tipoFinestra.Ok, frmMsgBox.defaultposition.Si)
        Finally
            conn.Close()
        End Try


    End Sub

    Public ReadOnly Property loaded() As Boolean
        Get
            Return bLoaded
        End Get

    End Property

    Public Function getLayoutPath() As String

        ' One file per form, kept next to the executable; for example, a form named viewDocumento
        ' uses viewDocumentoPanelLayout.xml.
        Return Path.Combine(My.Application.Info.DirectoryPath, Me.Name + "PanelLayout.xml")


    End Function

    Public Sub saveLayout()
        Using stream As New FileStream(getLayoutPath, FileMode.Create)

            UiPanelManager1.SaveLayoutFile(stream)
        End Using


    End Sub


    Public Sub loadLayout()

        ' Dir returns an empty string when the file is missing, so the designer layout stays until
        ' saveLayout has run once.
        If Dir(getLayoutPath()) <> "" Then
            Using stream As New FileStream(getLayoutPath, FileMode.Open)
                If Not stream Is Nothing Then
                    UiPanelManager1.LoadLayoutFile(stream)
                End If
            End Using
        End If


    End Sub

    Public Function getKey() As String

        Return Me.NumeroDocumentoTTextBox.Text

    End Function

End Class
End Namespace
