Namespace ContactNet
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class viewArchivioArticoli
    Inherits ContactNet.viewBaseArchivio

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
        Me.components = New System.ComponentModel.Container()
        Dim GridEX1_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(viewArchivioArticoli))
        Me.ContactNetDS = New ContactNet.ContactNetDS()
        Me.ArticoliBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ArticoliTableAdapter = New ContactNet.ContactNetDSTableAdapters.ArticoliTableAdapter()
        CType(Me.GridEX1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmdViewManager, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiPanelManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TopRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TopRebar1.SuspendLayout()
        CType(Me.LeftRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BottomRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RightRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmdViewMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ContactNetDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArticoliBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridEX1
        '
        Me.GridEX1.DataSource = Me.ArticoliBindingSource
        GridEX1_DesignTimeLayout.LayoutString = resources.GetString("GridEX1_DesignTimeLayout.LayoutString")
        Me.GridEX1.DesignTimeLayout = GridEX1_DesignTimeLayout
        Me.GridEX1.Size = New System.Drawing.Size(633, 264)
        '
        'UiPanelManager1
        '
        Me.UiPanelManager1.DefaultPanelSettings.ActiveCaptionMode = Janus.Windows.UI.Dock.ActiveCaptionMode.ApplicationAndPanelCaption
        Me.UiPanelManager1.DefaultPanelSettings.AutoHideButtonVisible = False
        Me.UiPanelManager1.DefaultPanelSettings.CaptionDoubleClickAction = Janus.Windows.UI.Dock.CaptionDoubleClickAction.MaximizePanel
        Me.UiPanelManager1.DefaultPanelSettings.CaptionStyle = Janus.Windows.UI.Dock.PanelCaptionStyle.VisualStudio2005
        Me.UiPanelManager1.DefaultPanelSettings.CloseButtonVisible = False
        Me.UiPanelManager1.DefaultPanelSettings.InnerAreaStyle = Janus.Windows.UI.Dock.PanelInnerAreaStyle.UseFormatStyle
        Me.uiPanel0.Id = New System.Guid("a3154ef6-4c29-4c3e-8932-e6f6a06ea049")
        Me.UiPanelManager1.Panels.Add(Me.uiPanel0)
        Me.UiPanelManager1.BeginPanelInfo()
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("a3154ef6-4c29-4c3e-8932-e6f6a06ea049"), Janus.Windows.UI.Dock.PanelDockStyle.Fill, New System.Drawing.Size(634, 334), True)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("a3154ef6-4c29-4c3e-8932-e6f6a06ea049"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.EndPanelInfo()
        '
        'TopRebar1
        '
        Me.TopRebar1.Location = New System.Drawing.Point(0, 116)
        '
        'LeftRebar1
        '
        Me.LeftRebar1.Location = New System.Drawing.Point(0, 116)
        Me.LeftRebar1.Size = New System.Drawing.Size(0, 366)
        '
        'RightRebar1
        '
        Me.RightRebar1.Location = New System.Drawing.Point(640, 116)
        Me.RightRebar1.Size = New System.Drawing.Size(0, 366)
        '
        'ContactNetDS
        '
        Me.ContactNetDS.DataSetName = "ContactNetDS"
        Me.ContactNetDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ArticoliBindingSource
        '
        Me.ArticoliBindingSource.DataMember = "Articoli"
        Me.ArticoliBindingSource.DataSource = Me.ContactNetDS
        '
        'ArticoliTableAdapter
        '
        Me.ArticoliTableAdapter.ClearBeforeFill = True
        '
        'viewArchivioArticoli
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.Name = "viewArchivioArticoli"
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
        CType(Me.ContactNetDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArticoliBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ArticoliBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ContactNetDS As ContactNet.ContactNetDS
    Friend WithEvents ArticoliTableAdapter As ContactNet.ContactNetDSTableAdapters.ArticoliTableAdapter

End Class
End Namespace
