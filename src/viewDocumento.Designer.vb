Namespace ContactNet
Partial Class viewDocumento
    Inherits ContactNet.viewBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Label1 As System.Windows.Forms.Label
        Dim CodiceSconto1Label As System.Windows.Forms.Label
        Dim TotaleValoreNettoLabel As System.Windows.Forms.Label
        Dim TotaleValoreLordoLabel As System.Windows.Forms.Label
        Dim TotalePezziLabel As System.Windows.Forms.Label
        Dim IDListinoLabel As System.Windows.Forms.Label
        Dim AnnoStagioneLabel As System.Windows.Forms.Label
        Dim CodiceLabel As System.Windows.Forms.Label
        Dim CorriereLabel As System.Windows.Forms.Label
        Dim CausaleLabel As System.Windows.Forms.Label
        Dim PagamentoLabel As System.Windows.Forms.Label
        Dim ProfiloLabel As System.Windows.Forms.Label
        Dim RagioneSocialeLabel As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim AgenteLabel As System.Windows.Forms.Label
        Dim StatoOrdineLabel As System.Windows.Forms.Label
        Dim DataLabel As System.Windows.Forms.Label
        Dim NoteMagazzinoLabel As System.Windows.Forms.Label
        Dim NoteSedeLabel As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(viewDocumento))
        Dim mccSpedizione_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim GridEXRigheDocumento_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim GridGiacArticolo_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim GridEXDocAperti_Layout_0 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim GridEXDocAperti_Layout_1 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim GridEXListino_Layout_0 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim GridEXListino_Layout_1 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Me.DocumentoDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ContactNetDS = New ContactNet.ContactNetDS()
        Me.NumeroDocumentoTLabel = New System.Windows.Forms.Label()
        Me.uiPmain = New Janus.Windows.UI.Dock.UIPanelGroup()
        Me.uiPanelOrdineArticolo = New Janus.Windows.UI.Dock.UIPanelGroup()
        Me.uiOrdine = New Janus.Windows.UI.Dock.UIPanelGroup()
        Me.uiPTestata = New Janus.Windows.UI.Dock.UIPanel()
        Me.uiPTestataContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer()
        Me.TotalePezziFatturaEditBox = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.DocumentoTBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.cmbCausale = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.NumeroRifTextBox = New System.Windows.Forms.TextBox()
        Me.dtpConsegna = New System.Windows.Forms.DateTimePicker()
        Me.cmbStatoEvasione = New System.Windows.Forms.ComboBox()
        Me.cmbAgente = New System.Windows.Forms.ComboBox()
        Me.cmbStato = New System.Windows.Forms.ComboBox()
        Me.Sconto3TextBox = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.Sconto2TextBox = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.Sconto4TextBox = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.Sconto1TextBox = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.TotalePezziTextBox = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.TotaleValoreNettoTextBox = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.TotaleValoreLordoTextBox = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.cmbSconto4 = New System.Windows.Forms.ComboBox()
        Me.cmbSconto3 = New System.Windows.Forms.ComboBox()
        Me.cmbSconto2 = New System.Windows.Forms.ComboBox()
        Me.cmbSconto1 = New System.Windows.Forms.ComboBox()
        Me.cmbProfilo = New System.Windows.Forms.ComboBox()
        Me.cmbPagamento = New System.Windows.Forms.ComboBox()
        Me.CodiceAnagraficaEditBox = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.AnagraficaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.uiCheckResa = New Janus.Windows.EditControls.UICheckBox()
        Me.mccSpedizione = New Janus.Windows.GridEX.EditControls.MultiColumnCombo()
        Me.DataDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.CorriereTextBox = New System.Windows.Forms.TextBox()
        Me.RagioneSocialeTextBox = New System.Windows.Forms.TextBox()
        Me.AnnoStagioneEditBox = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.cmbListino = New System.Windows.Forms.ComboBox()
        Me.NumeroDocumentoTTextBox = New System.Windows.Forms.TextBox()
        Me.uiPRighe = New Janus.Windows.UI.Dock.UIPanel()
        Me.uiPRigheContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer()
        Me.GridEXRigheDocumento = New Janus.Windows.GridEX.GridEX()
        Me.uiPNoteOrdine = New Janus.Windows.UI.Dock.UIPanel()
        Me.uiPNoteOrdineContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer()
        Me.GridEXExport = New Janus.Windows.GridEX.GridEX()
        Me.NoteMagazzinoTextBox = New System.Windows.Forms.TextBox()
        Me.NoteSedeTextBox = New System.Windows.Forms.TextBox()
        Me.uiPanelFloatArticolo = New Janus.Windows.UI.Dock.UIPanel()
        Me.uiPanel0Container = New Janus.Windows.UI.Dock.UIPanelInnerContainer()
        Me.pbArticolo = New System.Windows.Forms.PictureBox()
        Me.uiPanel0 = New Janus.Windows.UI.Dock.UIPanel()
        Me.uiPanelFloatGiacenza = New Janus.Windows.UI.Dock.UIPanel()
        Me.uiPanelFloatGiacenzaContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer()
        Me.GridGiacArticolo = New Janus.Windows.GridEX.GridEX()
        Me.Ar_DisponibilitaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.uiPanelFloatDocumentiInevasi = New Janus.Windows.UI.Dock.UIPanel()
        Me.uiPanelFloatDocumentiInevasiContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer()
        Me.GridEXDocAperti = New Janus.Windows.GridEX.GridEX()
        Me.uiPanelFloatListino = New Janus.Windows.UI.Dock.UIPanel()
        Me.uiPanelFloatListinoContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer()
        Me.GridEXListino = New Janus.Windows.GridEX.GridEX()
        Me.GridEXExporter1 = New Janus.Windows.GridEX.Export.GridEXExporter(Me.components)
        Me.cmdSalva = New Janus.Windows.UI.CommandBars.UICommand("cmdSalva")
        Me.cmdSalvaChiudi = New Janus.Windows.UI.CommandBars.UICommand("cmdSalvaChiudi")
        Me.cmdPropaga = New Janus.Windows.UI.CommandBars.UICommand("cmdPropaga")
        Me.cmdChiudi = New Janus.Windows.UI.CommandBars.UICommand("cmdChiudi")
        Me.cmdEsporta = New Janus.Windows.UI.CommandBars.UICommand("cmdEsporta")
        Me.cmdEditFattura = New Janus.Windows.UI.CommandBars.UICommand("cmdEditFattura")
        Me.cmdEvadiDocumento = New Janus.Windows.UI.CommandBars.UICommand("cmdEvadiDocumento")
        Me.UiContextMenu1 = New Janus.Windows.UI.CommandBars.UIContextMenu()
        Me.cmdEditFattura1 = New Janus.Windows.UI.CommandBars.UICommand("cmdEditFattura")
        Me.cmdRicalcolaValori1 = New Janus.Windows.UI.CommandBars.UICommand("cmdRicalcolaValori")
        Me.cmdRicalcolaQtaFattura1 = New Janus.Windows.UI.CommandBars.UICommand("cmdRicalcolaQtaFattura")
        Me.UiContextMenu2 = New Janus.Windows.UI.CommandBars.UIContextMenu()
        Me.cmdEvadiDocumento1 = New Janus.Windows.UI.CommandBars.UICommand("cmdEvadiDocumento")
        Me.cmdSalva1 = New Janus.Windows.UI.CommandBars.UICommand("cmdSalva")
        Me.cmdSalvaChiudi1 = New Janus.Windows.UI.CommandBars.UICommand("cmdSalvaChiudi")
        Me.cmdPropaga1 = New Janus.Windows.UI.CommandBars.UICommand("cmdPropaga")
        Me.AnagraficaTableAdapter = New ContactNet.ContactNetDSTableAdapters.AnagraficaTableAdapter()
        Me.Ar_DisponibilitaTableAdapter = New ContactNet.ContactNetDSTableAdapters.Ar_DisponibilitaTableAdapter()
        Me.DocumentoTTableAdapter = New ContactNet.ContactNetDSTableAdapters.DocumentoTTableAdapter()
        Me.DocumentoDTableAdapter = New ContactNet.ContactNetDSTableAdapters.DocumentoDTableAdapter()
        Me.OrdineDTableAdapter = New ContactNet.ContactNetDSTableAdapters.OrdineDTableAdapter()
        Me.cmdRicalcolaValori = New Janus.Windows.UI.CommandBars.UICommand("cmdRicalcolaValori")
        Me.cmdRicalcolaQtaFattura = New Janus.Windows.UI.CommandBars.UICommand("cmdRicalcolaQtaFattura")
        Me.uiPanelFloatTotali = New Janus.Windows.UI.Dock.UIPanel()
        Me.uiPanelFloatTotaliContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer()
        Me.TotaleAccessori = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.TotaleAbbigliamento = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.TotalePaia = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.TotalehPaia = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Label1 = New System.Windows.Forms.Label()
        CodiceSconto1Label = New System.Windows.Forms.Label()
        TotaleValoreNettoLabel = New System.Windows.Forms.Label()
        TotaleValoreLordoLabel = New System.Windows.Forms.Label()
        TotalePezziLabel = New System.Windows.Forms.Label()
        IDListinoLabel = New System.Windows.Forms.Label()
        AnnoStagioneLabel = New System.Windows.Forms.Label()
        CodiceLabel = New System.Windows.Forms.Label()
        CorriereLabel = New System.Windows.Forms.Label()
        CausaleLabel = New System.Windows.Forms.Label()
        PagamentoLabel = New System.Windows.Forms.Label()
        ProfiloLabel = New System.Windows.Forms.Label()
        RagioneSocialeLabel = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        AgenteLabel = New System.Windows.Forms.Label()
        StatoOrdineLabel = New System.Windows.Forms.Label()
        DataLabel = New System.Windows.Forms.Label()
        NoteMagazzinoLabel = New System.Windows.Forms.Label()
        NoteSedeLabel = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        Label9 = New System.Windows.Forms.Label()
        Label10 = New System.Windows.Forms.Label()
        Label11 = New System.Windows.Forms.Label()
        Label12 = New System.Windows.Forms.Label()
        CType(Me.cmdViewManager, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiPanelManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TopRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TopRebar1.SuspendLayout()
        CType(Me.LeftRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BottomRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RightRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmdViewMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DocumentoDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ContactNetDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uiPmain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPmain.SuspendLayout()
        CType(Me.uiPanelOrdineArticolo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanelOrdineArticolo.SuspendLayout()
        CType(Me.uiOrdine, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiOrdine.SuspendLayout()
        CType(Me.uiPTestata, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPTestata.SuspendLayout()
        Me.uiPTestataContainer.SuspendLayout()
        CType(Me.DocumentoTBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AnagraficaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mccSpedizione, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uiPRighe, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPRighe.SuspendLayout()
        Me.uiPRigheContainer.SuspendLayout()
        CType(Me.GridEXRigheDocumento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uiPNoteOrdine, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPNoteOrdine.SuspendLayout()
        Me.uiPNoteOrdineContainer.SuspendLayout()
        CType(Me.GridEXExport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uiPanelFloatArticolo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanelFloatArticolo.SuspendLayout()
        Me.uiPanel0Container.SuspendLayout()
        CType(Me.pbArticolo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uiPanel0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uiPanelFloatGiacenza, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanelFloatGiacenza.SuspendLayout()
        Me.uiPanelFloatGiacenzaContainer.SuspendLayout()
        CType(Me.GridGiacArticolo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ar_DisponibilitaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uiPanelFloatDocumentiInevasi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanelFloatDocumentiInevasi.SuspendLayout()
        Me.uiPanelFloatDocumentiInevasiContainer.SuspendLayout()
        CType(Me.GridEXDocAperti, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uiPanelFloatListino, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanelFloatListino.SuspendLayout()
        Me.uiPanelFloatListinoContainer.SuspendLayout()
        CType(Me.GridEXListino, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiContextMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiContextMenu2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uiPanelFloatTotali, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanelFloatTotali.SuspendLayout()
        Me.uiPanelFloatTotaliContainer.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdViewManager
        '
        Me.cmdViewManager.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.cmdSalva, Me.cmdSalvaChiudi, Me.cmdPropaga, Me.cmdChiudi, Me.cmdEsporta, Me.cmdEditFattura, Me.cmdEvadiDocumento, Me.cmdRicalcolaValori, Me.cmdRicalcolaQtaFattura})
        Me.cmdViewManager.ContextMenus.AddRange(New Janus.Windows.UI.CommandBars.UIContextMenu() {Me.UiContextMenu1, Me.UiContextMenu2})
        '
        'UiPanelManager1
        '
        Me.UiPanelManager1.DefaultPanelSettings.ActiveCaptionMode = Janus.Windows.UI.Dock.ActiveCaptionMode.Never
        Me.UiPanelManager1.DefaultPanelSettings.AutoHideButtonVisible = False
        Me.UiPanelManager1.DefaultPanelSettings.CaptionDoubleClickAction = Janus.Windows.UI.Dock.CaptionDoubleClickAction.AutoHide
        Me.UiPanelManager1.DefaultPanelSettings.CaptionStyle = Janus.Windows.UI.Dock.PanelCaptionStyle.Flat
        Me.UiPanelManager1.DefaultPanelSettings.CloseButtonVisible = False
        Me.UiPanelManager1.DefaultPanelSettings.InnerAreaStyle = Janus.Windows.UI.Dock.PanelInnerAreaStyle.Normal
        Me.UiPanelManager1.LayoutStream = CType(resources.GetObject("UiPanelManager1.LayoutStream"), System.IO.Stream)
        Me.uiPanelFloatArticolo.Id = New System.Guid("d54a4085-1cec-489d-8d29-70935671a33f")
        Me.UiPanelManager1.Panels.Add(Me.uiPanelFloatArticolo)
        Me.uiPanelFloatGiacenza.Id = New System.Guid("4cab64d6-2a3c-4153-b209-c976e5cec643")
        Me.UiPanelManager1.Panels.Add(Me.uiPanelFloatGiacenza)
        Me.uiPanelFloatDocumentiInevasi.Id = New System.Guid("807d3459-87bb-4eec-9f53-27d9f718dda4")
        Me.UiPanelManager1.Panels.Add(Me.uiPanelFloatDocumentiInevasi)
        Me.uiPanelFloatListino.Id = New System.Guid("df06e3da-7d93-4a3c-91c5-54e7ad2f184b")
        Me.UiPanelManager1.Panels.Add(Me.uiPanelFloatListino)
        Me.uiPanelFloatTotali.Id = New System.Guid("43064277-7f19-43d9-9485-9ce2cf104b1b")
        Me.UiPanelManager1.Panels.Add(Me.uiPanelFloatTotali)
        Me.uiPmain.Id = New System.Guid("a8b8c0f8-ca51-4e6b-a31e-e6189f73c01a")
        Me.uiPmain.StaticGroup = True
        Me.uiPanelOrdineArticolo.Id = New System.Guid("6a406382-f30f-4861-adcb-01186ade2dff")
        Me.uiPanelOrdineArticolo.StaticGroup = True
        Me.uiOrdine.Id = New System.Guid("0fffe897-bb06-42bb-9f58-1686fa3413a6")
        Me.uiOrdine.StaticGroup = True
        Me.uiPTestata.Id = New System.Guid("6bc29ea8-0c07-480f-a24b-3ee49ee770bd")
        Me.uiOrdine.Panels.Add(Me.uiPTestata)
        Me.uiPRighe.Id = New System.Guid("fb0f94b3-157c-4e0a-8b8b-53b858bf3097")
        Me.uiOrdine.Panels.Add(Me.uiPRighe)
        Me.uiPNoteOrdine.Id = New System.Guid("771093cb-163f-4684-8368-67437c19cd04")
        Me.uiOrdine.Panels.Add(Me.uiPNoteOrdine)
        Me.uiPanelOrdineArticolo.Panels.Add(Me.uiOrdine)
        Me.uiPmain.Panels.Add(Me.uiPanelOrdineArticolo)
        Me.UiPanelManager1.Panels.Add(Me.uiPmain)
        Me.UiPanelManager1.BeginPanelInfo()
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("d54a4085-1cec-489d-8d29-70935671a33f"), Janus.Windows.UI.Dock.PanelDockStyle.Top, New System.Drawing.Size(222, 150), True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("4cab64d6-2a3c-4153-b209-c976e5cec643"), Janus.Windows.UI.Dock.PanelDockStyle.Top, New System.Drawing.Size(912, 200), True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("807d3459-87bb-4eec-9f53-27d9f718dda4"), Janus.Windows.UI.Dock.PanelDockStyle.Bottom, New System.Drawing.Size(936, 200), True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("df06e3da-7d93-4a3c-91c5-54e7ad2f184b"), Janus.Windows.UI.Dock.PanelDockStyle.Bottom, New System.Drawing.Size(936, 200), True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("a8b8c0f8-ca51-4e6b-a31e-e6189f73c01a"), Janus.Windows.UI.Dock.PanelGroupStyle.VerticalTiles, Janus.Windows.UI.Dock.PanelDockStyle.Fill, True, New System.Drawing.Size(936, 491), True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("6a406382-f30f-4861-adcb-01186ade2dff"), New System.Guid("a8b8c0f8-ca51-4e6b-a31e-e6189f73c01a"), Janus.Windows.UI.Dock.PanelGroupStyle.Tabbed, True, 289, True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("0fffe897-bb06-42bb-9f58-1686fa3413a6"), New System.Guid("6a406382-f30f-4861-adcb-01186ade2dff"), Janus.Windows.UI.Dock.PanelGroupStyle.Tabbed, True, 350, True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("6bc29ea8-0c07-480f-a24b-3ee49ee770bd"), New System.Guid("0fffe897-bb06-42bb-9f58-1686fa3413a6"), -1, True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("fb0f94b3-157c-4e0a-8b8b-53b858bf3097"), New System.Guid("0fffe897-bb06-42bb-9f58-1686fa3413a6"), -1, True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("771093cb-163f-4684-8368-67437c19cd04"), New System.Guid("0fffe897-bb06-42bb-9f58-1686fa3413a6"), -1, True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("43064277-7f19-43d9-9485-9ce2cf104b1b"), Janus.Windows.UI.Dock.PanelDockStyle.Bottom, New System.Drawing.Size(936, 200), True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("204e4a48-3cc7-4f2e-935a-9153d9e28eb6"), Janus.Windows.UI.Dock.PanelDockStyle.Left, New System.Drawing.Size(200, 519), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("23bb2275-ad49-4ab5-b50e-17bf0f23ee87"), New System.Drawing.Point(0, 0), New System.Drawing.Size(40, 40), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("a8b8c0f8-ca51-4e6b-a31e-e6189f73c01a"), Janus.Windows.UI.Dock.PanelGroupStyle.VerticalTiles, True, New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("b2899428-8494-4313-8fae-065e1557631e"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("0fffe897-bb06-42bb-9f58-1686fa3413a6"), Janus.Windows.UI.Dock.PanelGroupStyle.Tabbed, True, New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("6bc29ea8-0c07-480f-a24b-3ee49ee770bd"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("fb0f94b3-157c-4e0a-8b8b-53b858bf3097"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("771093cb-163f-4684-8368-67437c19cd04"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("6a406382-f30f-4861-adcb-01186ade2dff"), Janus.Windows.UI.Dock.PanelGroupStyle.Tabbed, True, New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("dae789b0-8d39-4e7c-8b0a-52b60fbc9599"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("d54a4085-1cec-489d-8d29-70935671a33f"), New System.Drawing.Point(-36, 395), New System.Drawing.Size(575, 150), False)
        Me.UiPanelManager1.EndPanelInfo()
        '
        'TopRebar1
        '
        Me.TopRebar1.Size = New System.Drawing.Size(942, 28)
        '
        'LeftRebar1
        '
        Me.LeftRebar1.Location = New System.Drawing.Point(0, 0)
        Me.LeftRebar1.Size = New System.Drawing.Size(0, 561)
        '
        'BottomRebar1
        '
        Me.BottomRebar1.Location = New System.Drawing.Point(0, 561)
        Me.BottomRebar1.Size = New System.Drawing.Size(942, 0)
        '
        'RightRebar1
        '
        Me.RightRebar1.Location = New System.Drawing.Point(942, 0)
        Me.RightRebar1.Size = New System.Drawing.Size(0, 561)
        '
        'cmdViewMain
        '
        Me.cmdViewMain.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.cmdSalva1, Me.cmdSalvaChiudi1, Me.cmdPropaga1})
        Me.cmdViewMain.FloatingSize = New System.Drawing.Size(159, 22)
        Me.cmdViewMain.Size = New System.Drawing.Size(942, 28)
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.BackColor = System.Drawing.Color.Transparent
        Label1.Location = New System.Drawing.Point(282, 213)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(24, 13)
        Label1.TabIndex = 77
        Label1.Text = "Sc3"
        '
        'CodiceSconto1Label
        '
        CodiceSconto1Label.AutoSize = True
        CodiceSconto1Label.BackColor = System.Drawing.Color.Transparent
        CodiceSconto1Label.Location = New System.Drawing.Point(282, 184)
        CodiceSconto1Label.Name = "CodiceSconto1Label"
        CodiceSconto1Label.Size = New System.Drawing.Size(24, 13)
        CodiceSconto1Label.TabIndex = 72
        CodiceSconto1Label.Text = "Sc1"
        '
        'TotaleValoreNettoLabel
        '
        TotaleValoreNettoLabel.AutoSize = True
        TotaleValoreNettoLabel.BackColor = System.Drawing.Color.Transparent
        TotaleValoreNettoLabel.Location = New System.Drawing.Point(3, 213)
        TotaleValoreNettoLabel.Name = "TotaleValoreNettoLabel"
        TotaleValoreNettoLabel.Size = New System.Drawing.Size(104, 13)
        TotaleValoreNettoLabel.TabIndex = 70
        TotaleValoreNettoLabel.Text = "Totale Valore Netto:"
        '
        'TotaleValoreLordoLabel
        '
        TotaleValoreLordoLabel.AutoSize = True
        TotaleValoreLordoLabel.BackColor = System.Drawing.Color.Transparent
        TotaleValoreLordoLabel.Location = New System.Drawing.Point(3, 184)
        TotaleValoreLordoLabel.Name = "TotaleValoreLordoLabel"
        TotaleValoreLordoLabel.Size = New System.Drawing.Size(104, 13)
        TotaleValoreLordoLabel.TabIndex = 68
        TotaleValoreLordoLabel.Text = "Totale Valore Lordo:"
        '
        'TotalePezziLabel
        '
        TotalePezziLabel.AutoSize = True
        TotalePezziLabel.BackColor = System.Drawing.Color.Transparent
        TotalePezziLabel.Location = New System.Drawing.Point(3, 126)
        TotalePezziLabel.Name = "TotalePezziLabel"
        TotalePezziLabel.Size = New System.Drawing.Size(68, 13)
        TotalePezziLabel.TabIndex = 66
        TotalePezziLabel.Text = "Totale Pezzi:"
        '
        'IDListinoLabel
        '
        IDListinoLabel.AutoSize = True
        IDListinoLabel.BackColor = System.Drawing.Color.Transparent
        IDListinoLabel.Location = New System.Drawing.Point(3, 97)
        IDListinoLabel.Name = "IDListinoLabel"
        IDListinoLabel.Size = New System.Drawing.Size(52, 13)
        IDListinoLabel.TabIndex = 64
        IDListinoLabel.Text = "IDListino:"
        '
        'AnnoStagioneLabel
        '
        AnnoStagioneLabel.AutoSize = True
        AnnoStagioneLabel.BackColor = System.Drawing.Color.Transparent
        AnnoStagioneLabel.Location = New System.Drawing.Point(3, 68)
        AnnoStagioneLabel.Name = "AnnoStagioneLabel"
        AnnoStagioneLabel.Size = New System.Drawing.Size(81, 13)
        AnnoStagioneLabel.TabIndex = 63
        AnnoStagioneLabel.Text = "Anno Stagione:"
        '
        'CodiceLabel
        '
        CodiceLabel.AutoSize = True
        CodiceLabel.BackColor = System.Drawing.Color.Transparent
        CodiceLabel.Location = New System.Drawing.Point(282, 13)
        CodiceLabel.Name = "CodiceLabel"
        CodiceLabel.Size = New System.Drawing.Size(43, 13)
        CodiceLabel.TabIndex = 78
        CodiceLabel.Text = "Codice:"
        '
        'CorriereLabel
        '
        CorriereLabel.AutoSize = True
        CorriereLabel.BackColor = System.Drawing.Color.Transparent
        CorriereLabel.Location = New System.Drawing.Point(282, 157)
        CorriereLabel.Name = "CorriereLabel"
        CorriereLabel.Size = New System.Drawing.Size(50, 13)
        CorriereLabel.TabIndex = 88
        CorriereLabel.Text = "Corriere:"
        '
        'CausaleLabel
        '
        CausaleLabel.AutoSize = True
        CausaleLabel.BackColor = System.Drawing.Color.Transparent
        CausaleLabel.Location = New System.Drawing.Point(282, 128)
        CausaleLabel.Name = "CausaleLabel"
        CausaleLabel.Size = New System.Drawing.Size(49, 13)
        CausaleLabel.TabIndex = 86
        CausaleLabel.Text = "Causale:"
        '
        'PagamentoLabel
        '
        PagamentoLabel.AutoSize = True
        PagamentoLabel.BackColor = System.Drawing.Color.Transparent
        PagamentoLabel.Location = New System.Drawing.Point(282, 100)
        PagamentoLabel.Name = "PagamentoLabel"
        PagamentoLabel.Size = New System.Drawing.Size(65, 13)
        PagamentoLabel.TabIndex = 84
        PagamentoLabel.Text = "Pagamento:"
        '
        'ProfiloLabel
        '
        ProfiloLabel.AutoSize = True
        ProfiloLabel.BackColor = System.Drawing.Color.Transparent
        ProfiloLabel.Location = New System.Drawing.Point(282, 71)
        ProfiloLabel.Name = "ProfiloLabel"
        ProfiloLabel.Size = New System.Drawing.Size(41, 13)
        ProfiloLabel.TabIndex = 82
        ProfiloLabel.Text = "Profilo:"
        '
        'RagioneSocialeLabel
        '
        RagioneSocialeLabel.AutoSize = True
        RagioneSocialeLabel.BackColor = System.Drawing.Color.Transparent
        RagioneSocialeLabel.Location = New System.Drawing.Point(282, 42)
        RagioneSocialeLabel.Name = "RagioneSocialeLabel"
        RagioneSocialeLabel.Size = New System.Drawing.Size(86, 13)
        RagioneSocialeLabel.TabIndex = 80
        RagioneSocialeLabel.Text = "Ragione Sociale:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.BackColor = System.Drawing.Color.Transparent
        Label2.Location = New System.Drawing.Point(604, 155)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(35, 13)
        Label2.TabIndex = 98
        Label2.Text = "Sped:"
        '
        'AgenteLabel
        '
        AgenteLabel.AutoSize = True
        AgenteLabel.BackColor = System.Drawing.Color.Transparent
        AgenteLabel.Location = New System.Drawing.Point(604, 127)
        AgenteLabel.Name = "AgenteLabel"
        AgenteLabel.Size = New System.Drawing.Size(46, 13)
        AgenteLabel.TabIndex = 94
        AgenteLabel.Text = "Agente:"
        '
        'StatoOrdineLabel
        '
        StatoOrdineLabel.AutoSize = True
        StatoOrdineLabel.BackColor = System.Drawing.Color.Transparent
        StatoOrdineLabel.Location = New System.Drawing.Point(604, 71)
        StatoOrdineLabel.Name = "StatoOrdineLabel"
        StatoOrdineLabel.Size = New System.Drawing.Size(37, 13)
        StatoOrdineLabel.TabIndex = 93
        StatoOrdineLabel.Text = "Stato:"
        '
        'DataLabel
        '
        DataLabel.AutoSize = True
        DataLabel.BackColor = System.Drawing.Color.Transparent
        DataLabel.Location = New System.Drawing.Point(604, 13)
        DataLabel.Name = "DataLabel"
        DataLabel.Size = New System.Drawing.Size(34, 13)
        DataLabel.TabIndex = 90
        DataLabel.Text = "Data:"
        '
        'NoteMagazzinoLabel
        '
        NoteMagazzinoLabel.AutoSize = True
        NoteMagazzinoLabel.BackColor = System.Drawing.Color.Transparent
        NoteMagazzinoLabel.Location = New System.Drawing.Point(8, 126)
        NoteMagazzinoLabel.Name = "NoteMagazzinoLabel"
        NoteMagazzinoLabel.Size = New System.Drawing.Size(88, 13)
        NoteMagazzinoLabel.TabIndex = 6
        NoteMagazzinoLabel.Text = "Amministrazione:"
        '
        'NoteSedeLabel
        '
        NoteSedeLabel.AutoSize = True
        NoteSedeLabel.BackColor = System.Drawing.Color.Transparent
        NoteSedeLabel.Location = New System.Drawing.Point(11, 8)
        NoteSedeLabel.Name = "NoteSedeLabel"
        NoteSedeLabel.Size = New System.Drawing.Size(71, 13)
        NoteSedeLabel.TabIndex = 4
        NoteSedeLabel.Text = "Commerciale:"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.BackColor = System.Drawing.Color.Transparent
        Label3.Location = New System.Drawing.Point(603, 98)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(52, 13)
        Label3.TabIndex = 119
        Label3.Text = "Stato ev:"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.BackColor = System.Drawing.Color.Transparent
        Label4.Location = New System.Drawing.Point(604, 44)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(59, 13)
        Label4.TabIndex = 121
        Label4.Text = "Consegna:"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.BackColor = System.Drawing.Color.Transparent
        Label6.Location = New System.Drawing.Point(3, 155)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(105, 13)
        Label6.TabIndex = 126
        Label6.Text = "Totale Pezzi fattura:"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.BackColor = System.Drawing.Color.Transparent
        Label7.Location = New System.Drawing.Point(603, 218)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(24, 13)
        Label7.TabIndex = 129
        Label7.Text = "Sc4"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.BackColor = System.Drawing.Color.Transparent
        Label8.Location = New System.Drawing.Point(603, 189)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(24, 13)
        Label8.TabIndex = 128
        Label8.Text = "Sc2"
        '
        'DocumentoDBindingSource
        '
        Me.DocumentoDBindingSource.DataMember = "DocumentoD"
        Me.DocumentoDBindingSource.DataSource = Me.ContactNetDS
        '
        'ContactNetDS
        '
        Me.ContactNetDS.DataSetName = "ContactNetDS"
        Me.ContactNetDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.BackColor = System.Drawing.Color.Transparent
        Label9.Location = New System.Drawing.Point(3, 61)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(63, 13)
        Label9.TabIndex = 130
        Label9.Text = "Totale paia:"
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.BackColor = System.Drawing.Color.Transparent
        Label10.Location = New System.Drawing.Point(3, 119)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(88, 13)
        Label10.TabIndex = 129
        Label10.Text = "Totale accessori:"
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.BackColor = System.Drawing.Color.Transparent
        Label11.Location = New System.Drawing.Point(3, 90)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(108, 13)
        Label11.TabIndex = 128
        Label11.Text = "Totale abbigliamento:"
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.BackColor = System.Drawing.Color.Transparent
        Label12.Location = New System.Drawing.Point(3, 32)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(83, 13)
        Label12.TabIndex = 127
        Label12.Text = "Totale 1/2 paia:"
        '
        'NumeroDocumentoTLabel
        '
        Me.NumeroDocumentoTLabel.AutoSize = True
        Me.NumeroDocumentoTLabel.BackColor = System.Drawing.Color.Transparent
        Me.NumeroDocumentoTLabel.Location = New System.Drawing.Point(3, 13)
        Me.NumeroDocumentoTLabel.Name = "NumeroDocumentoTLabel"
        Me.NumeroDocumentoTLabel.Size = New System.Drawing.Size(51, 13)
        Me.NumeroDocumentoTLabel.TabIndex = 61
        Me.NumeroDocumentoTLabel.Text = "Numero :"
        '
        'uiPmain
        '
        Me.uiPmain.CaptionVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.uiPmain.Location = New System.Drawing.Point(3, 49)
        Me.uiPmain.Name = "uiPmain"
        Me.uiPmain.Size = New System.Drawing.Size(936, 491)
        Me.uiPmain.TabIndex = 8
        Me.uiPmain.Text = "Panel 0"
        '
        'uiPanelOrdineArticolo
        '
        Me.uiPanelOrdineArticolo.CaptionVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.uiPanelOrdineArticolo.GroupStyle = Janus.Windows.UI.Dock.PanelGroupStyle.Tabbed
        Me.uiPanelOrdineArticolo.Location = New System.Drawing.Point(0, 0)
        Me.uiPanelOrdineArticolo.Name = "uiPanelOrdineArticolo"
        Me.uiPanelOrdineArticolo.SelectedPanel = Me.uiOrdine
        Me.uiPanelOrdineArticolo.Size = New System.Drawing.Size(936, 491)
        Me.uiPanelOrdineArticolo.TabAlignment = Janus.Windows.UI.Dock.TabAlignment.Bottom
        Me.uiPanelOrdineArticolo.TabIndex = 4
        Me.uiPanelOrdineArticolo.Text = "Ordine"
        '
        'uiOrdine
        '
        Me.uiOrdine.CaptionVisible = Janus.Windows.UI.InheritableBoolean.[True]
        Me.uiOrdine.GroupStyle = Janus.Windows.UI.Dock.PanelGroupStyle.Tabbed
        Me.uiOrdine.Location = New System.Drawing.Point(0, 0)
        Me.uiOrdine.Name = "uiOrdine"
        Me.uiOrdine.SelectedPanel = Me.uiPTestata
        Me.uiOrdine.Size = New System.Drawing.Size(936, 491)
        Me.uiOrdine.TabIndex = 0
        Me.uiOrdine.Text = "Ordine"
        '
        'uiPTestata
        '
        Me.uiPTestata.CaptionVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.uiPTestata.InnerContainer = Me.uiPTestataContainer
        Me.uiPTestata.Location = New System.Drawing.Point(0, 0)
        Me.uiPTestata.Name = "uiPTestata"
        Me.uiPTestata.Size = New System.Drawing.Size(936, 472)
        Me.uiPTestata.TabIndex = 0
        Me.uiPTestata.Text = "Testata"
        '
        'uiPTestataContainer
        '
        Me.uiPTestataContainer.Controls.Add(Label7)
        Me.uiPTestataContainer.Controls.Add(Label8)
        Me.uiPTestataContainer.Controls.Add(Me.TotalePezziFatturaEditBox)
        Me.uiPTestataContainer.Controls.Add(Label6)
        Me.uiPTestataContainer.Controls.Add(Me.cmbCausale)
        Me.uiPTestataContainer.Controls.Add(Me.Label5)
        Me.uiPTestataContainer.Controls.Add(Me.NumeroRifTextBox)
        Me.uiPTestataContainer.Controls.Add(Label4)
        Me.uiPTestataContainer.Controls.Add(Me.dtpConsegna)
        Me.uiPTestataContainer.Controls.Add(Me.cmbStatoEvasione)
        Me.uiPTestataContainer.Controls.Add(Label3)
        Me.uiPTestataContainer.Controls.Add(Me.cmbAgente)
        Me.uiPTestataContainer.Controls.Add(Me.cmbStato)
        Me.uiPTestataContainer.Controls.Add(Me.Sconto3TextBox)
        Me.uiPTestataContainer.Controls.Add(Me.Sconto2TextBox)
        Me.uiPTestataContainer.Controls.Add(Me.Sconto4TextBox)
        Me.uiPTestataContainer.Controls.Add(Me.Sconto1TextBox)
        Me.uiPTestataContainer.Controls.Add(Me.TotalePezziTextBox)
        Me.uiPTestataContainer.Controls.Add(Me.TotaleValoreNettoTextBox)
        Me.uiPTestataContainer.Controls.Add(Me.TotaleValoreLordoTextBox)
        Me.uiPTestataContainer.Controls.Add(Me.cmbSconto4)
        Me.uiPTestataContainer.Controls.Add(Me.cmbSconto3)
        Me.uiPTestataContainer.Controls.Add(Me.cmbSconto2)
        Me.uiPTestataContainer.Controls.Add(Me.cmbSconto1)
        Me.uiPTestataContainer.Controls.Add(Me.cmbProfilo)
        Me.uiPTestataContainer.Controls.Add(Me.cmbPagamento)
        Me.uiPTestataContainer.Controls.Add(Me.CodiceAnagraficaEditBox)
        Me.uiPTestataContainer.Controls.Add(Me.uiCheckResa)
        Me.uiPTestataContainer.Controls.Add(Label2)
        Me.uiPTestataContainer.Controls.Add(Me.mccSpedizione)
        Me.uiPTestataContainer.Controls.Add(AgenteLabel)
        Me.uiPTestataContainer.Controls.Add(StatoOrdineLabel)
        Me.uiPTestataContainer.Controls.Add(DataLabel)
        Me.uiPTestataContainer.Controls.Add(Me.DataDateTimePicker)
        Me.uiPTestataContainer.Controls.Add(CorriereLabel)
        Me.uiPTestataContainer.Controls.Add(Me.CorriereTextBox)
        Me.uiPTestataContainer.Controls.Add(CausaleLabel)
        Me.uiPTestataContainer.Controls.Add(PagamentoLabel)
        Me.uiPTestataContainer.Controls.Add(ProfiloLabel)
        Me.uiPTestataContainer.Controls.Add(RagioneSocialeLabel)
        Me.uiPTestataContainer.Controls.Add(Me.RagioneSocialeTextBox)
        Me.uiPTestataContainer.Controls.Add(CodiceLabel)
        Me.uiPTestataContainer.Controls.Add(Me.AnnoStagioneEditBox)
        Me.uiPTestataContainer.Controls.Add(Label1)
        Me.uiPTestataContainer.Controls.Add(CodiceSconto1Label)
        Me.uiPTestataContainer.Controls.Add(TotaleValoreNettoLabel)
        Me.uiPTestataContainer.Controls.Add(TotaleValoreLordoLabel)
        Me.uiPTestataContainer.Controls.Add(TotalePezziLabel)
        Me.uiPTestataContainer.Controls.Add(Me.cmbListino)
        Me.uiPTestataContainer.Controls.Add(IDListinoLabel)
        Me.uiPTestataContainer.Controls.Add(AnnoStagioneLabel)
        Me.uiPTestataContainer.Controls.Add(Me.NumeroDocumentoTLabel)
        Me.uiPTestataContainer.Controls.Add(Me.NumeroDocumentoTTextBox)
        Me.uiPTestataContainer.Location = New System.Drawing.Point(1, 1)
        Me.uiPTestataContainer.Name = "uiPTestataContainer"
        Me.uiPTestataContainer.Size = New System.Drawing.Size(934, 471)
        Me.uiPTestataContainer.TabIndex = 0
        '
        'TotalePezziFatturaEditBox
        '
        Me.TotalePezziFatturaEditBox.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DocumentoTBindingSource, "TotalePezziFattura", True))
        Me.TotalePezziFatturaEditBox.Location = New System.Drawing.Point(113, 151)
        Me.TotalePezziFatturaEditBox.Name = "TotalePezziFatturaEditBox"
        Me.TotalePezziFatturaEditBox.ReadOnly = True
        Me.TotalePezziFatturaEditBox.Size = New System.Drawing.Size(142, 21)
        Me.TotalePezziFatturaEditBox.TabIndex = 127
        Me.TotalePezziFatturaEditBox.Text = "0,00"
        Me.TotalePezziFatturaEditBox.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'DocumentoTBindingSource
        '
        Me.DocumentoTBindingSource.DataMember = "DocumentoT"
        Me.DocumentoTBindingSource.DataSource = Me.ContactNetDS
        '
        'cmbCausale
        '
        Me.cmbCausale.BackColor = System.Drawing.Color.White
        Me.cmbCausale.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DocumentoTBindingSource, "Causale", True))
        Me.cmbCausale.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCausale.Enabled = False
        Me.cmbCausale.FormattingEnabled = True
        Me.cmbCausale.Location = New System.Drawing.Point(379, 124)
        Me.cmbCausale.Name = "cmbCausale"
        Me.cmbCausale.Size = New System.Drawing.Size(186, 21)
        Me.cmbCausale.TabIndex = 125
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(3, 38)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(64, 13)
        Me.Label5.TabIndex = 123
        Me.Label5.Text = "Numero Rif:"
        '
        'NumeroRifTextBox
        '
        Me.NumeroRifTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DocumentoTBindingSource, "NumeroRiferimento", True))
        Me.NumeroRifTextBox.Location = New System.Drawing.Point(113, 37)
        Me.NumeroRifTextBox.Name = "NumeroRifTextBox"
        Me.NumeroRifTextBox.Size = New System.Drawing.Size(144, 21)
        Me.NumeroRifTextBox.TabIndex = 124
        '
        'dtpConsegna
        '
        Me.dtpConsegna.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DocumentoTBindingSource, "DataConsegna", True))
        Me.dtpConsegna.Location = New System.Drawing.Point(665, 40)
        Me.dtpConsegna.Name = "dtpConsegna"
        Me.dtpConsegna.Size = New System.Drawing.Size(186, 21)
        Me.dtpConsegna.TabIndex = 122
        '
        'cmbStatoEvasione
        '
        Me.cmbStatoEvasione.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DocumentoTBindingSource, "StatoEvasione", True))
        Me.cmbStatoEvasione.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStatoEvasione.FormattingEnabled = True
        Me.cmbStatoEvasione.Location = New System.Drawing.Point(664, 94)
        Me.cmbStatoEvasione.Name = "cmbStatoEvasione"
        Me.cmbStatoEvasione.Size = New System.Drawing.Size(186, 21)
        Me.cmbStatoEvasione.TabIndex = 120
        '
        'cmbAgente
        '
        Me.cmbAgente.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DocumentoTBindingSource, "Agente", True))
        Me.cmbAgente.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAgente.Enabled = False
        Me.cmbAgente.FormattingEnabled = True
        Me.cmbAgente.Location = New System.Drawing.Point(665, 123)
        Me.cmbAgente.Name = "cmbAgente"
        Me.cmbAgente.Size = New System.Drawing.Size(186, 21)
        Me.cmbAgente.TabIndex = 118
        '
        'cmbStato
        '
        Me.cmbStato.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DocumentoTBindingSource, "Stato", True))
        Me.cmbStato.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStato.FormattingEnabled = True
        Me.cmbStato.Location = New System.Drawing.Point(665, 67)
        Me.cmbStato.Name = "cmbStato"
        Me.cmbStato.Size = New System.Drawing.Size(186, 21)
        Me.cmbStato.TabIndex = 117
        '
        'Sconto3TextBox
        '
        Me.Sconto3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DocumentoTBindingSource, "Sconto3", True))
        Me.Sconto3TextBox.Location = New System.Drawing.Point(379, 210)
        Me.Sconto3TextBox.Name = "Sconto3TextBox"
        Me.Sconto3TextBox.Size = New System.Drawing.Size(65, 21)
        Me.Sconto3TextBox.TabIndex = 116
        Me.Sconto3TextBox.Text = "0,00"
        Me.Sconto3TextBox.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Sconto2TextBox
        '
        Me.Sconto2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DocumentoTBindingSource, "Sconto2", True))
        Me.Sconto2TextBox.Location = New System.Drawing.Point(664, 180)
        Me.Sconto2TextBox.Name = "Sconto2TextBox"
        Me.Sconto2TextBox.Size = New System.Drawing.Size(65, 21)
        Me.Sconto2TextBox.TabIndex = 115
        Me.Sconto2TextBox.Text = "0,00"
        Me.Sconto2TextBox.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Sconto4TextBox
        '
        Me.Sconto4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DocumentoTBindingSource, "Sconto4", True))
        Me.Sconto4TextBox.Location = New System.Drawing.Point(664, 209)
        Me.Sconto4TextBox.Name = "Sconto4TextBox"
        Me.Sconto4TextBox.Size = New System.Drawing.Size(65, 21)
        Me.Sconto4TextBox.TabIndex = 114
        Me.Sconto4TextBox.Text = "0,00"
        Me.Sconto4TextBox.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Sconto1TextBox
        '
        Me.Sconto1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DocumentoTBindingSource, "Sconto1", True))
        Me.Sconto1TextBox.Location = New System.Drawing.Point(379, 181)
        Me.Sconto1TextBox.Name = "Sconto1TextBox"
        Me.Sconto1TextBox.Size = New System.Drawing.Size(65, 21)
        Me.Sconto1TextBox.TabIndex = 113
        Me.Sconto1TextBox.Text = "0,00"
        Me.Sconto1TextBox.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'TotalePezziTextBox
        '
        Me.TotalePezziTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DocumentoTBindingSource, "TotalePezzi", True))
        Me.TotalePezziTextBox.Location = New System.Drawing.Point(113, 122)
        Me.TotalePezziTextBox.Name = "TotalePezziTextBox"
        Me.TotalePezziTextBox.ReadOnly = True
        Me.TotalePezziTextBox.Size = New System.Drawing.Size(142, 21)
        Me.TotalePezziTextBox.TabIndex = 112
        Me.TotalePezziTextBox.Text = "0,00"
        Me.TotalePezziTextBox.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'TotaleValoreNettoTextBox
        '
        Me.TotaleValoreNettoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DocumentoTBindingSource, "TotaleValoreNetto", True))
        Me.TotaleValoreNettoTextBox.Location = New System.Drawing.Point(113, 209)
        Me.TotaleValoreNettoTextBox.Name = "TotaleValoreNettoTextBox"
        Me.TotaleValoreNettoTextBox.ReadOnly = True
        Me.TotaleValoreNettoTextBox.Size = New System.Drawing.Size(143, 21)
        Me.TotaleValoreNettoTextBox.TabIndex = 111
        Me.TotaleValoreNettoTextBox.Text = "0,00"
        Me.TotaleValoreNettoTextBox.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'TotaleValoreLordoTextBox
        '
        Me.TotaleValoreLordoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DocumentoTBindingSource, "TotaleValoreLordo", True))
        Me.TotaleValoreLordoTextBox.Location = New System.Drawing.Point(113, 180)
        Me.TotaleValoreLordoTextBox.Name = "TotaleValoreLordoTextBox"
        Me.TotaleValoreLordoTextBox.ReadOnly = True
        Me.TotaleValoreLordoTextBox.Size = New System.Drawing.Size(143, 21)
        Me.TotaleValoreLordoTextBox.TabIndex = 110
        Me.TotaleValoreLordoTextBox.Text = "0,00"
        Me.TotaleValoreLordoTextBox.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'cmbSconto4
        '
        Me.cmbSconto4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSconto4.FormattingEnabled = True
        Me.cmbSconto4.Location = New System.Drawing.Point(733, 209)
        Me.cmbSconto4.Name = "cmbSconto4"
        Me.cmbSconto4.Size = New System.Drawing.Size(117, 21)
        Me.cmbSconto4.TabIndex = 109
        '
        'cmbSconto3
        '
        Me.cmbSconto3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSconto3.FormattingEnabled = True
        Me.cmbSconto3.Location = New System.Drawing.Point(448, 210)
        Me.cmbSconto3.Name = "cmbSconto3"
        Me.cmbSconto3.Size = New System.Drawing.Size(117, 21)
        Me.cmbSconto3.TabIndex = 108
        '
        'cmbSconto2
        '
        Me.cmbSconto2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSconto2.FormattingEnabled = True
        Me.cmbSconto2.Location = New System.Drawing.Point(733, 180)
        Me.cmbSconto2.Name = "cmbSconto2"
        Me.cmbSconto2.Size = New System.Drawing.Size(117, 21)
        Me.cmbSconto2.TabIndex = 107
        '
        'cmbSconto1
        '
        Me.cmbSconto1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSconto1.FormattingEnabled = True
        Me.cmbSconto1.Location = New System.Drawing.Point(448, 181)
        Me.cmbSconto1.Name = "cmbSconto1"
        Me.cmbSconto1.Size = New System.Drawing.Size(117, 21)
        Me.cmbSconto1.TabIndex = 106
        '
        'cmbProfilo
        '
        Me.cmbProfilo.BackColor = System.Drawing.Color.White
        Me.cmbProfilo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbProfilo.Enabled = False
        Me.cmbProfilo.FormattingEnabled = True
        Me.cmbProfilo.Location = New System.Drawing.Point(379, 67)
        Me.cmbProfilo.Name = "cmbProfilo"
        Me.cmbProfilo.Size = New System.Drawing.Size(186, 21)
        Me.cmbProfilo.TabIndex = 105
        '
        'cmbPagamento
        '
        Me.cmbPagamento.BackColor = System.Drawing.Color.White
        Me.cmbPagamento.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPagamento.FormattingEnabled = True
        Me.cmbPagamento.Location = New System.Drawing.Point(379, 96)
        Me.cmbPagamento.Name = "cmbPagamento"
        Me.cmbPagamento.Size = New System.Drawing.Size(186, 21)
        Me.cmbPagamento.TabIndex = 104
        '
        'CodiceAnagraficaEditBox
        '
        Me.CodiceAnagraficaEditBox.ButtonStyle = Janus.Windows.GridEX.EditControls.EditButtonStyle.Ellipsis
        Me.CodiceAnagraficaEditBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AnagraficaBindingSource, "Codice", True))
        Me.CodiceAnagraficaEditBox.Enabled = False
        Me.CodiceAnagraficaEditBox.Location = New System.Drawing.Point(379, 9)
        Me.CodiceAnagraficaEditBox.Name = "CodiceAnagraficaEditBox"
        Me.CodiceAnagraficaEditBox.ReadOnly = True
        Me.CodiceAnagraficaEditBox.Size = New System.Drawing.Size(186, 21)
        Me.CodiceAnagraficaEditBox.TabIndex = 103
        '
        'AnagraficaBindingSource
        '
        Me.AnagraficaBindingSource.DataMember = "Anagrafica"
        Me.AnagraficaBindingSource.DataSource = Me.ContactNetDS
        '
        'uiCheckResa
        '
        Me.uiCheckResa.BackColor = System.Drawing.Color.Transparent
        Me.uiCheckResa.DataBindings.Add(New System.Windows.Forms.Binding("BindableValue", Me.DocumentoTBindingSource, "Resa", True))
        Me.uiCheckResa.Location = New System.Drawing.Point(665, 240)
        Me.uiCheckResa.Name = "uiCheckResa"
        Me.uiCheckResa.Size = New System.Drawing.Size(104, 23)
        Me.uiCheckResa.TabIndex = 99
        Me.uiCheckResa.Text = "Ant. con decorr."
        '
        'mccSpedizione
        '
        Me.mccSpedizione.DataSource = Me.AnagraficaBindingSource
        mccSpedizione_DesignTimeLayout.LayoutString = resources.GetString("mccSpedizione_DesignTimeLayout.LayoutString")
        Me.mccSpedizione.DesignTimeLayout = mccSpedizione_DesignTimeLayout
        Me.mccSpedizione.DisplayMember = "RagioneSociale"
        Me.mccSpedizione.Location = New System.Drawing.Point(665, 151)
        Me.mccSpedizione.Name = "mccSpedizione"
        Me.mccSpedizione.SelectedIndex = -1
        Me.mccSpedizione.SelectedItem = Nothing
        Me.mccSpedizione.Size = New System.Drawing.Size(185, 21)
        Me.mccSpedizione.TabIndex = 97
        Me.mccSpedizione.ValueMember = "ID"
        '
        'DataDateTimePicker
        '
        Me.DataDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DocumentoTBindingSource, "Data", True))
        Me.DataDateTimePicker.Location = New System.Drawing.Point(665, 9)
        Me.DataDateTimePicker.Name = "DataDateTimePicker"
        Me.DataDateTimePicker.Size = New System.Drawing.Size(186, 21)
        Me.DataDateTimePicker.TabIndex = 91
        '
        'CorriereTextBox
        '
        Me.CorriereTextBox.BackColor = System.Drawing.Color.White
        Me.CorriereTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AnagraficaBindingSource, "Corriere", True))
        Me.CorriereTextBox.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CorriereTextBox.Location = New System.Drawing.Point(379, 153)
        Me.CorriereTextBox.Name = "CorriereTextBox"
        Me.CorriereTextBox.ReadOnly = True
        Me.CorriereTextBox.Size = New System.Drawing.Size(186, 21)
        Me.CorriereTextBox.TabIndex = 89
        '
        'RagioneSocialeTextBox
        '
        Me.RagioneSocialeTextBox.BackColor = System.Drawing.Color.White
        Me.RagioneSocialeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AnagraficaBindingSource, "RagioneSociale", True))
        Me.RagioneSocialeTextBox.Enabled = False
        Me.RagioneSocialeTextBox.Location = New System.Drawing.Point(379, 38)
        Me.RagioneSocialeTextBox.Name = "RagioneSocialeTextBox"
        Me.RagioneSocialeTextBox.ReadOnly = True
        Me.RagioneSocialeTextBox.Size = New System.Drawing.Size(186, 21)
        Me.RagioneSocialeTextBox.TabIndex = 81
        '
        'AnnoStagioneEditBox
        '
        Me.AnnoStagioneEditBox.ButtonStyle = Janus.Windows.GridEX.EditControls.EditButtonStyle.Ellipsis
        Me.AnnoStagioneEditBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DocumentoTBindingSource, "AnnoStagione", True))
        Me.AnnoStagioneEditBox.Location = New System.Drawing.Point(113, 64)
        Me.AnnoStagioneEditBox.Name = "AnnoStagioneEditBox"
        Me.AnnoStagioneEditBox.Size = New System.Drawing.Size(144, 21)
        Me.AnnoStagioneEditBox.TabIndex = 78
        '
        'cmbListino
        '
        Me.cmbListino.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DocumentoTBindingSource, "IDListino", True))
        Me.cmbListino.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbListino.FormattingEnabled = True
        Me.cmbListino.Location = New System.Drawing.Point(113, 93)
        Me.cmbListino.Name = "cmbListino"
        Me.cmbListino.Size = New System.Drawing.Size(144, 21)
        Me.cmbListino.TabIndex = 65
        '
        'NumeroDocumentoTTextBox
        '
        Me.NumeroDocumentoTTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DocumentoTBindingSource, "NumeroDocumentoT", True))
        Me.NumeroDocumentoTTextBox.Location = New System.Drawing.Point(113, 9)
        Me.NumeroDocumentoTTextBox.Name = "NumeroDocumentoTTextBox"
        Me.NumeroDocumentoTTextBox.Size = New System.Drawing.Size(144, 21)
        Me.NumeroDocumentoTTextBox.TabIndex = 62
        '
        'uiPRighe
        '
        Me.uiPRighe.CaptionVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.uiPRighe.InnerContainer = Me.uiPRigheContainer
        Me.uiPRighe.Location = New System.Drawing.Point(0, 0)
        Me.uiPRighe.Name = "uiPRighe"
        Me.uiPRighe.Size = New System.Drawing.Size(936, 472)
        Me.uiPRighe.TabIndex = 1
        Me.uiPRighe.Text = "Righe"
        '
        'uiPRigheContainer
        '
        Me.uiPRigheContainer.Controls.Add(Me.GridEXRigheDocumento)
        Me.uiPRigheContainer.Location = New System.Drawing.Point(1, 1)
        Me.uiPRigheContainer.Name = "uiPRigheContainer"
        Me.uiPRigheContainer.Size = New System.Drawing.Size(934, 471)
        Me.uiPRigheContainer.TabIndex = 0
        '
        'GridEXRigheDocumento
        '
        Me.GridEXRigheDocumento.AllowDelete = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.cmdViewManager.SetContextMenu(Me.GridEXRigheDocumento, Me.UiContextMenu1)
        Me.GridEXRigheDocumento.DataSource = Me.DocumentoDBindingSource
        GridEXRigheDocumento_DesignTimeLayout.LayoutString = resources.GetString("GridEXRigheDocumento_DesignTimeLayout.LayoutString")
        Me.GridEXRigheDocumento.DesignTimeLayout = GridEXRigheDocumento_DesignTimeLayout
        Me.GridEXRigheDocumento.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridEXRigheDocumento.FilterMode = Janus.Windows.GridEX.FilterMode.Automatic
        Me.GridEXRigheDocumento.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridEXRigheDocumento.GroupByBoxVisible = False
        Me.GridEXRigheDocumento.Location = New System.Drawing.Point(0, 0)
        Me.GridEXRigheDocumento.Name = "GridEXRigheDocumento"
        Me.GridEXRigheDocumento.RecordNavigator = True
        Me.GridEXRigheDocumento.RowHeaders = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.GridEXRigheDocumento.Size = New System.Drawing.Size(934, 471)
        Me.GridEXRigheDocumento.TabIndex = 0
        '
        'uiPNoteOrdine
        '
        Me.uiPNoteOrdine.CaptionVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.uiPNoteOrdine.InnerContainer = Me.uiPNoteOrdineContainer
        Me.uiPNoteOrdine.Location = New System.Drawing.Point(0, 0)
        Me.uiPNoteOrdine.Name = "uiPNoteOrdine"
        Me.uiPNoteOrdine.Size = New System.Drawing.Size(936, 472)
        Me.uiPNoteOrdine.TabIndex = 2
        Me.uiPNoteOrdine.Text = "Note"
        '
        'uiPNoteOrdineContainer
        '
        Me.uiPNoteOrdineContainer.Controls.Add(Me.GridEXExport)
        Me.uiPNoteOrdineContainer.Controls.Add(NoteMagazzinoLabel)
        Me.uiPNoteOrdineContainer.Controls.Add(Me.NoteMagazzinoTextBox)
        Me.uiPNoteOrdineContainer.Controls.Add(NoteSedeLabel)
        Me.uiPNoteOrdineContainer.Controls.Add(Me.NoteSedeTextBox)
        Me.uiPNoteOrdineContainer.Location = New System.Drawing.Point(1, 1)
        Me.uiPNoteOrdineContainer.Name = "uiPNoteOrdineContainer"
        Me.uiPNoteOrdineContainer.Size = New System.Drawing.Size(934, 471)
        Me.uiPNoteOrdineContainer.TabIndex = 0
        '
        'GridEXExport
        '
        Me.GridEXExport.Location = New System.Drawing.Point(733, 40)
        Me.GridEXExport.Name = "GridEXExport"
        Me.GridEXExport.Size = New System.Drawing.Size(87, 77)
        Me.GridEXExport.TabIndex = 8
        Me.GridEXExport.Visible = False
        '
        'NoteMagazzinoTextBox
        '
        Me.NoteMagazzinoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DocumentoTBindingSource, "NoteMagazzino", True))
        Me.NoteMagazzinoTextBox.Location = New System.Drawing.Point(101, 123)
        Me.NoteMagazzinoTextBox.Multiline = True
        Me.NoteMagazzinoTextBox.Name = "NoteMagazzinoTextBox"
        Me.NoteMagazzinoTextBox.Size = New System.Drawing.Size(609, 111)
        Me.NoteMagazzinoTextBox.TabIndex = 7
        '
        'NoteSedeTextBox
        '
        Me.NoteSedeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DocumentoTBindingSource, "NoteSede", True))
        Me.NoteSedeTextBox.Location = New System.Drawing.Point(101, 5)
        Me.NoteSedeTextBox.Multiline = True
        Me.NoteSedeTextBox.Name = "NoteSedeTextBox"
        Me.NoteSedeTextBox.Size = New System.Drawing.Size(609, 112)
        Me.NoteSedeTextBox.TabIndex = 5
        '
        'uiPanelFloatArticolo
        '
        Me.uiPanelFloatArticolo.AutoHide = True
        Me.uiPanelFloatArticolo.AutoHideButtonVisible = Janus.Windows.UI.InheritableBoolean.[True]
        Me.uiPanelFloatArticolo.CloseButtonVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.uiPanelFloatArticolo.FloatingLocation = New System.Drawing.Point(-36, 395)
        Me.uiPanelFloatArticolo.FloatingSize = New System.Drawing.Size(575, 150)
        Me.uiPanelFloatArticolo.InnerAreaStyle = Janus.Windows.UI.Dock.PanelInnerAreaStyle.Normal
        Me.uiPanelFloatArticolo.InnerContainer = Me.uiPanel0Container
        Me.uiPanelFloatArticolo.Location = New System.Drawing.Point(3, 31)
        Me.uiPanelFloatArticolo.Name = "uiPanelFloatArticolo"
        Me.uiPanelFloatArticolo.Size = New System.Drawing.Size(222, 150)
        Me.uiPanelFloatArticolo.TabIndex = 4
        Me.uiPanelFloatArticolo.Text = "Foto Articolo"
        '
        'uiPanel0Container
        '
        Me.uiPanel0Container.Controls.Add(Me.pbArticolo)
        Me.uiPanel0Container.Location = New System.Drawing.Point(1, 23)
        Me.uiPanel0Container.Name = "uiPanel0Container"
        Me.uiPanel0Container.Size = New System.Drawing.Size(220, 122)
        Me.uiPanel0Container.TabIndex = 0
        '
        'pbArticolo
        '
        Me.pbArticolo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pbArticolo.Image = Global.My.Resources.Resources.appearance1
        Me.pbArticolo.Location = New System.Drawing.Point(0, 0)
        Me.pbArticolo.Name = "pbArticolo"
        Me.pbArticolo.Size = New System.Drawing.Size(220, 122)
        Me.pbArticolo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbArticolo.TabIndex = 1
        Me.pbArticolo.TabStop = False
        '
        'uiPanel0
        '
        Me.uiPanel0.Location = New System.Drawing.Point(3, 3)
        Me.uiPanel0.Name = "uiPanel0"
        Me.uiPanel0.Size = New System.Drawing.Size(200, 256)
        Me.uiPanel0.TabIndex = 4
        Me.uiPanel0.Text = "Panel 0"
        '
        'uiPanelFloatGiacenza
        '
        Me.uiPanelFloatGiacenza.AutoHide = True
        Me.uiPanelFloatGiacenza.AutoHideButtonVisible = Janus.Windows.UI.InheritableBoolean.[True]
        Me.uiPanelFloatGiacenza.InnerContainer = Me.uiPanelFloatGiacenzaContainer
        Me.uiPanelFloatGiacenza.Location = New System.Drawing.Point(3, 49)
        Me.uiPanelFloatGiacenza.Name = "uiPanelFloatGiacenza"
        Me.uiPanelFloatGiacenza.Size = New System.Drawing.Size(912, 200)
        Me.uiPanelFloatGiacenza.TabIndex = 4
        Me.uiPanelFloatGiacenza.Text = "Giacenza Articolo"
        '
        'uiPanelFloatGiacenzaContainer
        '
        Me.uiPanelFloatGiacenzaContainer.Controls.Add(Me.GridGiacArticolo)
        Me.uiPanelFloatGiacenzaContainer.Location = New System.Drawing.Point(1, 23)
        Me.uiPanelFloatGiacenzaContainer.Name = "uiPanelFloatGiacenzaContainer"
        Me.uiPanelFloatGiacenzaContainer.Size = New System.Drawing.Size(910, 172)
        Me.uiPanelFloatGiacenzaContainer.TabIndex = 0
        '
        'GridGiacArticolo
        '
        Me.GridGiacArticolo.DataSource = Me.Ar_DisponibilitaBindingSource
        GridGiacArticolo_DesignTimeLayout.LayoutString = resources.GetString("GridGiacArticolo_DesignTimeLayout.LayoutString")
        Me.GridGiacArticolo.DesignTimeLayout = GridGiacArticolo_DesignTimeLayout
        Me.GridGiacArticolo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridGiacArticolo.GroupByBoxVisible = False
        Me.GridGiacArticolo.Location = New System.Drawing.Point(0, 0)
        Me.GridGiacArticolo.Name = "GridGiacArticolo"
        Me.GridGiacArticolo.Size = New System.Drawing.Size(910, 172)
        Me.GridGiacArticolo.TabIndex = 0
        '
        'Ar_DisponibilitaBindingSource
        '
        Me.Ar_DisponibilitaBindingSource.DataMember = "Ar_Disponibilita"
        Me.Ar_DisponibilitaBindingSource.DataSource = Me.ContactNetDS
        '
        'uiPanelFloatDocumentiInevasi
        '
        Me.uiPanelFloatDocumentiInevasi.AutoHide = True
        Me.uiPanelFloatDocumentiInevasi.AutoHideButtonVisible = Janus.Windows.UI.InheritableBoolean.[True]
        Me.uiPanelFloatDocumentiInevasi.InnerContainer = Me.uiPanelFloatDocumentiInevasiContainer
        Me.uiPanelFloatDocumentiInevasi.Location = New System.Drawing.Point(3, 340)
        Me.uiPanelFloatDocumentiInevasi.Name = "uiPanelFloatDocumentiInevasi"
        Me.uiPanelFloatDocumentiInevasi.Size = New System.Drawing.Size(936, 200)
        Me.uiPanelFloatDocumentiInevasi.TabIndex = 4
        Me.uiPanelFloatDocumentiInevasi.Text = "Documenti non evasi"
        '
        'uiPanelFloatDocumentiInevasiContainer
        '
        Me.uiPanelFloatDocumentiInevasiContainer.Controls.Add(Me.GridEXDocAperti)
        Me.uiPanelFloatDocumentiInevasiContainer.Location = New System.Drawing.Point(1, 27)
        Me.uiPanelFloatDocumentiInevasiContainer.Name = "uiPanelFloatDocumentiInevasiContainer"
        Me.uiPanelFloatDocumentiInevasiContainer.Size = New System.Drawing.Size(934, 172)
        Me.uiPanelFloatDocumentiInevasiContainer.TabIndex = 0
        '
        'GridEXDocAperti
        '
        Me.GridEXDocAperti.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.[False]
        Me.cmdViewManager.SetContextMenu(Me.GridEXDocAperti, Me.UiContextMenu2)
        Me.GridEXDocAperti.DataSource = Me.DocumentoDBindingSource
        Me.GridEXDocAperti.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridEXDocAperti.FilterMode = Janus.Windows.GridEX.FilterMode.Automatic
        Me.GridEXDocAperti.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.GridEXDocAperti.GroupByBoxVisible = False
        GridEXDocAperti_Layout_0.Key = "ordini"
        GridEXDocAperti_Layout_0.LayoutString = resources.GetString("GridEXDocAperti_Layout_0.LayoutString")
        GridEXDocAperti_Layout_1.DataSource = Me.DocumentoDBindingSource
        GridEXDocAperti_Layout_1.IsCurrentLayout = True
        GridEXDocAperti_Layout_1.Key = "documenti"
        GridEXDocAperti_Layout_1.LayoutString = resources.GetString("GridEXDocAperti_Layout_1.LayoutString")
        Me.GridEXDocAperti.Layouts.AddRange(New Janus.Windows.GridEX.GridEXLayout() {GridEXDocAperti_Layout_0, GridEXDocAperti_Layout_1})
        Me.GridEXDocAperti.Location = New System.Drawing.Point(0, 0)
        Me.GridEXDocAperti.Name = "GridEXDocAperti"
        Me.GridEXDocAperti.RecordNavigator = True
        Me.GridEXDocAperti.RowHeaders = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.GridEXDocAperti.Size = New System.Drawing.Size(934, 172)
        Me.GridEXDocAperti.TabIndex = 0
        '
        'uiPanelFloatListino
        '
        Me.uiPanelFloatListino.AutoHide = True
        Me.uiPanelFloatListino.AutoHideButtonVisible = Janus.Windows.UI.InheritableBoolean.[True]
        Me.uiPanelFloatListino.InnerContainer = Me.uiPanelFloatListinoContainer
        Me.uiPanelFloatListino.Location = New System.Drawing.Point(3, 340)
        Me.uiPanelFloatListino.Name = "uiPanelFloatListino"
        Me.uiPanelFloatListino.Size = New System.Drawing.Size(936, 200)
        Me.uiPanelFloatListino.TabIndex = 4
        Me.uiPanelFloatListino.Text = "Listino articoli"
        '
        'uiPanelFloatListinoContainer
        '
        Me.uiPanelFloatListinoContainer.Controls.Add(Me.GridEXListino)
        Me.uiPanelFloatListinoContainer.Location = New System.Drawing.Point(1, 27)
        Me.uiPanelFloatListinoContainer.Name = "uiPanelFloatListinoContainer"
        Me.uiPanelFloatListinoContainer.Size = New System.Drawing.Size(934, 172)
        Me.uiPanelFloatListinoContainer.TabIndex = 0
        '
        'GridEXListino
        '
        Me.GridEXListino.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.[False]
        Me.GridEXListino.DefaultFilterRowComparison = Janus.Windows.GridEX.FilterConditionOperator.Contains
        Me.GridEXListino.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridEXListino.FilterMode = Janus.Windows.GridEX.FilterMode.Automatic
        Me.GridEXListino.FilterRowButtonStyle = Janus.Windows.GridEX.FilterRowButtonStyle.ButtonsWithVisualStyle
        Me.GridEXListino.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.GridEXListino.GroupByBoxVisible = False
        GridEXListino_Layout_0.Key = "Listino"
        GridEXListino_Layout_0.LayoutString = resources.GetString("GridEXListino_Layout_0.LayoutString")
        GridEXListino_Layout_1.IsCurrentLayout = True
        GridEXListino_Layout_1.Key = "Articoli"
        GridEXListino_Layout_1.LayoutString = resources.GetString("GridEXListino_Layout_1.LayoutString")
        Me.GridEXListino.Layouts.AddRange(New Janus.Windows.GridEX.GridEXLayout() {GridEXListino_Layout_0, GridEXListino_Layout_1})
        Me.GridEXListino.Location = New System.Drawing.Point(0, 0)
        Me.GridEXListino.Name = "GridEXListino"
        Me.GridEXListino.Size = New System.Drawing.Size(934, 172)
        Me.GridEXListino.TabIndex = 1
        '
        'GridEXExporter1
        '
        Me.GridEXExporter1.GridEX = Me.GridEXExport
        '
        'cmdSalva
        '
        Me.cmdSalva.Key = "cmdSalva"
        Me.cmdSalva.Name = "cmdSalva"
        Me.cmdSalva.Shortcut = System.Windows.Forms.Shortcut.F2
        Me.cmdSalva.Text = "(F2) Salva"
        '
        'cmdSalvaChiudi
        '
        Me.cmdSalvaChiudi.Key = "cmdSalvaChiudi"
        Me.cmdSalvaChiudi.Name = "cmdSalvaChiudi"
        Me.cmdSalvaChiudi.Text = "(F3) Salva e Chiudi"
        '
        'cmdPropaga
        '
        Me.cmdPropaga.Key = "cmdPropaga"
        Me.cmdPropaga.Name = "cmdPropaga"
        Me.cmdPropaga.Text = "Propaga"
        Me.cmdPropaga.Visible = Janus.Windows.UI.InheritableBoolean.[False]
        '
        'cmdChiudi
        '
        Me.cmdChiudi.Key = "cmdChiudi"
        Me.cmdChiudi.Name = "cmdChiudi"
        Me.cmdChiudi.Text = "Chiudi"
        '
        'cmdEsporta
        '
        Me.cmdEsporta.Key = "cmdEsporta"
        Me.cmdEsporta.Name = "cmdEsporta"
        Me.cmdEsporta.Text = "Excel"
        '
        'cmdEditFattura
        '
        Me.cmdEditFattura.Key = "cmdEditFattura"
        Me.cmdEditFattura.Name = "cmdEditFattura"
        Me.cmdEditFattura.Text = "Fatturazione"
        '
        'cmdEvadiDocumento
        '
        Me.cmdEvadiDocumento.Key = "cmdEvadiDocumento"
        Me.cmdEvadiDocumento.Name = "cmdEvadiDocumento"
        Me.cmdEvadiDocumento.Text = "Evadi intero documento"
        '
        'UiContextMenu1
        '
        Me.UiContextMenu1.CommandManager = Me.cmdViewManager
        Me.UiContextMenu1.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.cmdEditFattura1, Me.cmdRicalcolaValori1, Me.cmdRicalcolaQtaFattura1})
        Me.UiContextMenu1.Key = "ContextMenu1"
        '
        'cmdEditFattura1
        '
        Me.cmdEditFattura1.Key = "cmdEditFattura"
        Me.cmdEditFattura1.Name = "cmdEditFattura1"
        '
        'cmdRicalcolaValori1
        '
        Me.cmdRicalcolaValori1.Key = "cmdRicalcolaValori"
        Me.cmdRicalcolaValori1.Name = "cmdRicalcolaValori1"
        '
        'cmdRicalcolaQtaFattura1
        '
        Me.cmdRicalcolaQtaFattura1.Key = "cmdRicalcolaQtaFattura"
        Me.cmdRicalcolaQtaFattura1.Name = "cmdRicalcolaQtaFattura1"
        '
        'UiContextMenu2
        '
        Me.UiContextMenu2.CommandManager = Me.cmdViewManager
        Me.UiContextMenu2.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.cmdEvadiDocumento1})
        Me.UiContextMenu2.Key = "ContextMenu2"
        '
        'cmdEvadiDocumento1
        '
        Me.cmdEvadiDocumento1.Key = "cmdEvadiDocumento"
        Me.cmdEvadiDocumento1.Name = "cmdEvadiDocumento1"
        '
        'cmdSalva1
        '
        Me.cmdSalva1.Key = "cmdSalva"
        Me.cmdSalva1.Name = "cmdSalva1"
        '
        'cmdSalvaChiudi1
        '
        Me.cmdSalvaChiudi1.Key = "cmdSalvaChiudi"
        Me.cmdSalvaChiudi1.Name = "cmdSalvaChiudi1"
        '
        'cmdPropaga1
        '
        Me.cmdPropaga1.Key = "cmdPropaga"
        Me.cmdPropaga1.Name = "cmdPropaga1"
        '
        'AnagraficaTableAdapter
        '
        Me.AnagraficaTableAdapter.ClearBeforeFill = True
        '
        'Ar_DisponibilitaTableAdapter
        '
        Me.Ar_DisponibilitaTableAdapter.ClearBeforeFill = True
        '
        'DocumentoTTableAdapter
        '
        Me.DocumentoTTableAdapter.ClearBeforeFill = True
        '
        'DocumentoDTableAdapter
        '
        Me.DocumentoDTableAdapter.ClearBeforeFill = True
        '
        'OrdineDTableAdapter
        '
        Me.OrdineDTableAdapter.ClearBeforeFill = True
        '
        'cmdRicalcolaValori
        '
        Me.cmdRicalcolaValori.Key = "cmdRicalcolaValori"
        Me.cmdRicalcolaValori.Name = "cmdRicalcolaValori"
        Me.cmdRicalcolaValori.Text = "RicalcolaValori"
        '
        'cmdRicalcolaQtaFattura
        '
        Me.cmdRicalcolaQtaFattura.Key = "cmdRicalcolaQtaFattura"
        Me.cmdRicalcolaQtaFattura.Name = "cmdRicalcolaQtaFattura"
        Me.cmdRicalcolaQtaFattura.Text = "Ricalcola qta fattura"
        '
        'uiPanelFloatTotali
        '
        Me.uiPanelFloatTotali.AutoHide = True
        Me.uiPanelFloatTotali.AutoHideButtonVisible = Janus.Windows.UI.InheritableBoolean.[True]
        Me.uiPanelFloatTotali.InnerContainer = Me.uiPanelFloatTotaliContainer
        Me.uiPanelFloatTotali.Location = New System.Drawing.Point(3, 340)
        Me.uiPanelFloatTotali.Name = "uiPanelFloatTotali"
        Me.uiPanelFloatTotali.Size = New System.Drawing.Size(936, 200)
        Me.uiPanelFloatTotali.TabIndex = 4
        Me.uiPanelFloatTotali.Text = "Totali"
        '
        'uiPanelFloatTotaliContainer
        '
        Me.uiPanelFloatTotaliContainer.Controls.Add(Me.TotaleAccessori)
        Me.uiPanelFloatTotaliContainer.Controls.Add(Me.TotaleAbbigliamento)
        Me.uiPanelFloatTotaliContainer.Controls.Add(Me.TotalePaia)
        Me.uiPanelFloatTotaliContainer.Controls.Add(Me.TotalehPaia)
        Me.uiPanelFloatTotaliContainer.Controls.Add(Label9)
        Me.uiPanelFloatTotaliContainer.Controls.Add(Label10)
        Me.uiPanelFloatTotaliContainer.Controls.Add(Label11)
        Me.uiPanelFloatTotaliContainer.Controls.Add(Label12)
        Me.uiPanelFloatTotaliContainer.Location = New System.Drawing.Point(1, 27)
        Me.uiPanelFloatTotaliContainer.Name = "uiPanelFloatTotaliContainer"
        Me.uiPanelFloatTotaliContainer.Size = New System.Drawing.Size(934, 172)
        Me.uiPanelFloatTotaliContainer.TabIndex = 0
        '
        'TotaleAccessori
        '
        Me.TotaleAccessori.Location = New System.Drawing.Point(113, 109)
        Me.TotaleAccessori.Name = "TotaleAccessori"
        Me.TotaleAccessori.Size = New System.Drawing.Size(100, 20)
        Me.TotaleAccessori.TabIndex = 134
        Me.TotaleAccessori.Text = "0,00"
        Me.TotaleAccessori.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'TotaleAbbigliamento
        '
        Me.TotaleAbbigliamento.Location = New System.Drawing.Point(113, 82)
        Me.TotaleAbbigliamento.Name = "TotaleAbbigliamento"
        Me.TotaleAbbigliamento.Size = New System.Drawing.Size(100, 20)
        Me.TotaleAbbigliamento.TabIndex = 133
        Me.TotaleAbbigliamento.Text = "0,00"
        Me.TotaleAbbigliamento.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'TotalePaia
        '
        Me.TotalePaia.Location = New System.Drawing.Point(113, 53)
        Me.TotalePaia.Name = "TotalePaia"
        Me.TotalePaia.Size = New System.Drawing.Size(100, 20)
        Me.TotalePaia.TabIndex = 132
        Me.TotalePaia.Text = "0,00"
        Me.TotalePaia.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'TotalehPaia
        '
        Me.TotalehPaia.Location = New System.Drawing.Point(113, 24)
        Me.TotalehPaia.Name = "TotalehPaia"
        Me.TotalehPaia.Size = New System.Drawing.Size(100, 20)
        Me.TotalehPaia.TabIndex = 131
        Me.TotalehPaia.Text = "0,00"
        Me.TotalehPaia.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'viewDocumento
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.Controls.Add(Me.uiPmain)
        Me.Name = "viewDocumento"
        Me.Size = New System.Drawing.Size(942, 561)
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
        CType(Me.DocumentoDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ContactNetDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uiPmain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPmain.ResumeLayout(False)
        CType(Me.uiPanelOrdineArticolo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanelOrdineArticolo.ResumeLayout(False)
        CType(Me.uiOrdine, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiOrdine.ResumeLayout(False)
        CType(Me.uiPTestata, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPTestata.ResumeLayout(False)
        Me.uiPTestataContainer.ResumeLayout(False)
        Me.uiPTestataContainer.PerformLayout()
        CType(Me.DocumentoTBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AnagraficaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mccSpedizione, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uiPRighe, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPRighe.ResumeLayout(False)
        Me.uiPRigheContainer.ResumeLayout(False)
        CType(Me.GridEXRigheDocumento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uiPNoteOrdine, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPNoteOrdine.ResumeLayout(False)
        Me.uiPNoteOrdineContainer.ResumeLayout(False)
        Me.uiPNoteOrdineContainer.PerformLayout()
        CType(Me.GridEXExport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uiPanelFloatArticolo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanelFloatArticolo.ResumeLayout(False)
        Me.uiPanel0Container.ResumeLayout(False)
        CType(Me.pbArticolo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uiPanel0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uiPanelFloatGiacenza, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanelFloatGiacenza.ResumeLayout(False)
        Me.uiPanelFloatGiacenzaContainer.ResumeLayout(False)
        CType(Me.GridGiacArticolo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ar_DisponibilitaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uiPanelFloatDocumentiInevasi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanelFloatDocumentiInevasi.ResumeLayout(False)
        Me.uiPanelFloatDocumentiInevasiContainer.ResumeLayout(False)
        CType(Me.GridEXDocAperti, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uiPanelFloatListino, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanelFloatListino.ResumeLayout(False)
        Me.uiPanelFloatListinoContainer.ResumeLayout(False)
        CType(Me.GridEXListino, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiContextMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiContextMenu2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uiPanelFloatTotali, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanelFloatTotali.ResumeLayout(False)
        Me.uiPanelFloatTotaliContainer.ResumeLayout(False)
        Me.uiPanelFloatTotaliContainer.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
