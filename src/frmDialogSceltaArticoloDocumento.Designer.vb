Namespace ContactNet
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDialogSceltaArticoloDocumento
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim gridScelta_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDialogSceltaArticoloDocumento))
        Me.UiPanelManager1 = New Janus.Windows.UI.Dock.UIPanelManager(Me.components)
        Me.uiPanel0 = New Janus.Windows.UI.Dock.UIPanel
        Me.uiPanel0Container = New Janus.Windows.UI.Dock.UIPanelInnerContainer
        Me.btCopia = New Janus.Windows.EditControls.UIButton
        Me.btIncolla = New Janus.Windows.EditControls.UIButton
        Me.gridScelta = New Janus.Windows.GridEX.GridEX
        Me.DocumentoD_TagliaColoreBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ContactNetDS = New ContactNet.ContactNetDS
        Me.btnCancel = New Janus.Windows.EditControls.UIButton
        Me.btnOK = New Janus.Windows.EditControls.UIButton
        Me.DocumentoD_TagliaColoreTableAdapter = New ContactNet.ContactNetDSTableAdapters.DocumentoD_TagliaColoreTableAdapter
        Me.cmdDialogManager = New Janus.Windows.UI.CommandBars.UICommandManager(Me.components)
        Me.TopRebar1 = New Janus.Windows.UI.CommandBars.UIRebar
        Me.BottomRebar1 = New Janus.Windows.UI.CommandBars.UIRebar
        Me.LeftRebar1 = New Janus.Windows.UI.CommandBars.UIRebar
        Me.RightRebar1 = New Janus.Windows.UI.CommandBars.UIRebar
        Me.cmdMostraTutteTaglia = New Janus.Windows.UI.CommandBars.UICommand("cmdMostraTutteTaglia")
        Me.UiContextMenu1 = New Janus.Windows.UI.CommandBars.UIContextMenu
        Me.cmdMostraTutteTaglia1 = New Janus.Windows.UI.CommandBars.UICommand("cmdMostraTutteTaglia")
        CType(Me.UiPanelManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uiPanel0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanel0.SuspendLayout()
        Me.uiPanel0Container.SuspendLayout()
        CType(Me.gridScelta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DocumentoD_TagliaColoreBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ContactNetDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmdDialogManager, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TopRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BottomRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LeftRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RightRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiContextMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UiPanelManager1
        '
        Me.UiPanelManager1.ContainerControl = Me
        Me.UiPanelManager1.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        Me.uiPanel0.Id = New System.Guid("401659f8-c116-4afe-a845-031660254daf")
        Me.UiPanelManager1.Panels.Add(Me.uiPanel0)
        Me.UiPanelManager1.BeginPanelInfo()
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("401659f8-c116-4afe-a845-031660254daf"), Janus.Windows.UI.Dock.PanelDockStyle.Bottom, New System.Drawing.Size(867, 245), True)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("401659f8-c116-4afe-a845-031660254daf"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.EndPanelInfo()
        '
        'uiPanel0
        '
        Me.uiPanel0.CaptionVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.uiPanel0.InnerAreaStyle = Janus.Windows.UI.Dock.PanelInnerAreaStyle.UseFormatStyle
        Me.uiPanel0.InnerContainer = Me.uiPanel0Container
        Me.uiPanel0.Location = New System.Drawing.Point(3, 3)
        Me.uiPanel0.Name = "uiPanel0"
        Me.uiPanel0.Size = New System.Drawing.Size(867, 245)
        Me.uiPanel0.TabIndex = 4
        Me.uiPanel0.Text = "Panel 0"
        '
        'uiPanel0Container
        '
        Me.uiPanel0Container.Controls.Add(Me.btCopia)
        Me.uiPanel0Container.Controls.Add(Me.btIncolla)
        Me.uiPanel0Container.Controls.Add(Me.gridScelta)
        Me.uiPanel0Container.Controls.Add(Me.btnCancel)
        Me.uiPanel0Container.Controls.Add(Me.btnOK)
        Me.uiPanel0Container.Location = New System.Drawing.Point(1, 1)
        Me.uiPanel0Container.Name = "uiPanel0Container"
        Me.uiPanel0Container.Size = New System.Drawing.Size(865, 243)
        Me.uiPanel0Container.TabIndex = 0
        '
        'btCopia
        '
        Me.btCopia.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btCopia.Image = My.Resources.Resources.copia
        Me.btCopia.Location = New System.Drawing.Point(9, 212)
        Me.btCopia.Name = "btCopia"
        Me.btCopia.Size = New System.Drawing.Size(75, 23)
        Me.btCopia.TabIndex = 6
        Me.btCopia.Text = "Copia"
        '
        'btIncolla
        '
        Me.btIncolla.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btIncolla.Image = My.Resources.Resources.incolla
        Me.btIncolla.Location = New System.Drawing.Point(90, 212)
        Me.btIncolla.Name = "btIncolla"
        Me.btIncolla.Size = New System.Drawing.Size(75, 23)
        Me.btIncolla.TabIndex = 5
        Me.btIncolla.Text = "Incolla"
        '
        'gridScelta
        '
        Me.gridScelta.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdDialogManager.SetContextMenu(Me.gridScelta, Me.UiContextMenu1)
        Me.gridScelta.DataSource = Me.DocumentoD_TagliaColoreBindingSource
        gridScelta_DesignTimeLayout.LayoutString = resources.GetString("gridScelta_DesignTimeLayout.LayoutString")
        Me.gridScelta.DesignTimeLayout = gridScelta_DesignTimeLayout
        Me.gridScelta.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.gridScelta.FrozenColumns = 24
        Me.gridScelta.Location = New System.Drawing.Point(0, 0)
        Me.gridScelta.Name = "gridScelta"
        Me.gridScelta.Size = New System.Drawing.Size(865, 206)
        Me.gridScelta.TabIndex = 4
        '
        'DocumentoD_TagliaColoreBindingSource
        '
        Me.DocumentoD_TagliaColoreBindingSource.DataMember = "DocumentoD_TagliaColore"
        Me.DocumentoD_TagliaColoreBindingSource.DataSource = Me.ContactNetDS
        '
        'ContactNetDS
        '
        Me.ContactNetDS.DataSetName = "ContactNetDS"
        Me.ContactNetDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Image = My.Resources.Resources.button_cancel_32
        Me.btnCancel.Location = New System.Drawing.Point(701, 212)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "Cancel"
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Image = My.Resources.Resources.button_ok_32
        Me.btnOK.Location = New System.Drawing.Point(782, 212)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 2
        Me.btnOK.Text = "OK"
        '
        'DocumentoD_TagliaColoreTableAdapter
        '
        Me.DocumentoD_TagliaColoreTableAdapter.ClearBeforeFill = True
        '
        'cmdDialogManager
        '
        Me.cmdDialogManager.BottomRebar = Me.BottomRebar1
        Me.cmdDialogManager.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.cmdMostraTutteTaglia})
        Me.cmdDialogManager.ContainerControl = Me
        Me.cmdDialogManager.ContextMenus.AddRange(New Janus.Windows.UI.CommandBars.UIContextMenu() {Me.UiContextMenu1})
        Me.cmdDialogManager.Id = New System.Guid("0cafd26e-7e60-483f-8020-0c3f35e1e8d5")
        Me.cmdDialogManager.LeftRebar = Me.LeftRebar1
        Me.cmdDialogManager.RightRebar = Me.RightRebar1
        Me.cmdDialogManager.TopRebar = Me.TopRebar1
        '
        'TopRebar1
        '
        Me.TopRebar1.CommandManager = Me.cmdDialogManager
        Me.TopRebar1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TopRebar1.Location = New System.Drawing.Point(0, 0)
        Me.TopRebar1.Name = "TopRebar1"
        Me.TopRebar1.Size = New System.Drawing.Size(873, 0)
        '
        'BottomRebar1
        '
        Me.BottomRebar1.CommandManager = Me.cmdDialogManager
        Me.BottomRebar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BottomRebar1.Location = New System.Drawing.Point(0, 0)
        Me.BottomRebar1.Name = "BottomRebar1"
        Me.BottomRebar1.Size = New System.Drawing.Size(0, 0)
        '
        'LeftRebar1
        '
        Me.LeftRebar1.CommandManager = Me.cmdDialogManager
        Me.LeftRebar1.Dock = System.Windows.Forms.DockStyle.Left
        Me.LeftRebar1.Location = New System.Drawing.Point(0, 0)
        Me.LeftRebar1.Name = "LeftRebar1"
        Me.LeftRebar1.Size = New System.Drawing.Size(0, 0)
        '
        'RightRebar1
        '
        Me.RightRebar1.CommandManager = Me.cmdDialogManager
        Me.RightRebar1.Dock = System.Windows.Forms.DockStyle.Right
        Me.RightRebar1.Location = New System.Drawing.Point(0, 0)
        Me.RightRebar1.Name = "RightRebar1"
        Me.RightRebar1.Size = New System.Drawing.Size(0, 0)
        '
        'cmdMostraTutteTaglia
        '
        Me.cmdMostraTutteTaglia.Key = "cmdMostraTutteTaglia"
        Me.cmdMostraTutteTaglia.Name = "cmdMostraTutteTaglia"
        Me.cmdMostraTutteTaglia.Text = "Mostra tutte le taglia"
        '
        'UiContextMenu1
        '
        Me.UiContextMenu1.CommandManager = Me.cmdDialogManager
        Me.UiContextMenu1.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.cmdMostraTutteTaglia1})
        Me.UiContextMenu1.Key = "ContextMenu1"
        '
        'cmdMostraTutteTaglia1
        '
        Me.cmdMostraTutteTaglia1.Key = "cmdMostraTutteTaglia"
        Me.cmdMostraTutteTaglia1.Name = "cmdMostraTutteTaglia1"
        '
        'frmDialogSceltaArticoloDocumento
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(873, 251)
        Me.Controls.Add(Me.uiPanel0)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDialogSceltaArticoloDocumento"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Seleziona"
        CType(Me.UiPanelManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uiPanel0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanel0.ResumeLayout(False)
        Me.uiPanel0Container.ResumeLayout(False)
        CType(Me.gridScelta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DocumentoD_TagliaColoreBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ContactNetDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmdDialogManager, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TopRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BottomRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LeftRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RightRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiContextMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents UiPanelManager1 As Janus.Windows.UI.Dock.UIPanelManager
    Friend WithEvents uiPanel0 As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents uiPanel0Container As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents btnCancel As Janus.Windows.EditControls.UIButton
    Friend WithEvents btnOK As Janus.Windows.EditControls.UIButton
    Friend WithEvents gridScelta As Janus.Windows.GridEX.GridEX
    Friend WithEvents ContactNetDS As ContactNet.ContactNetDS
    Friend WithEvents btCopia As Janus.Windows.EditControls.UIButton
    Friend WithEvents btIncolla As Janus.Windows.EditControls.UIButton
    Friend WithEvents DocumentoD_TagliaColoreBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DocumentoD_TagliaColoreTableAdapter As ContactNet.ContactNetDSTableAdapters.DocumentoD_TagliaColoreTableAdapter
    Friend WithEvents TopRebar1 As Janus.Windows.UI.CommandBars.UIRebar
    Public WithEvents cmdDialogManager As Janus.Windows.UI.CommandBars.UICommandManager
    Friend WithEvents BottomRebar1 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents LeftRebar1 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents RightRebar1 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents cmdMostraTutteTaglia As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents UiContextMenu1 As Janus.Windows.UI.CommandBars.UIContextMenu
    Friend WithEvents cmdMostraTutteTaglia1 As Janus.Windows.UI.CommandBars.UICommand
End Class
End Namespace
