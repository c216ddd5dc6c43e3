Namespace ContactNet
Public Class frmDialogOrdine
    Inherits ContactNet.frmDialogBase

    ''' <summary>
    ''' Opens the order given in params("numero") (an empty number makes a new one) and returns
    ''' its number when the dialog closes, or "" when the view did not load.
    ''' </summary>
    Public Function seleziona(ByVal params As Hashtable) As String

        Dim frs As New frmSplashWait
        frs.Show(frmMain)
        frs.Update()
        params.Add("hideCmdView", "true")

        Me.ViewOrdine1.start(params)
        frs.Close()
        If Me.ViewOrdine1.loaded Then
            frmMain.VisualStyleManager1.AddControl(Me, True)
            Me.ShowDialog()

            ViewOrdine1.saveLayout()
            Return ViewOrdine1.getKey
        Else
            Return ""
        End If

    End Function

    Public Overrides Sub btOKkClick()

        Me.ViewOrdine1.salva()

    End Sub
    Public Overrides Sub btCancelClick()
        If frmMsgBox.MostraMessaggio("Attenzione chiudere l'ordine ?", frmMsgBox.tipoFinestra.SiNo, frmMsgBox.defaultposition.Si) Then
            Me.Close()
        End If
    End Sub
    Private Sub btStampa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btStampa.Click
        Me.ViewOrdine1.stampa("ORDINE")
    End Sub

    Private Sub btExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btExcel.Click
        If SaveFileDialog1.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            Me.ViewOrdine1.exportExcel(Me.SaveFileDialog1.FileName)
        End If
    End Sub
End Class
End Namespace
