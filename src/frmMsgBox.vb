Namespace ContactNet
''' <summary>
''' The program's message box: OK only, or Sì/No.
''' </summary>
Public Class frmMsgBox

    Public Enum tipoFinestra
        Ok
        SiNo
    End Enum

    Public Enum defaultposition
        Si
    End Enum

    ''' <summary>
    ''' Shows the message modally; True when OK or Sì is pressed.
    ''' </summary>
    Public Shared Function MostraMessaggio(ByVal messaggio As String, ByVal tipo As tipoFinestra, ByVal posizione As defaultposition) As Boolean
        Using frm As New frmMsgBox
            frm.lblMessaggio.Text = messaggio
            If tipo = tipoFinestra.Ok Then
                frm.btnSi.Text = "OK"
                frm.btnNo.Visible = False
            End If
            If posizione = defaultposition.Si Then
                frm.AcceptButton = frm.btnSi
                frm.ActiveControl = frm.btnSi
            End If
            Return frm.ShowDialog() = DialogResult.Yes
        End Using
    End Function

End Class
End Namespace
