Namespace ContactNet
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class viewBaseArchivio
    Inherits viewBase

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer
    Friend WithEvents uiPanel0 As Janus.Windows.UI.Dock.UIPanel
    Protected WithEvents GridEX1 As Janus.Windows.GridEX.GridEX
    Friend WithEvents Ribbon1 As Janus.Windows.Ribbon.Ribbon
    Private WithEvents ribbonLargeImages As System.Windows.Forms.ImageList
    Private WithEvents imgToolbars As System.Windows.Forms.ImageList
    Friend WithEvents rTabManutenzione As Janus.Windows.Ribbon.RibbonTab
    Friend WithEvents rbngViewSettings As Janus.Windows.Ribbon.RibbonGroup
    Friend WithEvents rcmdGroupByBox As Janus.Windows.Ribbon.ButtonCommand
    Friend WithEvents rcmdFieldChooser As Janus.Windows.Ribbon.ButtonCommand
    Friend WithEvents rcmdFilterEditor As Janus.Windows.Ribbon.ButtonCommand
    Friend WithEvents separatorCommand1 As Janus.Windows.Ribbon.SeparatorCommand
    Friend WithEvents ddCurrentView As Janus.Windows.Ribbon.DropDownCommand
    Friend WithEvents separatorCommand2 As Janus.Windows.Ribbon.SeparatorCommand
    Friend WithEvents rcmdShowFields As Janus.Windows.Ribbon.DropDownCommand
    Friend WithEvents rcmdSort As Janus.Windows.Ribbon.DropDownCommand
    Friend WithEvents rcmdGroupBy As Janus.Windows.Ribbon.DropDownCommand
    Friend WithEvents rcmdFormatView As Janus.Windows.Ribbon.DropDownCommand
    Friend WithEvents rcmdFormatConditions As Janus.Windows.Ribbon.DropDownCommand
    Friend WithEvents rcmdViewSummary As Janus.Windows.Ribbon.ButtonCommand
    Friend WithEvents rcmdSaveSettings As Janus.Windows.Ribbon.ButtonCommand
    Friend WithEvents rcmdResetSettings As Janus.Windows.Ribbon.ButtonCommand
    Friend WithEvents uiPanel0Container As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Protected WithEvents btnStampa As Janus.Windows.EditControls.UIButton
    Protected WithEvents btnEsci As Janus.Windows.EditControls.UIButton
    Protected WithEvents btSalva As Janus.Windows.EditControls.UIButton

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(viewBaseArchivio))
        Me.uiPanel0 = New Janus.Windows.UI.Dock.UIPanel
        Me.uiPanel0Container = New Janus.Windows.UI.Dock.UIPanelInnerContainer
        Me.btSalva = New Janus.Windows.EditControls.UIButton
        Me.GridEX1 = New Janus.Windows.GridEX.GridEX
        Me.btnStampa = New Janus.Windows.EditControls.UIButton
        Me.btnEsci = New Janus.Windows.EditControls.UIButton
        Me.Ribbon1 = New Janus.Windows.Ribbon.Ribbon
        Me.imgToolbars = New System.Windows.Forms.ImageList(Me.components)
        Me.ribbonLargeImages = New System.Windows.Forms.ImageList(Me.components)
        Me.rTabManutenzione = New Janus.Windows.Ribbon.RibbonTab
        Me.rbngViewSettings = New Janus.Windows.Ribbon.RibbonGroup
        Me.rcmdGroupByBox = New Janus.Windows.Ribbon.ButtonCommand
        Me.rcmdFieldChooser = New Janus.Windows.Ribbon.ButtonCommand
        Me.rcmdFilterEditor = New Janus.Windows.Ribbon.ButtonCommand
        Me.rcmdSaveSettings = New Janus.Windows.Ribbon.ButtonCommand
        Me.rcmdResetSettings = New Janus.Windows.Ribbon.ButtonCommand
        Me.separatorCommand1 = New Janus.Windows.Ribbon.SeparatorCommand
        Me.ddCurrentView = New Janus.Windows.Ribbon.DropDownCommand
        Me.separatorCommand2 = New Janus.Windows.Ribbon.SeparatorCommand
        Me.rcmdShowFields = New Janus.Windows.Ribbon.DropDownCommand
        Me.rcmdSort = New Janus.Windows.Ribbon.DropDownCommand
        Me.rcmdGroupBy = New Janus.Windows.Ribbon.DropDownCommand
        Me.rcmdFormatView = New Janus.Windows.Ribbon.DropDownCommand
        Me.rcmdFormatConditions = New Janus.Windows.Ribbon.DropDownCommand
        Me.rcmdViewSummary = New Janus.Windows.Ribbon.ButtonCommand
        CType(Me.cmdViewManager, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiPanelManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TopRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TopRebar1.SuspendLayout()
        CType(Me.LeftRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BottomRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RightRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmdViewMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uiPanel0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanel0.SuspendLayout()
        Me.uiPanel0Container.SuspendLayout()
        CType(Me.GridEX1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ribbon1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UiPanelManager1
        '
        Me.UiPanelManager1.DefaultPanelSettings.ActiveCaptionMode = Janus.Windows.UI.Dock.ActiveCaptionMode.Never
        Me.UiPanelManager1.DefaultPanelSettings.AutoHideButtonVisible = False
        Me.UiPanelManager1.DefaultPanelSettings.CaptionDoubleClickAction = Janus.Windows.UI.Dock.CaptionDoubleClickAction.AutoHide
        Me.UiPanelManager1.DefaultPanelSettings.CaptionStyle = Janus.Windows.UI.Dock.PanelCaptionStyle.Office2003
        Me.UiPanelManager1.DefaultPanelSettings.CloseButtonVisible = False
        Me.UiPanelManager1.DefaultPanelSettings.InnerAreaStyle = Janus.Windows.UI.Dock.PanelInnerAreaStyle.Flat
        Me.uiPanel0.Id = New System.Guid("a3154ef6-4c29-4c3e-8932-e6f6a06ea049")
        Me.UiPanelManager1.Panels.Add(Me.uiPanel0)
        Me.UiPanelManager1.BeginPanelInfo()
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("a3154ef6-4c29-4c3e-8932-e6f6a06ea049"), Janus.Windows.UI.Dock.PanelDockStyle.Fill, New System.Drawing.Size(634, 334), True)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("a3154ef6-4c29-4c3e-8932-e6f6a06ea049"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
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
        'uiPanel0
        '
        Me.uiPanel0.InnerContainer = Me.uiPanel0Container
        Me.uiPanel0.Location = New System.Drawing.Point(3, 145)
        Me.uiPanel0.Name = "uiPanel0"
        Me.uiPanel0.Size = New System.Drawing.Size(634, 334)
        Me.uiPanel0.TabIndex = 4
        Me.uiPanel0.Text = "Archivio"
        '
        'uiPanel0Container
        '
        Me.uiPanel0Container.Controls.Add(Me.btSalva)
        Me.uiPanel0Container.Controls.Add(Me.GridEX1)
        Me.uiPanel0Container.Controls.Add(Me.btnStampa)
        Me.uiPanel0Container.Controls.Add(Me.btnEsci)
        Me.uiPanel0Container.Location = New System.Drawing.Point(1, 23)
        Me.uiPanel0Container.Name = "uiPanel0Container"
        Me.uiPanel0Container.Size = New System.Drawing.Size(632, 310)
        Me.uiPanel0Container.TabIndex = 0
        '
        'btSalva
        '
        Me.btSalva.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btSalva.Image = Global.My.Resources.Resources.salva_tutto
        Me.btSalva.Location = New System.Drawing.Point(325, 270)
        Me.btSalva.Name = "btSalva"
        Me.btSalva.Size = New System.Drawing.Size(96, 23)
        Me.btSalva.TabIndex = 92
        Me.btSalva.Text = "Salva"
        Me.btSalva.Visible = False
        Me.btSalva.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'GridEX1
        '
        Me.GridEX1.AllowRemoveColumns = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.GridEX1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridEX1.FilterMode = Janus.Windows.GridEX.FilterMode.Automatic
        Me.GridEX1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridEX1.Location = New System.Drawing.Point(-1, 0)
        Me.GridEX1.Name = "GridEX1"
        Me.GridEX1.Size = New System.Drawing.Size(633, 260)
        Me.GridEX1.TabIndex = 91
        '
        'btnStampa
        '
        Me.btnStampa.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnStampa.Image = Global.My.Resources.Resources.stampa_32
        Me.btnStampa.Location = New System.Drawing.Point(427, 270)
        Me.btnStampa.Name = "btnStampa"
        Me.btnStampa.Size = New System.Drawing.Size(96, 23)
        Me.btnStampa.TabIndex = 90
        Me.btnStampa.Text = "Stampa - F9"
        Me.btnStampa.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'btnEsci
        '
        Me.btnEsci.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEsci.Image = Global.My.Resources.Resources.button_cancel_24
        Me.btnEsci.Location = New System.Drawing.Point(529, 270)
        Me.btnEsci.Name = "btnEsci"
        Me.btnEsci.Size = New System.Drawing.Size(96, 23)
        Me.btnEsci.TabIndex = 89
        Me.btnEsci.Text = "Esci -F4"
        Me.btnEsci.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'Ribbon1
        '
        Me.Ribbon1.ControlBoxMenu.SuperTipSettings.ImageListProvider = CType(Me.Ribbon1.ControlBoxMenu, Janus.Windows.Common.IImageListProvider)
        Me.Ribbon1.HandlesTitleBar = False
        Me.Ribbon1.ImageList = Me.imgToolbars
        Me.Ribbon1.LargeImageList = Me.ribbonLargeImages
        Me.Ribbon1.Location = New System.Drawing.Point(0, 26)
        Me.Ribbon1.Name = "Ribbon1"
        Me.Ribbon1.ShowCaptionBar = False
        Me.Ribbon1.ShowCustomizeButton = False
        Me.Ribbon1.ShowShortcutInToolTips = True
        Me.Ribbon1.Size = New System.Drawing.Size(640, 116)
        Me.Ribbon1.SuperTipComponent.AutoPopDelay = 2000
        Me.Ribbon1.SuperTipComponent.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ribbon1.SuperTipComponent.ImageList = Me.ribbonLargeImages
        Me.Ribbon1.TabIndex = 8
        Me.Ribbon1.Tabs.AddRange(New Janus.Windows.Ribbon.RibbonTab() {Me.rTabManutenzione})
        '
        'imgToolbars
        '
        Me.imgToolbars.ImageStream = CType(resources.GetObject("imgToolbars.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgToolbars.TransparentColor = System.Drawing.Color.Transparent
        Me.imgToolbars.Images.SetKeyName(0, "Print.ico")
        Me.imgToolbars.Images.SetKeyName(1, "PrintPreview.ico")
        Me.imgToolbars.Images.SetKeyName(2, "")
        Me.imgToolbars.Images.SetKeyName(3, "")
        Me.imgToolbars.Images.SetKeyName(4, "")
        Me.imgToolbars.Images.SetKeyName(5, "")
        Me.imgToolbars.Images.SetKeyName(6, "")
        Me.imgToolbars.Images.SetKeyName(7, "")
        Me.imgToolbars.Images.SetKeyName(8, "")
        Me.imgToolbars.Images.SetKeyName(9, "")
        Me.imgToolbars.Images.SetKeyName(10, "")
        Me.imgToolbars.Images.SetKeyName(11, "")
        Me.imgToolbars.Images.SetKeyName(12, "")
        Me.imgToolbars.Images.SetKeyName(13, "")
        Me.imgToolbars.Images.SetKeyName(14, "")
        Me.imgToolbars.Images.SetKeyName(15, "")
        Me.imgToolbars.Images.SetKeyName(16, "29.ico")
        Me.imgToolbars.Images.SetKeyName(17, "30.ico")
        Me.imgToolbars.Images.SetKeyName(18, "31.ico")
        Me.imgToolbars.Images.SetKeyName(19, "32.ico")
        Me.imgToolbars.Images.SetKeyName(20, "")
        Me.imgToolbars.Images.SetKeyName(21, "")
        Me.imgToolbars.Images.SetKeyName(22, "")
        Me.imgToolbars.Images.SetKeyName(23, "")
        Me.imgToolbars.Images.SetKeyName(24, "")
        Me.imgToolbars.Images.SetKeyName(25, "")
        Me.imgToolbars.Images.SetKeyName(26, "")
        Me.imgToolbars.Images.SetKeyName(27, "")
        Me.imgToolbars.Images.SetKeyName(28, "")
        Me.imgToolbars.Images.SetKeyName(29, "")
        Me.imgToolbars.Images.SetKeyName(30, "")
        Me.imgToolbars.Images.SetKeyName(31, "")
        Me.imgToolbars.Images.SetKeyName(32, "")
        Me.imgToolbars.Images.SetKeyName(33, "")
        Me.imgToolbars.Images.SetKeyName(34, "")
        Me.imgToolbars.Images.SetKeyName(35, "8.ico")
        Me.imgToolbars.Images.SetKeyName(36, "7.ico")
        Me.imgToolbars.Images.SetKeyName(37, "Info.ICO")
        Me.imgToolbars.Images.SetKeyName(38, "Filter.ico")
        Me.imgToolbars.Images.SetKeyName(39, "FilterPane.ico")
        Me.imgToolbars.Images.SetKeyName(40, "properties.ico")
        Me.imgToolbars.Images.SetKeyName(41, "Copy of 29.ico")
        Me.imgToolbars.Images.SetKeyName(42, "PrintOptions.ico")
        Me.imgToolbars.Images.SetKeyName(43, "Delete.ico")
        Me.imgToolbars.Images.SetKeyName(44, "NewCustomer.ico")
        Me.imgToolbars.Images.SetKeyName(45, "EditEmployee.ico")
        Me.imgToolbars.Images.SetKeyName(46, "NewEmployee.ico")
        Me.imgToolbars.Images.SetKeyName(47, "EditSuppliers.ico")
        Me.imgToolbars.Images.SetKeyName(48, "NewSupplier.ico")
        '
        'ribbonLargeImages
        '
        Me.ribbonLargeImages.ImageStream = CType(resources.GetObject("ribbonLargeImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ribbonLargeImages.TransparentColor = System.Drawing.Color.Transparent
        Me.ribbonLargeImages.Images.SetKeyName(0, "Properties2.ico")
        Me.ribbonLargeImages.Images.SetKeyName(1, "Sort.ico")
        Me.ribbonLargeImages.Images.SetKeyName(2, "ChooseFields.ico")
        Me.ribbonLargeImages.Images.SetKeyName(3, "Conditional.ico")
        Me.ribbonLargeImages.Images.SetKeyName(4, "Filter.ico")
        Me.ribbonLargeImages.Images.SetKeyName(5, "Groups.ico")
        Me.ribbonLargeImages.Images.SetKeyName(6, "QuickStyles.ico")
        Me.ribbonLargeImages.Images.SetKeyName(7, "NoSplit.ico")
        Me.ribbonLargeImages.Images.SetKeyName(8, "Vertical.ico")
        Me.ribbonLargeImages.Images.SetKeyName(9, "Horizontal.ico")
        Me.ribbonLargeImages.Images.SetKeyName(10, "EditCustomer.ico")
        Me.ribbonLargeImages.Images.SetKeyName(11, "EditEmployee.ico")
        Me.ribbonLargeImages.Images.SetKeyName(12, "EditOrder.ico")
        Me.ribbonLargeImages.Images.SetKeyName(13, "EditProduct.ico")
        Me.ribbonLargeImages.Images.SetKeyName(14, "EditSuppliers.ico")
        '
        'rTabManutenzione
        '
        Me.rTabManutenzione.Groups.AddRange(New Janus.Windows.Ribbon.RibbonGroup() {Me.rbngViewSettings})
        Me.rTabManutenzione.ImageIndex = 8
        Me.rTabManutenzione.Key = "rtabManutezione"
        Me.rTabManutenzione.Name = "rTabManutenzione"
        Me.rTabManutenzione.Text = "Vista"
        '
        'rbngViewSettings
        '
        Me.rbngViewSettings.Commands.AddRange(New Janus.Windows.Ribbon.CommandBase() {Me.rcmdGroupByBox, Me.rcmdFieldChooser, Me.rcmdFilterEditor, Me.rcmdSaveSettings, Me.rcmdResetSettings, Me.separatorCommand1, Me.ddCurrentView})
        Me.rbngViewSettings.DialogButtonSuperTipSettings.ImageListProvider = CType(Me.rbngViewSettings, Janus.Windows.Common.IImageListProvider)
        Me.rbngViewSettings.ImageIndex = 40
        Me.rbngViewSettings.ImageKey = ""
        Me.rbngViewSettings.Key = "rbngViewSettings"
        Me.rbngViewSettings.Name = "rbngViewSettings"
        Me.rbngViewSettings.SuperTipSettings.ImageListProvider = CType(Me.rbngViewSettings, Janus.Windows.Common.IImageListProvider)
        Me.rbngViewSettings.Text = "View Settings"
        '
        'rcmdGroupByBox
        '
        Me.rcmdGroupByBox.CheckOnClick = True
        Me.rcmdGroupByBox.ImageIndex = 36
        Me.rcmdGroupByBox.Key = "rcmdGroupByBox"
        Me.rcmdGroupByBox.Name = "rcmdGroupByBox"
        Me.rcmdGroupByBox.SizeStyle = Janus.Windows.Ribbon.CommandSizeStyle.Small
        Me.rcmdGroupByBox.SuperTipSettings.ImageListProvider = CType(Me.rcmdGroupByBox, Janus.Windows.Common.IImageListProvider)
        Me.rcmdGroupByBox.Text = "Group By Box"
        '
        'rcmdFieldChooser
        '
        Me.rcmdFieldChooser.ImageIndex = 35
        Me.rcmdFieldChooser.Key = "rcmdFieldChooser"
        Me.rcmdFieldChooser.Name = "rcmdFieldChooser"
        Me.rcmdFieldChooser.SizeStyle = Janus.Windows.Ribbon.CommandSizeStyle.Small
        Me.rcmdFieldChooser.SuperTipSettings.ImageListProvider = CType(Me.rcmdFieldChooser, Janus.Windows.Common.IImageListProvider)
        Me.rcmdFieldChooser.Text = "Field Chooser..."
        '
        'rcmdFilterEditor
        '
        Me.rcmdFilterEditor.ImageIndex = 39
        Me.rcmdFilterEditor.Key = "rcmdFilterEditor"
        Me.rcmdFilterEditor.Name = "rcmdFilterEditor"
        Me.rcmdFilterEditor.SizeStyle = Janus.Windows.Ribbon.CommandSizeStyle.Small
        Me.rcmdFilterEditor.SuperTipSettings.ImageListProvider = CType(Me.rcmdFilterEditor, Janus.Windows.Common.IImageListProvider)
        Me.rcmdFilterEditor.Text = "Filter Panel"
        '
        'rcmdSaveSettings
        '
        Me.rcmdSaveSettings.ImageIndex = 45
        Me.rcmdSaveSettings.Key = "rcmdSaveSettings"
        Me.rcmdSaveSettings.Name = "rcmdSaveSettings"
        Me.rcmdSaveSettings.SizeStyle = Janus.Windows.Ribbon.CommandSizeStyle.Small
        Me.rcmdSaveSettings.SuperTipSettings.ImageListProvider = CType(Me.rcmdSaveSettings, Janus.Windows.Common.IImageListProvider)
        Me.rcmdSaveSettings.Text = "Save settings"
        '
        'rcmdResetSettings
        '
        Me.rcmdResetSettings.ImageIndex = 3
        Me.rcmdResetSettings.Key = "rcmdResetSettings"
        Me.rcmdResetSettings.Name = "rcmdResetSettings"
        Me.rcmdResetSettings.SizeStyle = Janus.Windows.Ribbon.CommandSizeStyle.Small
        Me.rcmdResetSettings.SuperTipSettings.ImageListProvider = CType(Me.rcmdResetSettings, Janus.Windows.Common.IImageListProvider)
        Me.rcmdResetSettings.Text = "Reset settings"
        '
        'separatorCommand1
        '
        Me.separatorCommand1.Key = "separatorCommand1"
        Me.separatorCommand1.Name = "separatorCommand1"
        '
        'ddCurrentView
        '
        Me.ddCurrentView.Commands.AddRange(New Janus.Windows.Ribbon.CommandBase() {Me.separatorCommand2, Me.rcmdShowFields, Me.rcmdSort, Me.rcmdGroupBy, Me.rcmdFormatView, Me.rcmdFormatConditions, Me.rcmdViewSummary})
        Me.ddCurrentView.CommandsSizeStyle = Janus.Windows.Ribbon.CommandSizeStyle.Large
        Me.ddCurrentView.Description = "Current View Settings"
        Me.ddCurrentView.Key = "ddCurrentView"
        Me.ddCurrentView.LargeImageKey = "Properties2.ico"
        Me.ddCurrentView.Name = "ddCurrentView"
        Me.ddCurrentView.SuperTipSettings.ImageListProvider = CType(Me.ddCurrentView, Janus.Windows.Common.IImageListProvider)
        Me.ddCurrentView.Text = "Current View"
        '
        'separatorCommand2
        '
        Me.separatorCommand2.Key = "SeparatorCommand1"
        Me.separatorCommand2.Name = "separatorCommand2"
        Me.separatorCommand2.Title = "Current View Settings"
        '
        'rcmdShowFields
        '
        Me.rcmdShowFields.Key = "rcmdShowFields"
        Me.rcmdShowFields.LargeImageKey = "ChooseFields.ico"
        Me.rcmdShowFields.Name = "rcmdShowFields"
        Me.rcmdShowFields.SuperTipSettings.ImageListProvider = CType(Me.rcmdShowFields, Janus.Windows.Common.IImageListProvider)
        Me.rcmdShowFields.Text = "Show Fields..."
        '
        'rcmdSort
        '
        Me.rcmdSort.Key = "rcmdSort"
        Me.rcmdSort.LargeImageKey = "Sort.ico"
        Me.rcmdSort.Name = "rcmdSort"
        Me.rcmdSort.SuperTipSettings.ImageListProvider = CType(Me.rcmdSort, Janus.Windows.Common.IImageListProvider)
        Me.rcmdSort.Text = "Sort..."
        '
        'rcmdGroupBy
        '
        Me.rcmdGroupBy.Key = "rcmdGroupBy"
        Me.rcmdGroupBy.LargeImageKey = "Groups.ico"
        Me.rcmdGroupBy.Name = "rcmdGroupBy"
        Me.rcmdGroupBy.SuperTipSettings.ImageListProvider = CType(Me.rcmdGroupBy, Janus.Windows.Common.IImageListProvider)
        Me.rcmdGroupBy.Text = "Group By..."
        '
        'rcmdFormatView
        '
        Me.rcmdFormatView.Key = "rcmdFormatView"
        Me.rcmdFormatView.LargeImageKey = "QuickStyles.ico"
        Me.rcmdFormatView.Name = "rcmdFormatView"
        Me.rcmdFormatView.SuperTipSettings.ImageListProvider = CType(Me.rcmdFormatView, Janus.Windows.Common.IImageListProvider)
        Me.rcmdFormatView.Text = "Format View..."
        '
        'rcmdFormatConditions
        '
        Me.rcmdFormatConditions.Key = "rcmdFormatConditions"
        Me.rcmdFormatConditions.LargeImageKey = "Conditional.ico"
        Me.rcmdFormatConditions.Name = "rcmdFormatConditions"
        Me.rcmdFormatConditions.SuperTipSettings.ImageListProvider = CType(Me.rcmdFormatConditions, Janus.Windows.Common.IImageListProvider)
        Me.rcmdFormatConditions.Text = "Automatic Formatting..."
        '
        'rcmdViewSummary
        '
        Me.rcmdViewSummary.ImageIndex = 40
        Me.rcmdViewSummary.Key = "rcmdViewSummary"
        Me.rcmdViewSummary.Name = "rcmdViewSummary"
        Me.rcmdViewSummary.SizeStyle = Janus.Windows.Ribbon.CommandSizeStyle.Small
        Me.rcmdViewSummary.SuperTipSettings.ImageListProvider = CType(Me.rcmdViewSummary, Janus.Windows.Common.IImageListProvider)
        Me.rcmdViewSummary.Text = "View Summary..."
        '
        'viewBaseArchivio
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.Controls.Add(Me.uiPanel0)
        Me.Controls.Add(Me.Ribbon1)
        Me.Name = "viewBaseArchivio"
        Me.Controls.SetChildIndex(Me.BottomRebar1, 0)
        Me.Controls.SetChildIndex(Me.RightRebar1, 0)
        Me.Controls.SetChildIndex(Me.LeftRebar1, 0)
        Me.Controls.SetChildIndex(Me.TopRebar1, 0)
        Me.Controls.SetChildIndex(Me.Ribbon1, 0)
        Me.Controls.SetChildIndex(Me.uiPanel0, 0)
        CType(Me.cmdViewManager, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiPanelManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TopRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TopRebar1.ResumeLayout(False)
        CType(Me.LeftRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BottomRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RightRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmdViewMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uiPanel0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanel0.ResumeLayout(False)
        Me.uiPanel0Container.ResumeLayout(False)
        CType(Me.GridEX1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ribbon1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
