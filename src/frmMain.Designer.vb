Namespace ContactNet
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.VisualStyleManager1 = New Janus.Windows.Common.VisualStyleManager(Me.components)
        Me.UiPanelManager1 = New Janus.Windows.UI.Dock.UIPanelManager(Me.components)
        Me.uiPanel0 = New Janus.Windows.UI.Dock.UIPanel
        Me.uiPanel0Container = New Janus.Windows.UI.Dock.UIPanelInnerContainer
        Me.Ribbon1 = New Janus.Windows.Ribbon.Ribbon
        Me.rTabArchivi = New Janus.Windows.Ribbon.RibbonTab
        Me.rbngArchivi = New Janus.Windows.Ribbon.RibbonGroup
        Me.rcmdAnagrafiche = New Janus.Windows.Ribbon.ButtonCommand
        Me.rcmdArticoli = New Janus.Windows.Ribbon.ButtonCommand
        Me.rcmdListino = New Janus.Windows.Ribbon.ButtonCommand
        Me.rcmdOrdini = New Janus.Windows.Ribbon.ButtonCommand
        Me.rcmdBolle = New Janus.Windows.Ribbon.ButtonCommand
        Me.rcmdFatture = New Janus.Windows.Ribbon.ButtonCommand
        Me.rbngNuovo = New Janus.Windows.Ribbon.RibbonGroup
        Me.rcmdNuovoOrdine = New Janus.Windows.Ribbon.ButtonCommand
        Me.rcmdNuovaBolla = New Janus.Windows.Ribbon.ButtonCommand
        Me.rcmdNuovaFattura = New Janus.Windows.Ribbon.ButtonCommand
        Me.rbngProgramma = New Janus.Windows.Ribbon.RibbonGroup
        Me.rcmdEsci = New Janus.Windows.Ribbon.ButtonCommand
        CType(Me.UiPanelManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uiPanel0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanel0.SuspendLayout()
        CType(Me.Ribbon1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UiPanelManager1
        '
        Me.UiPanelManager1.ContainerControl = Me
        Me.uiPanel0.Id = New System.Guid("3b6f0d2e-5c4a-4e8b-9f17-c2a4d6e8b0f1")
        Me.UiPanelManager1.Panels.Add(Me.uiPanel0)
        Me.UiPanelManager1.BeginPanelInfo()
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("3b6f0d2e-5c4a-4e8b-9f17-c2a4d6e8b0f1"), Janus.Windows.UI.Dock.PanelDockStyle.Fill, New System.Drawing.Size(1016, 576), True)
        Me.UiPanelManager1.EndPanelInfo()
        '
        'uiPanel0
        '
        Me.uiPanel0.CaptionVisible = Janus.Windows.UI.InheritableBoolean.False
        Me.uiPanel0.InnerContainer = Me.uiPanel0Container
        Me.uiPanel0.Location = New System.Drawing.Point(0, 116)
        Me.uiPanel0.Name = "uiPanel0"
        Me.uiPanel0.Size = New System.Drawing.Size(1016, 576)
        Me.uiPanel0.TabIndex = 1
        '
        'uiPanel0Container
        '
        Me.uiPanel0Container.Location = New System.Drawing.Point(0, 0)
        Me.uiPanel0Container.Name = "uiPanel0Container"
        Me.uiPanel0Container.Size = New System.Drawing.Size(1016, 576)
        Me.uiPanel0Container.TabIndex = 0
        '
        'Ribbon1
        '
        Me.Ribbon1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Ribbon1.Location = New System.Drawing.Point(0, 0)
        Me.Ribbon1.Name = "Ribbon1"
        Me.Ribbon1.ShowCaptionBar = False
        Me.Ribbon1.ShowCustomizeButton = False
        Me.Ribbon1.Size = New System.Drawing.Size(1016, 116)
        Me.Ribbon1.TabIndex = 0
        Me.Ribbon1.Tabs.AddRange(New Janus.Windows.Ribbon.RibbonTab() {Me.rTabArchivi})
        '
        'rTabArchivi
        '
        Me.rTabArchivi.Groups.AddRange(New Janus.Windows.Ribbon.RibbonGroup() {Me.rbngArchivi, Me.rbngNuovo, Me.rbngProgramma})
        Me.rTabArchivi.Key = "rTabArchivi"
        Me.rTabArchivi.Name = "rTabArchivi"
        Me.rTabArchivi.Text = "ContactNet"
        '
        'rbngArchivi
        '
        Me.rbngArchivi.Commands.AddRange(New Janus.Windows.Ribbon.CommandBase() {Me.rcmdAnagrafiche, Me.rcmdArticoli, Me.rcmdListino, Me.rcmdOrdini, Me.rcmdBolle, Me.rcmdFatture})
        Me.rbngArchivi.Key = "rbngArchivi"
        Me.rbngArchivi.Name = "rbngArchivi"
        Me.rbngArchivi.Text = "Archivi"
        '
        'rcmdAnagrafiche
        '
        Me.rcmdAnagrafiche.Key = "rcmdAnagrafiche"
        Me.rcmdAnagrafiche.Name = "rcmdAnagrafiche"
        Me.rcmdAnagrafiche.SizeStyle = Janus.Windows.Ribbon.CommandSizeStyle.Large
        Me.rcmdAnagrafiche.Text = "Anagrafiche"
        '
        'rcmdArticoli
        '
        Me.rcmdArticoli.Key = "rcmdArticoli"
        Me.rcmdArticoli.Name = "rcmdArticoli"
        Me.rcmdArticoli.SizeStyle = Janus.Windows.Ribbon.CommandSizeStyle.Large
        Me.rcmdArticoli.Text = "Articoli"
        '
        'rcmdListino
        '
        Me.rcmdListino.Key = "rcmdListino"
        Me.rcmdListino.Name = "rcmdListino"
        Me.rcmdListino.SizeStyle = Janus.Windows.Ribbon.CommandSizeStyle.Large
        Me.rcmdListino.Text = "Listino campionario"
        '
        'rcmdOrdini
        '
        Me.rcmdOrdini.Key = "rcmdOrdini"
        Me.rcmdOrdini.Name = "rcmdOrdini"
        Me.rcmdOrdini.SizeStyle = Janus.Windows.Ribbon.CommandSizeStyle.Large
        Me.rcmdOrdini.Text = "Ordini"
        '
        'rcmdBolle
        '
        Me.rcmdBolle.Key = "rcmdBolle"
        Me.rcmdBolle.Name = "rcmdBolle"
        Me.rcmdBolle.SizeStyle = Janus.Windows.Ribbon.CommandSizeStyle.Large
        Me.rcmdBolle.Text = "Bolle"
        '
        'rcmdFatture
        '
        Me.rcmdFatture.Key = "rcmdFatture"
        Me.rcmdFatture.Name = "rcmdFatture"
        Me.rcmdFatture.SizeStyle = Janus.Windows.Ribbon.CommandSizeStyle.Large
        Me.rcmdFatture.Text = "Fatture"
        '
        'rbngNuovo
        '
        Me.rbngNuovo.Commands.AddRange(New Janus.Windows.Ribbon.CommandBase() {Me.rcmdNuovoOrdine, Me.rcmdNuovaBolla, Me.rcmdNuovaFattura})
        Me.rbngNuovo.Key = "rbngNuovo"
        Me.rbngNuovo.Name = "rbngNuovo"
        Me.rbngNuovo.Text = "Nuovo"
        '
        'rcmdNuovoOrdine
        '
        Me.rcmdNuovoOrdine.Key = "rcmdNuovoOrdine"
        Me.rcmdNuovoOrdine.Name = "rcmdNuovoOrdine"
        Me.rcmdNuovoOrdine.SizeStyle = Janus.Windows.Ribbon.CommandSizeStyle.Large
        Me.rcmdNuovoOrdine.Text = "Nuovo ordine"
        '
        'rcmdNuovaBolla
        '
        Me.rcmdNuovaBolla.Key = "rcmdNuovaBolla"
        Me.rcmdNuovaBolla.Name = "rcmdNuovaBolla"
        Me.rcmdNuovaBolla.SizeStyle = Janus.Windows.Ribbon.CommandSizeStyle.Large
        Me.rcmdNuovaBolla.Text = "Nuova bolla"
        '
        'rcmdNuovaFattura
        '
        Me.rcmdNuovaFattura.Key = "rcmdNuovaFattura"
        Me.rcmdNuovaFattura.Name = "rcmdNuovaFattura"
        Me.rcmdNuovaFattura.SizeStyle = Janus.Windows.Ribbon.CommandSizeStyle.Large
        Me.rcmdNuovaFattura.Text = "Nuova fattura"
        '
        'rbngProgramma
        '
        Me.rbngProgramma.Commands.AddRange(New Janus.Windows.Ribbon.CommandBase() {Me.rcmdEsci})
        Me.rbngProgramma.Key = "rbngProgramma"
        Me.rbngProgramma.Name = "rbngProgramma"
        Me.rbngProgramma.Text = "Programma"
        '
        'rcmdEsci
        '
        Me.rcmdEsci.Key = "rcmdEsci"
        Me.rcmdEsci.Name = "rcmdEsci"
        Me.rcmdEsci.SizeStyle = Janus.Windows.Ribbon.CommandSizeStyle.Large
        Me.rcmdEsci.Text = "Esci"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 692)
        Me.Controls.Add(Me.uiPanel0)
        Me.Controls.Add(Me.Ribbon1)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ContactNet"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.UiPanelManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uiPanel0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanel0.ResumeLayout(False)
        CType(Me.Ribbon1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents VisualStyleManager1 As Janus.Windows.Common.VisualStyleManager
    Friend WithEvents UiPanelManager1 As Janus.Windows.UI.Dock.UIPanelManager
    Friend WithEvents uiPanel0 As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents uiPanel0Container As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents Ribbon1 As Janus.Windows.Ribbon.Ribbon
    Friend WithEvents rTabArchivi As Janus.Windows.Ribbon.RibbonTab
    Friend WithEvents rbngArchivi As Janus.Windows.Ribbon.RibbonGroup
    Friend WithEvents rcmdAnagrafiche As Janus.Windows.Ribbon.ButtonCommand
    Friend WithEvents rcmdArticoli As Janus.Windows.Ribbon.ButtonCommand
    Friend WithEvents rcmdListino As Janus.Windows.Ribbon.ButtonCommand
    Friend WithEvents rcmdOrdini As Janus.Windows.Ribbon.ButtonCommand
    Friend WithEvents rcmdBolle As Janus.Windows.Ribbon.ButtonCommand
    Friend WithEvents rcmdFatture As Janus.Windows.Ribbon.ButtonCommand
    Friend WithEvents rbngNuovo As Janus.Windows.Ribbon.RibbonGroup
    Friend WithEvents rcmdNuovoOrdine As Janus.Windows.Ribbon.ButtonCommand
    Friend WithEvents rcmdNuovaBolla As Janus.Windows.Ribbon.ButtonCommand
    Friend WithEvents rcmdNuovaFattura As Janus.Windows.Ribbon.ButtonCommand
    Friend WithEvents rbngProgramma As Janus.Windows.Ribbon.RibbonGroup
    Friend WithEvents rcmdEsci As Janus.Windows.Ribbon.ButtonCommand
End Class
End Namespace
