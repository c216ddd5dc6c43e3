Imports Janus.Windows.GridEX
Imports Janus.Windows.GridEX.EditControls

Namespace ContactNet
Public Class viewArchivioArticoli
    Inherits ContactNet.viewBaseArchivio

    Public Sub New()
        MyBase.new()
        sNomeArchivio = "Articoli"
        ' Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()

        ' Aggiungere le eventuali istruzioni di inizializzazione dopo la chiamata a InitializeComponent().

    End Sub


    Private Sub viewArchivioArticoli_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' ClearBeforeFill is set, so each load replaces the item rows instead of appending them.
        Me.ArticoliTableAdapter.Fill(Me.ContactNetDS.Articoli)

    End Sub


End Class
End Namespace
