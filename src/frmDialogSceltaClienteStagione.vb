Namespace ContactNet
''' <summary>
''' Modal picker for a client and a season. seleziona stores the preselection and a fresh Risultato
''' before ShowDialog, so that Load and the OK handler can both read them.
''' </summary>
Public Class frmDialogSceltaClienteStagione

    ''' <summary>
    ''' Filled only by the OK handler, then returned by seleziona once the dialog has closed.
    ''' </summary>
    Dim ris As Risultato
    Dim annoStagione As String

    Public Class Risultato

        Public cliente As ContactNetDS.AnagraficaRow
        Public stagione As String

    End Class

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        ' An empty code means no season; the dialog stays open after the warning.
        If cmbStagione.SelectedValue <> "" Then
            ' Any missing current row or data row leaves the dialog open, so the user can pick a
            ' client and retry.
            If gridScelta.CurrentRow Is Nothing OrElse gridScelta.CurrentRow.DataRow Is Nothing Then
                frmMsgBox.MostraMessaggio("Selezionare un cliente per poter continuare", frmMsgBox.tipoFinestra.Ok, frmMsgBox.defaultposition.Si)
                Exit Sub
            End If
            ris.cliente = gridScelta.CurrentRow.DataRow.row
            ' Composing the season after setting DialogResult still fills ris before seleziona
            ' returns, because ShowDialog returns only after this handler finishes.
            Me.DialogResult = Windows.Forms.DialogResult.OK
            ' Load parses this combined value back by splitting on "/".
            ris.stagione = DescrizioneVarieManager.componiAnnoStagione(cmbAnno.SelectedValue, cmbStagione.SelectedValue)
            Me.Close()
        Else
            frmMsgBox.MostraMessaggio("Selezionare una stagione per poter continuare", frmMsgBox.tipoFinestra.Ok, frmMsgBox.defaultposition.Si)
        End If


    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()

    End Sub

    ''' <summary>
    ''' Passing a value produced by a previous OK preselects that year and season.
    ''' </summary>
    Public Function seleziona(Optional ByVal annoStagione As String = "") As Risultato

        ris = New Risultato
        Me.annoStagione = annoStagione
        ' On Cancel the returned Risultato keeps its fields unset.
        Me.ShowDialog()

        Return ris

    End Function

    Private Sub frmDialogSceltaClienteStagione_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        gridScelta.DataSource = AnagraficaManager.getClienti()
        cmbAnno.DataSource = DescrizioneVarieManager.getAnnoStagione()
        cmbStagione.DataSource = DescrizioneVarieManager.getStagione(True)
        cmbAnno.ValueMember = "descrizione"
        cmbAnno.DisplayMember = "descrizione"
        cmbStagione.ValueMember = "codice"
        cmbStagione.DisplayMember = "descrizione"
        ' The first year is the default, replaced below when the preselection carries a year.
        cmbAnno.SelectedIndex = 0
        If annoStagione <> "" Then
            ' Reads the format built on OK: "/S" splits into an empty year and "S"; text with no
            ' slash sets only the season.
            Dim str() As String = Split(annoStagione, "/")
            If str.Length > 1 Then
                ' For "X/Y", the year becomes "X" and the season "Y".
                cmbAnno.SelectedValue = str(0)
                cmbStagione.SelectedValue = str(1)
            Else
                ' With no slash, the year stays on the first entry.
                cmbStagione.SelectedValue = str(0)
            End If

        End If

    End Sub

End Class
End Namespace
