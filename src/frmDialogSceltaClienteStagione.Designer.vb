Namespace ContactNet
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDialogSceltaClienteStagione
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
        Me.components = New System.ComponentModel.Container()
        Dim GridEXLayout1 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDialogSceltaClienteStagione))
        Me.UiPanelManager1 = New Janus.Windows.UI.Dock.UIPanelManager(Me.components)
        Me.uiPanelStagione = New Janus.Windows.UI.Dock.UIPanel()
        Me.uiPanelStagioneContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer()
        Me.cmbStagione = New Janus.Windows.EditControls.UIComboBox()
        Me.cmbAnno = New Janus.Windows.EditControls.UIComboBox()
        Me.btnCancel = New Janus.Windows.EditControls.UIButton()
        Me.btnOK = New Janus.Windows.EditControls.UIButton()
        Me.uiPanel0 = New Janus.Windows.UI.Dock.UIPanel()
        Me.uiPanel0Container = New Janus.Windows.UI.Dock.UIPanelInnerContainer()
        Me.gridScelta = New Janus.Windows.GridEX.GridEX()
        CType(Me.UiPanelManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uiPanelStagione, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanelStagione.SuspendLayout()
        Me.uiPanelStagioneContainer.SuspendLayout()
        CType(Me.uiPanel0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanel0.SuspendLayout()
        Me.uiPanel0Container.SuspendLayout()
        CType(Me.gridScelta, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UiPanelManager1
        '
        Me.UiPanelManager1.ContainerControl = Me
        Me.UiPanelManager1.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2010
        Me.uiPanelStagione.Id = New System.Guid("13e159d9-ce1e-4dee-a94d-9295ad5e9fdd")
        Me.UiPanelManager1.Panels.Add(Me.uiPanelStagione)
        Me.uiPanel0.Id = New System.Guid("401659f8-c116-4afe-a845-031660254daf")
        Me.UiPanelManager1.Panels.Add(Me.uiPanel0)
        '
        'Design Time Panel Info:
        '
        Me.UiPanelManager1.BeginPanelInfo()
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("401659f8-c116-4afe-a845-031660254daf"), Janus.Windows.UI.Dock.PanelDockStyle.Fill, New System.Drawing.Size(1001, 240), True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("13e159d9-ce1e-4dee-a94d-9295ad5e9fdd"), Janus.Windows.UI.Dock.PanelDockStyle.Bottom, New System.Drawing.Size(1001, 97), True)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("401659f8-c116-4afe-a845-031660254daf"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("13e159d9-ce1e-4dee-a94d-9295ad5e9fdd"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.EndPanelInfo()
        '
        'uiPanelStagione
        '
        Me.uiPanelStagione.InnerAreaStyle = Janus.Windows.UI.Dock.PanelInnerAreaStyle.UseTabPageBackground
        Me.uiPanelStagione.InnerContainer = Me.uiPanelStagioneContainer
        Me.uiPanelStagione.Location = New System.Drawing.Point(3, 243)
        Me.uiPanelStagione.Name = "uiPanelStagione"
        Me.uiPanelStagione.Size = New System.Drawing.Size(1001, 97)
        Me.uiPanelStagione.TabIndex = 4
        Me.uiPanelStagione.Text = "Stagione"
        '
        'uiPanelStagioneContainer
        '
        Me.uiPanelStagioneContainer.Controls.Add(Me.cmbStagione)
        Me.uiPanelStagioneContainer.Controls.Add(Me.cmbAnno)
        Me.uiPanelStagioneContainer.Controls.Add(Me.btnCancel)
        Me.uiPanelStagioneContainer.Controls.Add(Me.btnOK)
        Me.uiPanelStagioneContainer.Location = New System.Drawing.Point(1, 27)
        Me.uiPanelStagioneContainer.Name = "uiPanelStagioneContainer"
        Me.uiPanelStagioneContainer.Size = New System.Drawing.Size(999, 69)
        Me.uiPanelStagioneContainer.TabIndex = 0
        '
        'cmbStagione
        '
        Me.cmbStagione.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cmbStagione.Location = New System.Drawing.Point(79, 16)
        Me.cmbStagione.Name = "cmbStagione"
        Me.cmbStagione.Size = New System.Drawing.Size(234, 20)
        Me.cmbStagione.TabIndex = 10
        '
        'cmbAnno
        '
        Me.cmbAnno.Location = New System.Drawing.Point(8, 16)
        Me.cmbAnno.Name = "cmbAnno"
        Me.cmbAnno.Size = New System.Drawing.Size(65, 20)
        Me.cmbAnno.TabIndex = 9
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Image = My.Resources.Resources.button_cancel_32
        Me.btnCancel.Location = New System.Drawing.Point(840, 38)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 5
        Me.btnCancel.Text = "Cancel"
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Image = My.Resources.Resources.button_ok_32
        Me.btnOK.Location = New System.Drawing.Point(921, 38)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 4
        Me.btnOK.Text = "OK"
        '
        'uiPanel0
        '
        Me.uiPanel0.InnerAreaStyle = Janus.Windows.UI.Dock.PanelInnerAreaStyle.UseTabPageBackground
        Me.uiPanel0.InnerContainer = Me.uiPanel0Container
        Me.uiPanel0.Location = New System.Drawing.Point(3, 3)
        Me.uiPanel0.Name = "uiPanel0"
        Me.uiPanel0.Size = New System.Drawing.Size(1001, 240)
        Me.uiPanel0.TabIndex = 4
        Me.uiPanel0.Text = "Cliente"
        '
        'uiPanel0Container
        '
        Me.uiPanel0Container.Controls.Add(Me.gridScelta)
        Me.uiPanel0Container.Location = New System.Drawing.Point(1, 23)
        Me.uiPanel0Container.Name = "uiPanel0Container"
        Me.uiPanel0Container.Size = New System.Drawing.Size(999, 216)
        Me.uiPanel0Container.TabIndex = 0
        '
        'gridScelta
        '
        Me.gridScelta.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.[False]
        GridEXLayout1.LayoutString = resources.GetString("gridScelta_DesignTimeLayout.LayoutString")
        Me.gridScelta.DesignTimeLayout = GridEXLayout1
        Me.gridScelta.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gridScelta.FilterMode = Janus.Windows.GridEX.FilterMode.Automatic
        Me.gridScelta.GroupByBoxVisible = False
        Me.gridScelta.Location = New System.Drawing.Point(0, 0)
        Me.gridScelta.Name = "gridScelta"
        Me.gridScelta.Size = New System.Drawing.Size(999, 216)
        Me.gridScelta.TabIndex = 4
        '
        'frmDialogSceltaClienteStagione
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1007, 343)
        Me.Controls.Add(Me.uiPanel0)
        Me.Controls.Add(Me.uiPanelStagione)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDialogSceltaClienteStagione"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Seleziona"
        CType(Me.UiPanelManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uiPanelStagione, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanelStagione.ResumeLayout(False)
        Me.uiPanelStagioneContainer.ResumeLayout(False)
        CType(Me.uiPanel0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanel0.ResumeLayout(False)
        Me.uiPanel0Container.ResumeLayout(False)
        CType(Me.gridScelta, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents UiPanelManager1 As Janus.Windows.UI.Dock.UIPanelManager
    Friend WithEvents uiPanel0 As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents uiPanel0Container As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents gridScelta As Janus.Windows.GridEX.GridEX
    Friend WithEvents uiPanelStagione As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents uiPanelStagioneContainer As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents btnCancel As Janus.Windows.EditControls.UIButton
    Friend WithEvents btnOK As Janus.Windows.EditControls.UIButton
    Friend WithEvents cmbStagione As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents cmbAnno As Janus.Windows.EditControls.UIComboBox
End Class
End Namespace
