Namespace ContactNet
''' <summary>
''' Main window: the ribbon opens the program's screens in the panel below it, through
''' objCurrentView. Every screen reaches it through the default instance (frmMain).
''' </summary>
Public Class frmMain

    Public utenteCorrente As fendalia.common.CurrentUser
    Public objCurrentView As CurrentView

    Public Sub New()
        InitializeComponent()
        objCurrentView = New CurrentView(Me.uiPanel0Container, System.Reflection.Assembly.GetExecutingAssembly.Location, Me.VisualStyleManager1, Me.Ribbon1)
    End Sub

    ''' <summary>
    ''' Signs the user in once the window is shown; the program closes when the user is not
    ''' authorized.
    ''' </summary>
    Private Sub frmMain_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        Using dlg As New frmAccesso
            Try
                If dlg.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    utenteCorrente = fendalia.common.CurrentUser.GetInstance(dlg.txtNome.Text, dlg.txtPassword.Text)
                End If
            Catch ex As Exception
                frmMsgBox.MostraMessaggio("Errore accesso: " & ex.Message, frmMsgBox.tipoFinestra.Ok, frmMsgBox.defaultposition.Si)
            End Try
        End Using
        If utenteCorrente Is Nothing OrElse Not utenteCorrente.Autorizzato Then
            Me.Close()
            Return
        End If
        ' MyLog picks its loggers by the thread's name.
        System.Threading.Thread.CurrentThread.Name = utenteCorrente.Nome
        Me.Text = "ContactNet - " & utenteCorrente.Nome
        AddHandler Application.ThreadException, AddressOf Application_ThreadException
    End Sub

    ''' <summary>
    ''' An error raised while a screen or one of its dialogs handles an event is shown, and the
    ''' program goes on.
    ''' </summary>
    Private Sub Application_ThreadException(ByVal sender As Object, ByVal e As System.Threading.ThreadExceptionEventArgs)
        frmMsgBox.MostraMessaggio("Errore: " & e.Exception.Message, frmMsgBox.tipoFinestra.Ok, frmMsgBox.defaultposition.Si)
    End Sub

    Private Sub Ribbon1_CommandClick(ByVal sender As Object, ByVal e As Janus.Windows.Ribbon.CommandEventArgs) Handles Ribbon1.CommandClick
        Dim params As New Hashtable
        Try
            Select Case e.Command.Key
                Case "rcmdAnagrafiche"
                    objCurrentView.LoadObjectView("ContactNet.viewArchivioAnagrafiche", params)
                Case "rcmdArticoli"
                    objCurrentView.LoadObjectView("ContactNet.viewArchivioArticoli", params)
                Case "rcmdListino"
                    objCurrentView.LoadObjectView("ContactNet.viewArchivioListino", params)
                Case "rcmdOrdini"
                    objCurrentView.LoadObjectView("ContactNet.viewArchivioOrdini", params)
                Case "rcmdBolle"
                    params.Add("Stato", "ARCHIVIATO")
                    objCurrentView.LoadObjectView("ContactNet.viewArchivioDocumentiBol", params)
                Case "rcmdFatture"
                    objCurrentView.LoadObjectView("ContactNet.viewArchivioDocumentiFat", params)
                Case "rcmdNuovoOrdine"
                    params.Add("numero", "")
                    objCurrentView.LoadObjectView("ContactNet.viewOrdine", params)
                Case "rcmdNuovaBolla"
                    params.Add("tipo", "VIS")
                    params.Add("numero", "")
                    objCurrentView.LoadObjectView("ContactNet.viewDocumento", params)
                Case "rcmdNuovaFattura"
                    params.Add("tipo", "FAT")
                    params.Add("numero", "")
                    objCurrentView.LoadObjectView("ContactNet.viewDocumento", params)
                Case "rcmdEsci"
                    Me.Close()
            End Select
        Catch ex As Exception
            frmMsgBox.MostraMessaggio("Errore apertura: " & ex.GetBaseException.Message, frmMsgBox.tipoFinestra.Ok, frmMsgBox.defaultposition.Si)
            fendalia.common.MyLog.SystemError(Me.GetType.Name, "Errore apertura " & e.Command.Key, ex)
        End Try
    End Sub

End Class
End Namespace
