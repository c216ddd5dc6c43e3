' Hosts ViewDocumento1 in a modal dialog: seleziona shows a wait splash while the view loads with
' its command view hidden, then shows the dialog and returns the view's key after saving its
' layout. The buttons pass save, print, delete and Excel export to the view, and ask for
' confirmation before cancelling or deleting.
Namespace ContactNet
Public Class frmDialogDocumento
    Inherits ContactNet.frmDialogBase

    Public Function seleziona(ByVal params As Hashtable) As String

        Dim frs As New frmSplashWait
        frs.Show(frmMain)
        frs.Update()
        ' Hashtable.Add throws if the caller already supplied "hideCmdView", and the added entry
        ' stays in the caller's table.
        params.Add("hideCmdView", "true")

        Me.ViewDocumento1.start(params)
        ' The splash closes before the loaded check, so it also goes away when loading fails.
        frs.Close()
        If Me.ViewDocumento1.loaded Then
            frmMain.VisualStyleManager1.AddControl(Me, True)
            Me.ShowDialog()

            ' This runs after ShowDialog returns, so the layout is saved however the dialog was
            ' closed.
            ViewDocumento1.saveLayout()
            Return ViewDocumento1.getKey
        Else
            ' An empty string means the view did not load, and no dialog was shown.
            Return ""
        End If

    End Function

    Public Overrides Sub btOKkClick()

        Me.ViewDocumento1.salva()

    End Sub
    Public Overrides Sub btCancelClick()
        If frmMsgBox.MostraMessaggio("Attenzione chiudere il documento ?", frmMsgBox.tipoFinestra.SiNo, frmMsgBox.defaultposition.Si) Then
            Me.Close()
        End If
    End Sub
    Private Sub btStampa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btStampa.Click
        Try
            ' A False result from stampa shows no message, while an exception shows its message
            ' instead.
            If Me.ViewDocumento1.stampa() Then
                frmMsgBox.MostraMessaggio("Traferimento dati ad AS400 OK!", frmMsgBox.tipoFinestra.Ok, frmMsgBox.defaultposition.Si)
            End If
        Catch ex As Exception
            frmMsgBox.MostraMessaggio("Errore nel trasferimento dati ad AS400: " & ex.Message, frmMsgBox.tipoFinestra.Ok, frmMsgBox.defaultposition.Si)
        End Try
    End Sub


    Private Sub btElimina_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btElimina.Click
        If frmMsgBox.MostraMessaggio("Attenzione confermi l'elinazione del documento? L'operazione è irreversibile.", frmMsgBox.tipoFinestra.SiNo, frmMsgBox.defaultposition.Si) Then
            Me.ViewDocumento1.elimina()
            Me.Close()
        End If
    End Sub

    Private Sub btExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btExcel.Click
        If SaveFileDialog1.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            Me.ViewDocumento1.exportExcel(Me.SaveFileDialog1.FileName)
        End If
    End Sub
End Class
End Namespace
