Namespace ContactNet
''' <summary>
''' Lets the user pick a year and a season; used by the order and document editors to change the
''' season of the header.
''' </summary>
Public Class frmAnnoStagioneDialog

    Dim annoStagione As String = ""
    Dim addCampionario As Boolean = False

    ''' <summary>
    ''' Returns the choice as the season field holds it: "2009/E", or "/R", "/S", "/CAMP" for the
    ''' codes that have no year. With addCampionario the sample catalogue (CAMP) is offered too.
    ''' Cancel returns "", which leaves the caller's season as it is.
    ''' </summary>
    Public Function getAnnoStagione(ByVal addCampionario As Boolean) As String
        Me.annoStagione = ""
        Me.addCampionario = addCampionario
        Me.ShowDialog()
        Return Me.annoStagione
    End Function

    Private Sub frmAnnoStagioneDialog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        cmbAnno.DataSource = DescrizioneVarieManager.getAnnoStagione()
        cmbStagione.DataSource = DescrizioneVarieManager.getStagione(addCampionario)
        cmbAnno.ValueMember = "descrizione"
        cmbAnno.DisplayMember = "descrizione"
        cmbStagione.ValueMember = "codice"
        cmbStagione.DisplayMember = "descrizione"
        cmbAnno.SelectedIndex = 0
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If cmbStagione.SelectedValue = "" Then
            frmMsgBox.MostraMessaggio("Selezionare una stagione per poter continuare", frmMsgBox.tipoFinestra.Ok, frmMsgBox.defaultposition.Si)
            Return
        End If
        annoStagione = DescrizioneVarieManager.componiAnnoStagione(cmbAnno.SelectedValue, cmbStagione.SelectedValue)
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        annoStagione = ""
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
End Namespace
