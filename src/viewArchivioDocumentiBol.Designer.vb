Namespace ContactNet
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class viewArchivioDocumentiBol
    Inherits ContactNet.viewArchivioDocumenti

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim GridEX1_Layout_0 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(viewArchivioDocumentiBol))
        Me.UiCommandManager1 = New Janus.Windows.UI.CommandBars.UICommandManager(Me.components)
        Me.UiContextMenu1 = New Janus.Windows.UI.CommandBars.UIContextMenu
        Me.Command01 = New Janus.Windows.UI.CommandBars.UICommand("Command0")
        Me.BottomRebar2 = New Janus.Windows.UI.CommandBars.UIRebar
        Me.btArchivia = New Janus.Windows.UI.CommandBars.UICommand("Command0")
        Me.LeftRebar2 = New Janus.Windows.UI.CommandBars.UIRebar
        Me.RightRebar2 = New Janus.Windows.UI.CommandBars.UIRebar
        Me.TopRebar2 = New Janus.Windows.UI.CommandBars.UIRebar
        Me.DocumentoTTableAdapter1 = New ContactNet.ContactNetDSTableAdapters.DocumentoTTableAdapter
        CType(Me.GridEX1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmdViewManager, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiPanelManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TopRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TopRebar1.SuspendLayout()
        CType(Me.LeftRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BottomRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RightRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmdViewMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiCommandManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiContextMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BottomRebar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LeftRebar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RightRebar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TopRebar2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UiCommandManager1
        '
        Me.UiCommandManager1.SetContextMenu(Me.GridEX1, Me.UiContextMenu1)
        '
        'GridEX1
        '
        GridEX1_Layout_0.LayoutString = resources.GetString("GridEX1_DesignTimeLayout.LayoutString")
        Me.GridEX1.DesignTimeLayout = GridEX1_Layout_0
        Me.GridEX1.SelectionMode = Janus.Windows.GridEX.SelectionMode.MultipleSelection
        Me.GridEX1.Size = New System.Drawing.Size(633, 256)
        '
        'btnStampa
        '
        Me.btnStampa.Location = New System.Drawing.Point(427, 266)
        '
        'btnEsci
        '
        Me.btnEsci.Location = New System.Drawing.Point(529, 266)
        '
        'btSalva
        '
        Me.btSalva.Location = New System.Drawing.Point(325, 266)
        '
        'UiPanelManager1
        '
        Me.UiPanelManager1.DefaultPanelSettings.ActiveCaptionMode = Janus.Windows.UI.Dock.ActiveCaptionMode.ToolTip
        Me.UiPanelManager1.DefaultPanelSettings.AutoHideButtonVisible = False
        Me.UiPanelManager1.DefaultPanelSettings.CaptionDoubleClickAction = Janus.Windows.UI.Dock.CaptionDoubleClickAction.AutoHide
        Me.UiPanelManager1.DefaultPanelSettings.CaptionStyle = Janus.Windows.UI.Dock.PanelCaptionStyle.VisualStudio2005
        Me.UiPanelManager1.DefaultPanelSettings.CloseButtonVisible = False
        Me.UiPanelManager1.DefaultPanelSettings.InnerAreaStyle = Janus.Windows.UI.Dock.PanelInnerAreaStyle.UseDisplayRectangle
        Me.uiPanel0.Id = New System.Guid("a3154ef6-4c29-4c3e-8932-e6f6a06ea049")
        Me.UiPanelManager1.Panels.Add(Me.uiPanel0)
        '
        'Design Time Panel Info:
        '
        Me.UiPanelManager1.BeginPanelInfo()
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("a3154ef6-4c29-4c3e-8932-e6f6a06ea049"), Janus.Windows.UI.Dock.PanelDockStyle.Fill, New System.Drawing.Size(634, 330), True)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("a3154ef6-4c29-4c3e-8932-e6f6a06ea049"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.EndPanelInfo()
        '
        'TopRebar1
        '
        Me.TopRebar1.Location = New System.Drawing.Point(0, 120)
        '
        'LeftRebar1
        '
        Me.LeftRebar1.Location = New System.Drawing.Point(0, 120)
        Me.LeftRebar1.Size = New System.Drawing.Size(0, 362)
        '
        'RightRebar1
        '
        Me.RightRebar1.Location = New System.Drawing.Point(640, 120)
        Me.RightRebar1.Size = New System.Drawing.Size(0, 362)
        '
        'UiCommandManager1
        '
        Me.UiCommandManager1.BottomRebar = Me.BottomRebar2
        Me.UiCommandManager1.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.btArchivia})
        Me.UiCommandManager1.ContainerControl = Me
        Me.UiCommandManager1.ContextMenus.AddRange(New Janus.Windows.UI.CommandBars.UIContextMenu() {Me.UiContextMenu1})
        Me.UiCommandManager1.Id = New System.Guid("3caa0c2e-328b-4e98-93fa-d69f7384b5a7")
        Me.UiCommandManager1.LeftRebar = Me.LeftRebar2
        Me.UiCommandManager1.RightRebar = Me.RightRebar2
        Me.UiCommandManager1.TopRebar = Me.TopRebar2
        '
        'UiContextMenu1
        '
        Me.UiContextMenu1.CommandManager = Me.UiCommandManager1
        Me.UiContextMenu1.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.Command01})
        Me.UiContextMenu1.Key = "ContextMenu1"
        '
        'Command01
        '
        Me.Command01.Key = "Command0"
        Me.Command01.Name = "Command01"
        '
        'BottomRebar2
        '
        Me.BottomRebar2.CommandManager = Me.UiCommandManager1
        Me.BottomRebar2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BottomRebar2.Location = New System.Drawing.Point(0, 482)
        Me.BottomRebar2.Name = "BottomRebar2"
        Me.BottomRebar2.Size = New System.Drawing.Size(640, 0)
        '
        'btArchivia
        '
        Me.btArchivia.Key = "Command0"
        Me.btArchivia.Name = "btArchivia"
        Me.btArchivia.Text = "Archivia"
        '
        'LeftRebar2
        '
        Me.LeftRebar2.CommandManager = Me.UiCommandManager1
        Me.LeftRebar2.Dock = System.Windows.Forms.DockStyle.Left
        Me.LeftRebar2.Location = New System.Drawing.Point(0, 120)
        Me.LeftRebar2.Name = "LeftRebar2"
        Me.LeftRebar2.Size = New System.Drawing.Size(0, 362)
        '
        'RightRebar2
        '
        Me.RightRebar2.CommandManager = Me.UiCommandManager1
        Me.RightRebar2.Dock = System.Windows.Forms.DockStyle.Right
        Me.RightRebar2.Location = New System.Drawing.Point(640, 120)
        Me.RightRebar2.Name = "RightRebar2"
        Me.RightRebar2.Size = New System.Drawing.Size(0, 362)
        '
        'TopRebar2
        '
        Me.TopRebar2.CommandManager = Me.UiCommandManager1
        Me.TopRebar2.Dock = System.Windows.Forms.DockStyle.Top
        Me.TopRebar2.Location = New System.Drawing.Point(0, 120)
        Me.TopRebar2.Name = "TopRebar2"
        Me.TopRebar2.Size = New System.Drawing.Size(640, 0)
        '
        'DocumentoTTableAdapter1
        '
        Me.DocumentoTTableAdapter1.ClearBeforeFill = True
        '
        'viewArchivioDocumentiBol
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.Controls.Add(Me.LeftRebar2)
        Me.Controls.Add(Me.RightRebar2)
        Me.Controls.Add(Me.TopRebar2)
        Me.Controls.Add(Me.BottomRebar2)
        Me.Name = "viewArchivioDocumentiBol"
        Me.Controls.SetChildIndex(Me.BottomRebar2, 0)
        Me.Controls.SetChildIndex(Me.TopRebar2, 0)
        Me.Controls.SetChildIndex(Me.RightRebar2, 0)
        Me.Controls.SetChildIndex(Me.LeftRebar2, 0)
        Me.Controls.SetChildIndex(Me.BottomRebar1, 0)
        Me.Controls.SetChildIndex(Me.RightRebar1, 0)
        Me.Controls.SetChildIndex(Me.LeftRebar1, 0)
        Me.Controls.SetChildIndex(Me.TopRebar1, 0)
        CType(Me.GridEX1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmdViewManager, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiPanelManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TopRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TopRebar1.ResumeLayout(False)
        CType(Me.LeftRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BottomRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RightRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmdViewMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiCommandManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiContextMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BottomRebar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LeftRebar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RightRebar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TopRebar2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents UiCommandManager1 As Janus.Windows.UI.CommandBars.UICommandManager
    Friend WithEvents BottomRebar2 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents btArchivia As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents LeftRebar2 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents RightRebar2 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents TopRebar2 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents UiContextMenu1 As Janus.Windows.UI.CommandBars.UIContextMenu
    Friend WithEvents Command01 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents DocumentoTTableAdapter1 As ContactNet.ContactNetDSTableAdapters.DocumentoTTableAdapter

End Class
End Namespace
