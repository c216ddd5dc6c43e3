Namespace ContactNet
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDialogSceltaArticoloOrdine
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDialogSceltaArticoloOrdine))
        Me.UiPanelManager1 = New Janus.Windows.UI.Dock.UIPanelManager(Me.components)
        Me.uiPanel0 = New Janus.Windows.UI.Dock.UIPanel
        Me.uiPanel0Container = New Janus.Windows.UI.Dock.UIPanelInnerContainer
        Me.btCopia = New Janus.Windows.EditControls.UIButton
        Me.btIncolla = New Janus.Windows.EditControls.UIButton
        Me.gridScelta = New Janus.Windows.GridEX.GridEX
        Me.OrdineD_TagliaColoreBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ContactNetDS = New ContactNet.ContactNetDS
        Me.btnCancel = New Janus.Windows.EditControls.UIButton
        Me.btnOK = New Janus.Windows.EditControls.UIButton
        Me.OrdineD_TagliaColoreTableAdapter = New ContactNet.ContactNetDSTableAdapters.OrdineD_TagliaColoreTableAdapter
        CType(Me.UiPanelManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uiPanel0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanel0.SuspendLayout()
        Me.uiPanel0Container.SuspendLayout()
        CType(Me.gridScelta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrdineD_TagliaColoreBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ContactNetDS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UiPanelManager1
        '
        Me.UiPanelManager1.ContainerControl = Me
        Me.UiPanelManager1.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        Me.uiPanel0.Id = New System.Guid("401659f8-c116-4afe-a845-031660254daf")
        Me.UiPanelManager1.Panels.Add(Me.uiPanel0)
        '
        'Design time panel info
        '
        Me.UiPanelManager1.BeginPanelInfo()
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("401659f8-c116-4afe-a845-031660254daf"), Janus.Windows.UI.Dock.PanelDockStyle.Fill, New System.Drawing.Size(867, 245), True)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("401659f8-c116-4afe-a845-031660254daf"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.EndPanelInfo()
        '
        'uiPanel0
        '
        Me.uiPanel0.CaptionVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.uiPanel0.InnerAreaStyle = Janus.Windows.UI.Dock.PanelInnerAreaStyle.Standard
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
        Me.gridScelta.DataSource = Me.OrdineD_TagliaColoreBindingSource
        gridScelta_DesignTimeLayout.LayoutString = resources.GetString("gridScelta_DesignTimeLayout.LayoutString")
        Me.gridScelta.DesignTimeLayout = gridScelta_DesignTimeLayout
        Me.gridScelta.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.gridScelta.FrozenColumns = 24
        Me.gridScelta.Location = New System.Drawing.Point(0, 0)
        Me.gridScelta.Name = "gridScelta"
        Me.gridScelta.Size = New System.Drawing.Size(865, 206)
        Me.gridScelta.TabIndex = 4
        '
        'OrdineD_TagliaColoreBindingSource
        '
        Me.OrdineD_TagliaColoreBindingSource.DataMember = "OrdineD_TagliaColore"
        Me.OrdineD_TagliaColoreBindingSource.DataSource = Me.ContactNetDS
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
        'OrdineD_TagliaColoreTableAdapter
        '
        Me.OrdineD_TagliaColoreTableAdapter.ClearBeforeFill = True
        '
        'frmDialogSceltaArticoloOrdine
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(873, 251)
        Me.Controls.Add(Me.uiPanel0)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDialogSceltaArticoloOrdine"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Seleziona"
        CType(Me.UiPanelManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uiPanel0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanel0.ResumeLayout(False)
        Me.uiPanel0Container.ResumeLayout(False)
        CType(Me.gridScelta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrdineD_TagliaColoreBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ContactNetDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents UiPanelManager1 As Janus.Windows.UI.Dock.UIPanelManager
    Friend WithEvents uiPanel0 As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents uiPanel0Container As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents btnCancel As Janus.Windows.EditControls.UIButton
    Friend WithEvents btnOK As Janus.Windows.EditControls.UIButton
    Friend WithEvents gridScelta As Janus.Windows.GridEX.GridEX
    Friend WithEvents ContactNetDS As ContactNet.ContactNetDS
    Friend WithEvents OrdineD_TagliaColoreBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OrdineD_TagliaColoreTableAdapter As ContactNet.ContactNetDSTableAdapters.OrdineD_TagliaColoreTableAdapter
    Friend WithEvents btCopia As Janus.Windows.EditControls.UIButton
    Friend WithEvents btIncolla As Janus.Windows.EditControls.UIButton
End Class
End Namespace
