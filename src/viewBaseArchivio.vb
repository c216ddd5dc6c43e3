' Base archive view built around the GridEX1 grid, with a ribbon and buttons for exit, print and
' save. Ribbon commands are dispatched by key either to toggles (field chooser window, filter
' mode, group-by box) or to modal dialogs. Each dialog is created, shown against GridEX1 and the
' parent form, then disposed. The grid layout is persisted to the file named by
' getSettingFileName: SaveSettings writes it unless bResetSettings is set, and LoadSettings reads
' it back. The exit, print and save buttons call overridable methods so derived views can replace
' them.
Imports System.IO
Imports Janus.Windows.GridEX
Imports Janus.Windows.UI.Dock
Namespace ContactNet
Partial Public Class viewBaseArchivio

    ''' <summary>
    ''' Protected so derived views can set it, but it is read only once, on Load, so a value
    ''' assigned afterwards does not change the panel caption.
    ''' </summary>
    Protected sNomeArchivio As String

    Private Sub viewBaseArchivio_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        uiPanel0.Text = "Archivio " & sNomeArchivio
    End Sub

    Private Sub btnEsci_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEsci.Click
        esci()
    End Sub

    Public Overridable Sub esci()
        frmMain.objCurrentView.UnloadObjectView()
    End Sub
    Private Sub btnStampa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStampa.Click
        stampa()
    End Sub
    Public Overridable Sub stampa()
    End Sub

    ''' <summary>
    ''' The first nine keys are matched as literal strings, while the last two use the Key of the
    ''' command objects themselves; any other key is ignored.
    ''' </summary>
    Private Sub Ribbon1_CommandClick(ByVal sender As Object, ByVal e As Janus.Windows.Ribbon.CommandEventArgs) Handles Ribbon1.CommandClick
        Select Case e.Command.Key
            Case "rcmdFieldChooser"
                OnFieldChooserCommand()
            Case "rcmdFilterEditor"
                OnFilterCommand()
            Case "rcmdGroupByBox"
                OnGroupByBoxCommand()
            Case "rcmdShowFields"
                ShowFieldsDialog()
            Case "rcmdGroupBy"
                ShowGroupByDialog()
            Case "rcmdSort"
                ShowSortDialog()
            Case "rcmdFormatView"
                ShowFormatViewDialog()
            Case "rcmdFormatConditions"
                ShowFormatConditionsDialog()
            Case "rcmdViewSummary"
                ShowViewSummaryDialog()
            Case rcmdResetSettings.Key
                resetSettings()
            Case rcmdSaveSettings.Key
                SaveSettings()
        End Select
    End Sub

    Private fieldChoser As frmFieldChooser
    ''' <summary>
    ''' Acts as a toggle: the first click opens a non-modal chooser, and the next click closes and
    ''' disposes it. The IsDisposed check covers the user closing the window directly, so the next
    ''' click reopens it instead of closing a dead form.
    ''' </summary>
    Private Sub OnFieldChooserCommand()
        If fieldChoser Is Nothing OrElse fieldChoser.IsDisposed Then
            fieldChoser = New frmFieldChooser()
            fieldChoser.Show(GridEX1, FindForm())
        Else
            fieldChoser.Close()
            fieldChoser.Dispose()
            fieldChoser = Nothing
        End If
    End Sub
    Public Sub ShowViewSummaryDialog()
        Dim dlg As frmViewSummary = New frmViewSummary()
        ' Unlike the other dialogs, this one also receives this view as a third argument.
        dlg.ShowDialog(GridEX1, Me.ParentForm, Me)
        dlg.Dispose()
    End Sub
    Public Sub ShowSortDialog()
        Dim dialogSort As frmSort = New frmSort()
        dialogSort.ShowDialog(GridEX1, Me.ParentForm)
        dialogSort.Dispose()
    End Sub
    Public Sub ShowFieldsDialog()
        Dim dialogFields As frmShowFields = New frmShowFields()
        dialogFields.ShowDialog(GridEX1, Me.ParentForm)
        dialogFields.Dispose()
    End Sub
    Public Sub ShowFormatViewDialog()
        Dim dialog As frmFormatView = New frmFormatView()
        dialog.ShowDialog(GridEX1, Me.ParentForm)
        dialog.Dispose()
    End Sub
    Public Sub ShowFormatConditionsDialog()
        Dim dialogCondition As frmFormatConditions = New frmFormatConditions()
        dialogCondition.ShowDialog(GridEX1, Me.ParentForm)
        dialogCondition.Dispose()
    End Sub
    Public Sub ShowGroupByDialog()
        Dim dialogGroupBy As frmGroupBy = New frmGroupBy()
        dialogGroupBy.ShowDialog(GridEX1, Me.ParentForm)
        dialogGroupBy.Dispose()
    End Sub
    Public Sub ShowFilterDialog()
        Dim dialogGroupBy As frmFilter = New frmFilter()
        dialogGroupBy.ShowDialog(GridEX1, Me.ParentForm)
        dialogGroupBy.Dispose()
    End Sub
    ''' <summary>
    ''' Any mode other than None counts as on, so one click switches it off, and the following click
    ''' sets it to Automatic.
    ''' </summary>
    Private Sub OnFilterCommand()
        If GridEX1.FilterMode <> FilterMode.None Then
            GridEX1.FilterMode = FilterMode.None
        Else
            GridEX1.FilterMode = FilterMode.Automatic
        End If
    End Sub
    Private Sub OnGroupByBoxCommand()
        GridEX1.GroupByBoxVisible = Not GridEX1.GroupByBoxVisible
    End Sub
    Public Overrides Sub SaveSettings()
        Try
            ' While bResetSettings is True, nothing is written, so the existing layout file stays
            ' as it is.
            If bResetSettings = True Then
                Exit Sub
            Else
                ' FileMode.Create truncates an existing file or creates a new one; write errors
                ' are logged rather than rethrown.
                Using stream As FileStream = New FileStream(getSettingFileName(), FileMode.Create)
                    GridEX1.SaveLayoutFile(stream)
                End Using
            End If

        Catch ex As Exception
            fendalia.common.MyLog.SystemError(Me.GetType.Name, "Attenzione errore salva layout", ex)
        End Try
    End Sub

    Public Overrides Sub LoadSettings()
        Try
            ' FileMode.Open throws FileNotFoundException when no layout has been saved yet; that
            ' case is swallowed, so the grid keeps its current layout. Other exceptions reach the
            ' caller.
            Using stream As FileStream = New FileStream(getSettingFileName(), FileMode.Open)
                GridEX1.LoadLayoutFile(stream)
            End Using
        Catch ex As FileNotFoundException
        End Try
    End Sub

    Private Sub btSalva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSalva.Click
        salva()
    End Sub
    ''' <summary>
    ''' Empty here, as is stampa, so the save and print buttons do nothing unless a derived view
    ''' overrides them.
    ''' </summary>
    Public Overridable Sub salva()
    End Sub
End Class
End Namespace
