Imports Janus.Windows.GridEX
Imports Janus.Windows.GridEX.EditControls

Namespace ContactNet
Public Class viewArchivioAnagrafiche
    Inherits ContactNet.viewBaseArchivio

    Public Sub New()
        MyBase.new()
        ' Assigned before InitializeComponent, so the archive name is already set while the
        ' designer setup runs.
        sNomeArchivio = "Anagrafiche"
        ' Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()

        ' Aggiungere le eventuali istruzioni di inizializzazione dopo la chiamata a InitializeComponent().

    End Sub


    Private Sub viewArchivioAnagrafiche_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' ClearBeforeFill is set, so each load replaces the contact rows instead of appending
        ' them.
        Me.AnagraficaTableAdapter.Fill(Me.ContactNetDS.Anagrafica)

    End Sub


End Class
End Namespace
