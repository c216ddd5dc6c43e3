Namespace ContactNet
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UserControl1
    Inherits ContactNet.viewBase

    'UserControl esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.uiPmain = New Janus.Windows.UI.Dock.UIPanelGroup
        Me.uiPanelOrdineArticolo = New Janus.Windows.UI.Dock.UIPanelGroup
        Me.uiOrdine = New Janus.Windows.UI.Dock.UIPanelGroup
        Me.uiPTestata = New Janus.Windows.UI.Dock.UIPanel
        Me.uiPTestataContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer
        Me.uiPRighe = New Janus.Windows.UI.Dock.UIPanel
        Me.uiPRigheContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer
        Me.uiPNoteOrdine = New Janus.Windows.UI.Dock.UIPanel
        Me.uiPNoteOrdineContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer
        Me.uiPanelArticolo = New Janus.Windows.UI.Dock.UIPanel
        Me.uiPanelArticoloContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer
        Me.uiPListino = New Janus.Windows.UI.Dock.UIPanel
        Me.uiPListinoContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer
        CType(Me.cmdViewManager, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiPanelManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TopRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TopRebar1.SuspendLayout()
        CType(Me.LeftRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BottomRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RightRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmdViewMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uiPmain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPmain.SuspendLayout()
        CType(Me.uiPanelOrdineArticolo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanelOrdineArticolo.SuspendLayout()
        CType(Me.uiOrdine, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiOrdine.SuspendLayout()
        CType(Me.uiPTestata, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPTestata.SuspendLayout()
        CType(Me.uiPRighe, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPRighe.SuspendLayout()
        CType(Me.uiPNoteOrdine, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPNoteOrdine.SuspendLayout()
        CType(Me.uiPanelArticolo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanelArticolo.SuspendLayout()
        CType(Me.uiPListino, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPListino.SuspendLayout()
        Me.SuspendLayout()
        '
        'UiPanelManager1
        '
        Me.UiPanelManager1.DefaultPanelSettings.ActiveCaptionMode = Janus.Windows.UI.Dock.ActiveCaptionMode.Never
        Me.UiPanelManager1.DefaultPanelSettings.AutoHideButtonVisible = False
        Me.UiPanelManager1.DefaultPanelSettings.CaptionDoubleClickAction = Janus.Windows.UI.Dock.CaptionDoubleClickAction.None
        Me.UiPanelManager1.DefaultPanelSettings.CaptionStyle = Janus.Windows.UI.Dock.PanelCaptionStyle.Dotted
        Me.UiPanelManager1.DefaultPanelSettings.CloseButtonVisible = False
        Me.UiPanelManager1.DefaultPanelSettings.InnerAreaStyle = Janus.Windows.UI.Dock.PanelInnerAreaStyle.WindowsXP
        '
        'uiPmain
        '
        Me.uiPmain.Id = New System.Guid("a8b8c0f8-ca51-4e6b-a31e-e6189f73c01a")
        Me.uiPmain.StaticGroup = True
        '
        'uiPanelOrdineArticolo
        '
        Me.uiPanelOrdineArticolo.Id = New System.Guid("6a406382-f30f-4861-adcb-01186ade2dff")
        Me.uiPanelOrdineArticolo.StaticGroup = True
        '
        'uiOrdine
        '
        Me.uiOrdine.Id = New System.Guid("0fffe897-bb06-42bb-9f58-1686fa3413a6")
        Me.uiOrdine.StaticGroup = True
        '
        'uiPTestata
        '
        Me.uiPTestata.Id = New System.Guid("6bc29ea8-0c07-480f-a24b-3ee49ee770bd")
        Me.uiOrdine.Panels.Add(Me.uiPTestata)
        '
        'uiPRighe
        '
        Me.uiPRighe.Id = New System.Guid("fb0f94b3-157c-4e0a-8b8b-53b858bf3097")
        Me.uiOrdine.Panels.Add(Me.uiPRighe)
        '
        'uiPNoteOrdine
        '
        Me.uiPNoteOrdine.Id = New System.Guid("771093cb-163f-4684-8368-67437c19cd04")
        Me.uiOrdine.Panels.Add(Me.uiPNoteOrdine)
        Me.uiPanelOrdineArticolo.Panels.Add(Me.uiOrdine)
        '
        'uiPanelArticolo
        '
        Me.uiPanelArticolo.Id = New System.Guid("dae789b0-8d39-4e7c-8b0a-52b60fbc9599")
        Me.uiPanelOrdineArticolo.Panels.Add(Me.uiPanelArticolo)
        Me.uiPmain.Panels.Add(Me.uiPanelOrdineArticolo)
        '
        'uiPListino
        '
        Me.uiPListino.Id = New System.Guid("b2899428-8494-4313-8fae-065e1557631e")
        Me.uiPmain.Panels.Add(Me.uiPListino)
        Me.UiPanelManager1.Panels.Add(Me.uiPmain)
        Me.UiPanelManager1.BeginPanelInfo()
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("a8b8c0f8-ca51-4e6b-a31e-e6189f73c01a"), Janus.Windows.UI.Dock.PanelGroupStyle.HorizontalTiles, Janus.Windows.UI.Dock.PanelDockStyle.Fill, True, New System.Drawing.Size(634, 450), True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("6a406382-f30f-4861-adcb-01186ade2dff"), New System.Guid("a8b8c0f8-ca51-4e6b-a31e-e6189f73c01a"), Janus.Windows.UI.Dock.PanelGroupStyle.Tab, True, 289, True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("0fffe897-bb06-42bb-9f58-1686fa3413a6"), New System.Guid("6a406382-f30f-4861-adcb-01186ade2dff"), Janus.Windows.UI.Dock.PanelGroupStyle.OutlookNavigator, True, 350, True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("6bc29ea8-0c07-480f-a24b-3ee49ee770bd"), New System.Guid("0fffe897-bb06-42bb-9f58-1686fa3413a6"), -1, True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("fb0f94b3-157c-4e0a-8b8b-53b858bf3097"), New System.Guid("0fffe897-bb06-42bb-9f58-1686fa3413a6"), -1, True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("771093cb-163f-4684-8368-67437c19cd04"), New System.Guid("0fffe897-bb06-42bb-9f58-1686fa3413a6"), -1, True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("dae789b0-8d39-4e7c-8b0a-52b60fbc9599"), New System.Guid("6a406382-f30f-4861-adcb-01186ade2dff"), -1, True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("b2899428-8494-4313-8fae-065e1557631e"), New System.Guid("a8b8c0f8-ca51-4e6b-a31e-e6189f73c01a"), CType(229, Short), True)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("23bb2275-ad49-4ab5-b50e-17bf0f23ee87"), New System.Drawing.Point(0, 0), New System.Drawing.Size(40, 40), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("a8b8c0f8-ca51-4e6b-a31e-e6189f73c01a"), Janus.Windows.UI.Dock.PanelGroupStyle.HorizontalTiles, True, New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("b2899428-8494-4313-8fae-065e1557631e"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("0fffe897-bb06-42bb-9f58-1686fa3413a6"), Janus.Windows.UI.Dock.PanelGroupStyle.OutlookNavigator, True, New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("6bc29ea8-0c07-480f-a24b-3ee49ee770bd"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("fb0f94b3-157c-4e0a-8b8b-53b858bf3097"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("771093cb-163f-4684-8368-67437c19cd04"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("6a406382-f30f-4861-adcb-01186ade2dff"), Janus.Windows.UI.Dock.PanelGroupStyle.Tab, True, New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("dae789b0-8d39-4e7c-8b0a-52b60fbc9599"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.EndPanelInfo()
        '
        'LeftRebar1
        '
        Me.LeftRebar1.Location = New System.Drawing.Point(0, 0)
        Me.LeftRebar1.Size = New System.Drawing.Size(0, 482)
        '
        'RightRebar1
        '
        Me.RightRebar1.Location = New System.Drawing.Point(640, 0)
        Me.RightRebar1.Size = New System.Drawing.Size(0, 482)
        '
        'uiPmain
        '
        Me.uiPmain.CaptionVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.uiPmain.Location = New System.Drawing.Point(3, 29)
        Me.uiPmain.Name = "uiPmain"
        Me.uiPmain.Size = New System.Drawing.Size(634, 450)
        Me.uiPmain.TabIndex = 8
        Me.uiPmain.Text = "Panel 0"
        '
        'uiPanelOrdineArticolo
        '
        Me.uiPanelOrdineArticolo.CaptionVisible = Janus.Windows.UI.InheritableBoolean.[True]
        Me.uiPanelOrdineArticolo.GroupStyle = Janus.Windows.UI.Dock.PanelGroupStyle.Tab
        Me.uiPanelOrdineArticolo.Location = New System.Drawing.Point(0, 0)
        Me.uiPanelOrdineArticolo.Name = "uiPanelOrdineArticolo"
        Me.uiPanelOrdineArticolo.SelectedPanel = Me.uiOrdine
        Me.uiPanelOrdineArticolo.Size = New System.Drawing.Size(634, 249)
        Me.uiPanelOrdineArticolo.TabAlignment = Janus.Windows.UI.Dock.TabAlignment.Top
        Me.uiPanelOrdineArticolo.TabIndex = 0
        Me.uiPanelOrdineArticolo.Text = "Ordine"
        '
        'uiOrdine
        '
        Me.uiOrdine.CaptionVisible = Janus.Windows.UI.InheritableBoolean.[True]
        Me.uiOrdine.GroupStyle = Janus.Windows.UI.Dock.PanelGroupStyle.OutlookNavigator
        Me.uiOrdine.Location = New System.Drawing.Point(0, 0)
        Me.uiOrdine.Name = "uiOrdine"
        Me.uiOrdine.SelectedPanel = Me.uiPTestata
        Me.uiOrdine.Size = New System.Drawing.Size(634, 147)
        Me.uiOrdine.TabIndex = 0
        Me.uiOrdine.Text = "Righe"
        '
        'uiPTestata
        '
        Me.uiPTestata.CaptionVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.uiPTestata.InnerContainer = Me.uiPTestataContainer
        Me.uiPTestata.Location = New System.Drawing.Point(0, 0)
        Me.uiPTestata.Name = "uiPTestata"
        Me.uiPTestata.Size = New System.Drawing.Size(634, 128)
        Me.uiPTestata.TabIndex = 0
        Me.uiPTestata.Text = "Ordine"
        '
        'uiPTestataContainer
        '
        Me.uiPTestataContainer.Location = New System.Drawing.Point(1, 1)
        Me.uiPTestataContainer.Name = "uiPTestataContainer"
        Me.uiPTestataContainer.Size = New System.Drawing.Size(632, 127)
        Me.uiPTestataContainer.TabIndex = 0
        '
        'uiPRighe
        '
        Me.uiPRighe.CaptionVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.uiPRighe.InnerContainer = Me.uiPRigheContainer
        Me.uiPRighe.Location = New System.Drawing.Point(0, 0)
        Me.uiPRighe.Name = "uiPRighe"
        Me.uiPRighe.Size = New System.Drawing.Size(634, 128)
        Me.uiPRighe.TabIndex = 1
        Me.uiPRighe.Text = "Righe"
        '
        'uiPRigheContainer
        '
        Me.uiPRigheContainer.Location = New System.Drawing.Point(1, 1)
        Me.uiPRigheContainer.Name = "uiPRigheContainer"
        Me.uiPRigheContainer.Size = New System.Drawing.Size(632, 127)
        Me.uiPRigheContainer.TabIndex = 0
        '
        'uiPNoteOrdine
        '
        Me.uiPNoteOrdine.CaptionVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.uiPNoteOrdine.InnerContainer = Me.uiPNoteOrdineContainer
        Me.uiPNoteOrdine.Location = New System.Drawing.Point(0, 0)
        Me.uiPNoteOrdine.Name = "uiPNoteOrdine"
        Me.uiPNoteOrdine.Size = New System.Drawing.Size(634, 128)
        Me.uiPNoteOrdine.TabIndex = 2
        Me.uiPNoteOrdine.Text = "Note"
        '
        'uiPNoteOrdineContainer
        '
        Me.uiPNoteOrdineContainer.Location = New System.Drawing.Point(1, 1)
        Me.uiPNoteOrdineContainer.Name = "uiPNoteOrdineContainer"
        Me.uiPNoteOrdineContainer.Size = New System.Drawing.Size(632, 127)
        Me.uiPNoteOrdineContainer.TabIndex = 0
        '
        'uiPanelArticolo
        '
        Me.uiPanelArticolo.CaptionVisible = Janus.Windows.UI.InheritableBoolean.[True]
        Me.uiPanelArticolo.InnerContainer = Me.uiPanelArticoloContainer
        Me.uiPanelArticolo.Location = New System.Drawing.Point(0, 0)
        Me.uiPanelArticolo.Name = "uiPanelArticolo"
        Me.uiPanelArticolo.Size = New System.Drawing.Size(634, 147)
        Me.uiPanelArticolo.TabIndex = 1
        Me.uiPanelArticolo.Text = "Articolo"
        '
        'uiPanelArticoloContainer
        '
        Me.uiPanelArticoloContainer.Location = New System.Drawing.Point(1, 24)
        Me.uiPanelArticoloContainer.Name = "uiPanelArticoloContainer"
        Me.uiPanelArticoloContainer.Size = New System.Drawing.Size(632, 123)
        Me.uiPanelArticoloContainer.TabIndex = 0
        '
        'uiPListino
        '
        Me.uiPListino.InnerContainer = Me.uiPListinoContainer
        Me.uiPListino.Location = New System.Drawing.Point(0, 253)
        Me.uiPListino.Name = "uiPListino"
        Me.uiPListino.Size = New System.Drawing.Size(634, 197)
        Me.uiPListino.TabIndex = 1
        Me.uiPListino.Text = "Listino"
        '
        'uiPListinoContainer
        '
        Me.uiPListinoContainer.Location = New System.Drawing.Point(1, 23)
        Me.uiPListinoContainer.Name = "uiPListinoContainer"
        Me.uiPListinoContainer.Size = New System.Drawing.Size(632, 173)
        Me.uiPListinoContainer.TabIndex = 0
        '
        'UserControl1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.Controls.Add(Me.uiPmain)
        Me.Name = "UserControl1"
        Me.Controls.SetChildIndex(Me.BottomRebar1, 0)
        Me.Controls.SetChildIndex(Me.RightRebar1, 0)
        Me.Controls.SetChildIndex(Me.LeftRebar1, 0)
        Me.Controls.SetChildIndex(Me.TopRebar1, 0)
        Me.Controls.SetChildIndex(Me.uiPmain, 0)
        CType(Me.cmdViewManager, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiPanelManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TopRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TopRebar1.ResumeLayout(False)
        CType(Me.LeftRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BottomRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RightRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmdViewMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uiPmain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPmain.ResumeLayout(False)
        CType(Me.uiPanelOrdineArticolo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanelOrdineArticolo.ResumeLayout(False)
        CType(Me.uiOrdine, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiOrdine.ResumeLayout(False)
        CType(Me.uiPTestata, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPTestata.ResumeLayout(False)
        CType(Me.uiPRighe, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPRighe.ResumeLayout(False)
        CType(Me.uiPNoteOrdine, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPNoteOrdine.ResumeLayout(False)
        CType(Me.uiPanelArticolo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanelArticolo.ResumeLayout(False)
        CType(Me.uiPListino, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPListino.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents uiPmain As Janus.Windows.UI.Dock.UIPanelGroup
    Friend WithEvents uiPanelOrdineArticolo As Janus.Windows.UI.Dock.UIPanelGroup
    Friend WithEvents uiOrdine As Janus.Windows.UI.Dock.UIPanelGroup
    Friend WithEvents uiPTestata As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents uiPTestataContainer As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents uiPRighe As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents uiPRigheContainer As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents uiPNoteOrdine As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents uiPNoteOrdineContainer As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents uiPanelArticolo As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents uiPanelArticoloContainer As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents uiPListino As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents uiPListinoContainer As Janus.Windows.UI.Dock.UIPanelInnerContainer

End Class
End Namespace
