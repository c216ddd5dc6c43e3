Namespace ContactNet
Partial Class viewOrdine
    Inherits viewBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim CodiceLabel As System.Windows.Forms.Label
        Dim CodiceSconto1Label As System.Windows.Forms.Label
        Dim IDListinoLabel As System.Windows.Forms.Label
        Dim TotalePezziLabel As System.Windows.Forms.Label
        Dim TotaleValoreLordoLabel As System.Windows.Forms.Label
        Dim TotaleValoreNettoLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim AnnoStagioneLabel As System.Windows.Forms.Label
        Dim NumeroOrdineTLabel As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim AgenteLabel As System.Windows.Forms.Label
        Dim StatoOrdineLabel As System.Windows.Forms.Label
        Dim DataConsegnaLabel As System.Windows.Forms.Label
        Dim DataLabel As System.Windows.Forms.Label
        Dim CorriereLabel As System.Windows.Forms.Label
        Dim CausaleLabel As System.Windows.Forms.Label
        Dim PagamentoLabel As System.Windows.Forms.Label
        Dim ProfiloLabel As System.Windows.Forms.Label
        Dim RagioneSocialeLabel As System.Windows.Forms.Label
        Dim NoteMagazzinoLabel As System.Windows.Forms.Label
        Dim NoteSedeLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(viewOrdine))
        Dim mccSpedizione_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim GridEXRigheOrdine_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim GridEXListino_Layout_0 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim GridEXListino_Layout_1 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim GridGiacArticolo_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Me.uiPmain = New Janus.Windows.UI.Dock.UIPanelGroup()
        Me.uiPanelOrdineArticolo = New Janus.Windows.UI.Dock.UIPanelGroup()
        Me.uiOrdine = New Janus.Windows.UI.Dock.UIPanelGroup()
        Me.uiPTestata = New Janus.Windows.UI.Dock.UIPanel()
        Me.uiPTestataContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer()
        Me.cmbAgente = New System.Windows.Forms.ComboBox()
        Me.OrdineTBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ContactNetDS = New ContactNet.ContactNetDS()
        Me.cmbStatoOrdine = New System.Windows.Forms.ComboBox()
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
        Me.cmbConsegnaGiorno = New System.Windows.Forms.ComboBox()
        Me.cmbConsegnaMese = New System.Windows.Forms.ComboBox()
        Me.cmbConsegnaAnno = New System.Windows.Forms.ComboBox()
        Me.uiCheckResa = New Janus.Windows.EditControls.UICheckBox()
        Me.mccSpedizione = New Janus.Windows.GridEX.EditControls.MultiColumnCombo()
        Me.DataDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.CorriereTextBox = New System.Windows.Forms.TextBox()
        Me.CausaleTextBox = New System.Windows.Forms.TextBox()
        Me.RagioneSocialeTextBox = New System.Windows.Forms.TextBox()
        Me.AnnoStagioneEditBox = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.cmbListino = New System.Windows.Forms.ComboBox()
        Me.NumeroOrdineTTextBox = New System.Windows.Forms.TextBox()
        Me.uiPRighe = New Janus.Windows.UI.Dock.UIPanel()
        Me.uiPRigheContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer()
        Me.GridEXRigheOrdine = New Janus.Windows.GridEX.GridEX()
        Me.OrdineDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.uiPNoteOrdine = New Janus.Windows.UI.Dock.UIPanel()
        Me.uiPNoteOrdineContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer()
        Me.NoteMagazzinoTextBox = New System.Windows.Forms.TextBox()
        Me.NoteSedeTextBox = New System.Windows.Forms.TextBox()
        Me.uiPListino = New Janus.Windows.UI.Dock.UIPanel()
        Me.uiPListinoContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer()
        Me.GridEXListino = New Janus.Windows.GridEX.GridEX()
        Me.uiPanelFloatArticolo = New Janus.Windows.UI.Dock.UIPanel()
        Me.uiPanel0Container = New Janus.Windows.UI.Dock.UIPanelInnerContainer()
        Me.pbArticolo = New System.Windows.Forms.PictureBox()
        Me.uiPanel0 = New Janus.Windows.UI.Dock.UIPanel()
        Me.uiPanelFloatGiacenza = New Janus.Windows.UI.Dock.UIPanel()
        Me.uiPanelFloatGiacenzaContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer()
        Me.GridGiacArticolo = New Janus.Windows.GridEX.GridEX()
        Me.Ar_DisponibilitaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridEXExporter1 = New Janus.Windows.GridEX.Export.GridEXExporter(Me.components)
        Me.cmdSalva = New Janus.Windows.UI.CommandBars.UICommand("cmdSalva")
        Me.cmdSalvaChiudi = New Janus.Windows.UI.CommandBars.UICommand("cmdSalvaChiudi")
        Me.cmdPropaga = New Janus.Windows.UI.CommandBars.UICommand("cmdPropaga")
        Me.cmdChiudi = New Janus.Windows.UI.CommandBars.UICommand("cmdChiudi")
        Me.cmdEsporta = New Janus.Windows.UI.CommandBars.UICommand("cmdEsporta")
        Me.cmdSalva1 = New Janus.Windows.UI.CommandBars.UICommand("cmdSalva")
        Me.cmdSalvaChiudi1 = New Janus.Windows.UI.CommandBars.UICommand("cmdSalvaChiudi")
        Me.cmdPropaga1 = New Janus.Windows.UI.CommandBars.UICommand("cmdPropaga")
        Me.OrdineTTableAdapter = New ContactNet.ContactNetDSTableAdapters.OrdineTTableAdapter()
        Me.AnagraficaTableAdapter = New ContactNet.ContactNetDSTableAdapters.AnagraficaTableAdapter()
        Me.OrdineDTableAdapter = New ContactNet.ContactNetDSTableAdapters.OrdineDTableAdapter()
        Me.Ar_DisponibilitaTableAdapter = New ContactNet.ContactNetDSTableAdapters.Ar_DisponibilitaTableAdapter()
        Label1 = New System.Windows.Forms.Label()
        CodiceSconto1Label = New System.Windows.Forms.Label()
        TotaleValoreNettoLabel = New System.Windows.Forms.Label()
        TotaleValoreLordoLabel = New System.Windows.Forms.Label()
        TotalePezziLabel = New System.Windows.Forms.Label()
        IDListinoLabel = New System.Windows.Forms.Label()
        AnnoStagioneLabel = New System.Windows.Forms.Label()
        NumeroOrdineTLabel = New System.Windows.Forms.Label()
        CodiceLabel = New System.Windows.Forms.Label()
        CorriereLabel = New System.Windows.Forms.Label()
        CausaleLabel = New System.Windows.Forms.Label()
        PagamentoLabel = New System.Windows.Forms.Label()
        ProfiloLabel = New System.Windows.Forms.Label()
        RagioneSocialeLabel = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        AgenteLabel = New System.Windows.Forms.Label()
        StatoOrdineLabel = New System.Windows.Forms.Label()
        DataConsegnaLabel = New System.Windows.Forms.Label()
        DataLabel = New System.Windows.Forms.Label()
        NoteMagazzinoLabel = New System.Windows.Forms.Label()
        NoteSedeLabel = New System.Windows.Forms.Label()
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
        Me.uiPTestataContainer.SuspendLayout()
        CType(Me.OrdineTBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ContactNetDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AnagraficaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mccSpedizione, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uiPRighe, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPRighe.SuspendLayout()
        Me.uiPRigheContainer.SuspendLayout()
        CType(Me.GridEXRigheOrdine, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrdineDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uiPNoteOrdine, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPNoteOrdine.SuspendLayout()
        Me.uiPNoteOrdineContainer.SuspendLayout()
        CType(Me.uiPListino, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPListino.SuspendLayout()
        Me.uiPListinoContainer.SuspendLayout()
        CType(Me.GridEXListino, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.SuspendLayout()
        '
        'cmdViewManager
        '
        Me.cmdViewManager.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.cmdSalva, Me.cmdSalvaChiudi, Me.cmdPropaga, Me.cmdChiudi, Me.cmdEsporta})
        '
        'UiPanelManager1
        '
        Me.UiPanelManager1.DefaultPanelSettings.ActiveCaptionMode = Janus.Windows.UI.Dock.ActiveCaptionMode.All
        Me.UiPanelManager1.DefaultPanelSettings.AutoHideButtonVisible = False
        Me.UiPanelManager1.DefaultPanelSettings.CaptionDoubleClickAction = Janus.Windows.UI.Dock.CaptionDoubleClickAction.None
        Me.UiPanelManager1.DefaultPanelSettings.CaptionStyle = Janus.Windows.UI.Dock.PanelCaptionStyle.VisualStudio2005
        Me.UiPanelManager1.DefaultPanelSettings.CloseButtonVisible = False
        Me.UiPanelManager1.DefaultPanelSettings.InnerAreaStyle = Janus.Windows.UI.Dock.PanelInnerAreaStyle.None
        Me.UiPanelManager1.LayoutStream = CType(resources.GetObject("UiPanelManager1.LayoutStream"), System.IO.Stream)
        Me.uiPanelFloatArticolo.Id = New System.Guid("d54a4085-1cec-489d-8d29-70935671a33f")
        Me.UiPanelManager1.Panels.Add(Me.uiPanelFloatArticolo)
        Me.uiPanelFloatGiacenza.Id = New System.Guid("4cab64d6-2a3c-4153-b209-c976e5cec643")
        Me.UiPanelManager1.Panels.Add(Me.uiPanelFloatGiacenza)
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
        Me.uiPListino.Id = New System.Guid("b2899428-8494-4313-8fae-065e1557631e")
        Me.uiPmain.Panels.Add(Me.uiPListino)
        Me.UiPanelManager1.Panels.Add(Me.uiPmain)
        '
        'Design Time Panel Info:
        '
        Me.UiPanelManager1.BeginPanelInfo()
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("d54a4085-1cec-489d-8d29-70935671a33f"), Janus.Windows.UI.Dock.PanelDockStyle.Right, New System.Drawing.Size(222, 519), True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("a8b8c0f8-ca51-4e6b-a31e-e6189f73c01a"), Janus.Windows.UI.Dock.PanelGroupStyle.HorizontalTiles, Janus.Windows.UI.Dock.PanelDockStyle.Fill, True, New System.Drawing.Size(912, 501), True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("6a406382-f30f-4861-adcb-01186ade2dff"), New System.Guid("a8b8c0f8-ca51-4e6b-a31e-e6189f73c01a"), Janus.Windows.UI.Dock.PanelGroupStyle.Tab, True, 289, True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("0fffe897-bb06-42bb-9f58-1686fa3413a6"), New System.Guid("6a406382-f30f-4861-adcb-01186ade2dff"), Janus.Windows.UI.Dock.PanelGroupStyle.Tab, True, 350, True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("6bc29ea8-0c07-480f-a24b-3ee49ee770bd"), New System.Guid("0fffe897-bb06-42bb-9f58-1686fa3413a6"), -1, True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("fb0f94b3-157c-4e0a-8b8b-53b858bf3097"), New System.Guid("0fffe897-bb06-42bb-9f58-1686fa3413a6"), -1, True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("771093cb-163f-4684-8368-67437c19cd04"), New System.Guid("0fffe897-bb06-42bb-9f58-1686fa3413a6"), -1, True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("b2899428-8494-4313-8fae-065e1557631e"), New System.Guid("a8b8c0f8-ca51-4e6b-a31e-e6189f73c01a"), 229, True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("4cab64d6-2a3c-4153-b209-c976e5cec643"), Janus.Windows.UI.Dock.PanelDockStyle.Right, New System.Drawing.Size(912, 200), True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("204e4a48-3cc7-4f2e-935a-9153d9e28eb6"), Janus.Windows.UI.Dock.PanelDockStyle.Left, New System.Drawing.Size(200, 519), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("23bb2275-ad49-4ab5-b50e-17bf0f23ee87"), New System.Drawing.Point(0, 0), New System.Drawing.Size(40, 40), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("a8b8c0f8-ca51-4e6b-a31e-e6189f73c01a"), Janus.Windows.UI.Dock.PanelGroupStyle.HorizontalTiles, True, New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("b2899428-8494-4313-8fae-065e1557631e"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("0fffe897-bb06-42bb-9f58-1686fa3413a6"), Janus.Windows.UI.Dock.PanelGroupStyle.Tab, True, New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("6bc29ea8-0c07-480f-a24b-3ee49ee770bd"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("fb0f94b3-157c-4e0a-8b8b-53b858bf3097"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("771093cb-163f-4684-8368-67437c19cd04"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("6a406382-f30f-4861-adcb-01186ade2dff"), Janus.Windows.UI.Dock.PanelGroupStyle.Tab, True, New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("dae789b0-8d39-4e7c-8b0a-52b60fbc9599"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("d54a4085-1cec-489d-8d29-70935671a33f"), New System.Drawing.Point(-36, 395), New System.Drawing.Size(575, 380), False)
        Me.UiPanelManager1.EndPanelInfo()
        '
        'TopRebar1
        '
        Me.TopRebar1.Size = New System.Drawing.Size(918, 28)
        '
        'LeftRebar1
        '
        Me.LeftRebar1.Location = New System.Drawing.Point(0, 28)
        Me.LeftRebar1.Size = New System.Drawing.Size(0, 525)
        '
        'BottomRebar1
        '
        Me.BottomRebar1.Location = New System.Drawing.Point(0, 553)
        Me.BottomRebar1.Size = New System.Drawing.Size(918, 0)
        '
        'RightRebar1
        '
        Me.RightRebar1.Location = New System.Drawing.Point(918, 28)
        Me.RightRebar1.Size = New System.Drawing.Size(0, 525)
        '
        'cmdViewMain
        '
        Me.cmdViewMain.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.cmdSalva1, Me.cmdSalvaChiudi1, Me.cmdPropaga1})
        Me.cmdViewMain.FloatingSize = New System.Drawing.Size(159, 22)
        Me.cmdViewMain.Size = New System.Drawing.Size(918, 28)
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.BackColor = System.Drawing.Color.Transparent
        Label1.Location = New System.Drawing.Point(5, 220)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(44, 13)
        Label1.TabIndex = 77
        Label1.Text = "Sc3 Sc4"
        '
        'CodiceSconto1Label
        '
        CodiceSconto1Label.AutoSize = True
        CodiceSconto1Label.BackColor = System.Drawing.Color.Transparent
        CodiceSconto1Label.Location = New System.Drawing.Point(5, 191)
        CodiceSconto1Label.Name = "CodiceSconto1Label"
        CodiceSconto1Label.Size = New System.Drawing.Size(44, 13)
        CodiceSconto1Label.TabIndex = 72
        CodiceSconto1Label.Text = "Sc1 Sc2"
        '
        'TotaleValoreNettoLabel
        '
        TotaleValoreNettoLabel.AutoSize = True
        TotaleValoreNettoLabel.BackColor = System.Drawing.Color.Transparent
        TotaleValoreNettoLabel.Location = New System.Drawing.Point(3, 157)
        TotaleValoreNettoLabel.Name = "TotaleValoreNettoLabel"
        TotaleValoreNettoLabel.Size = New System.Drawing.Size(104, 13)
        TotaleValoreNettoLabel.TabIndex = 70
        TotaleValoreNettoLabel.Text = "Totale Valore Netto:"
        '
        'TotaleValoreLordoLabel
        '
        TotaleValoreLordoLabel.AutoSize = True
        TotaleValoreLordoLabel.BackColor = System.Drawing.Color.Transparent
        TotaleValoreLordoLabel.Location = New System.Drawing.Point(3, 128)
        TotaleValoreLordoLabel.Name = "TotaleValoreLordoLabel"
        TotaleValoreLordoLabel.Size = New System.Drawing.Size(104, 13)
        TotaleValoreLordoLabel.TabIndex = 68
        TotaleValoreLordoLabel.Text = "Totale Valore Lordo:"
        '
        'TotalePezziLabel
        '
        TotalePezziLabel.AutoSize = True
        TotalePezziLabel.BackColor = System.Drawing.Color.Transparent
        TotalePezziLabel.Location = New System.Drawing.Point(3, 100)
        TotalePezziLabel.Name = "TotalePezziLabel"
        TotalePezziLabel.Size = New System.Drawing.Size(68, 13)
        TotalePezziLabel.TabIndex = 66
        TotalePezziLabel.Text = "Totale Pezzi:"
        '
        'IDListinoLabel
        '
        IDListinoLabel.AutoSize = True
        IDListinoLabel.BackColor = System.Drawing.Color.Transparent
        IDListinoLabel.Location = New System.Drawing.Point(3, 71)
        IDListinoLabel.Name = "IDListinoLabel"
        IDListinoLabel.Size = New System.Drawing.Size(52, 13)
        IDListinoLabel.TabIndex = 64
        IDListinoLabel.Text = "IDListino:"
        '
        'AnnoStagioneLabel
        '
        AnnoStagioneLabel.AutoSize = True
        AnnoStagioneLabel.BackColor = System.Drawing.Color.Transparent
        AnnoStagioneLabel.Location = New System.Drawing.Point(3, 42)
        AnnoStagioneLabel.Name = "AnnoStagioneLabel"
        AnnoStagioneLabel.Size = New System.Drawing.Size(81, 13)
        AnnoStagioneLabel.TabIndex = 63
        AnnoStagioneLabel.Text = "Anno Stagione:"
        '
        'NumeroOrdineTLabel
        '
        NumeroOrdineTLabel.AutoSize = True
        NumeroOrdineTLabel.BackColor = System.Drawing.Color.Transparent
        NumeroOrdineTLabel.Location = New System.Drawing.Point(3, 13)
        NumeroOrdineTLabel.Name = "NumeroOrdineTLabel"
        NumeroOrdineTLabel.Size = New System.Drawing.Size(92, 13)
        NumeroOrdineTLabel.TabIndex = 61
        NumeroOrdineTLabel.Text = "Numero Ordine T:"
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
        Label2.Location = New System.Drawing.Point(604, 128)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(35, 13)
        Label2.TabIndex = 98
        Label2.Text = "Sped:"
        '
        'AgenteLabel
        '
        AgenteLabel.AutoSize = True
        AgenteLabel.BackColor = System.Drawing.Color.Transparent
        AgenteLabel.Location = New System.Drawing.Point(604, 100)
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
        'DataConsegnaLabel
        '
        DataConsegnaLabel.AutoSize = True
        DataConsegnaLabel.BackColor = System.Drawing.Color.Transparent
        DataConsegnaLabel.Location = New System.Drawing.Point(604, 42)
        DataConsegnaLabel.Name = "DataConsegnaLabel"
        DataConsegnaLabel.Size = New System.Drawing.Size(59, 13)
        DataConsegnaLabel.TabIndex = 92
        DataConsegnaLabel.Text = "Consegna:"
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
        'uiPmain
        '
        Me.uiPmain.CaptionVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.uiPmain.Location = New System.Drawing.Point(3, 49)
        Me.uiPmain.Name = "uiPmain"
        Me.uiPmain.Size = New System.Drawing.Size(912, 501)
        Me.uiPmain.TabIndex = 8
        Me.uiPmain.Text = "Panel 0"
        '
        'uiPanelOrdineArticolo
        '
        Me.uiPanelOrdineArticolo.CaptionVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.uiPanelOrdineArticolo.GroupStyle = Janus.Windows.UI.Dock.PanelGroupStyle.Tab
        Me.uiPanelOrdineArticolo.Location = New System.Drawing.Point(0, 0)
        Me.uiPanelOrdineArticolo.Name = "uiPanelOrdineArticolo"
        Me.uiPanelOrdineArticolo.SelectedPanel = Me.uiOrdine
        Me.uiPanelOrdineArticolo.Size = New System.Drawing.Size(912, 278)
        Me.uiPanelOrdineArticolo.TabAlignment = Janus.Windows.UI.Dock.TabAlignment.Left
        Me.uiPanelOrdineArticolo.TabIndex = 4
        Me.uiPanelOrdineArticolo.Text = "Ordine"
        '
        'uiOrdine
        '
        Me.uiOrdine.CaptionVisible = Janus.Windows.UI.InheritableBoolean.[True]
        Me.uiOrdine.GroupStyle = Janus.Windows.UI.Dock.PanelGroupStyle.Tab
        Me.uiOrdine.Location = New System.Drawing.Point(0, 0)
        Me.uiOrdine.Name = "uiOrdine"
        Me.uiOrdine.SelectedPanel = Me.uiPRighe
        Me.uiOrdine.Size = New System.Drawing.Size(912, 278)
        Me.uiOrdine.TabIndex = 0
        Me.uiOrdine.Text = "Ordine"
        '
        'uiPTestata
        '
        Me.uiPTestata.CaptionVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.uiPTestata.InnerContainer = Me.uiPTestataContainer
        Me.uiPTestata.Location = New System.Drawing.Point(0, 0)
        Me.uiPTestata.Name = "uiPTestata"
        Me.uiPTestata.Size = New System.Drawing.Size(912, 259)
        Me.uiPTestata.TabIndex = 0
        Me.uiPTestata.Text = "Testata"
        '
        'uiPTestataContainer
        '
        Me.uiPTestataContainer.Controls.Add(Me.cmbAgente)
        Me.uiPTestataContainer.Controls.Add(Me.cmbStatoOrdine)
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
        Me.uiPTestataContainer.Controls.Add(Me.cmbConsegnaGiorno)
        Me.uiPTestataContainer.Controls.Add(Me.cmbConsegnaMese)
        Me.uiPTestataContainer.Controls.Add(Me.cmbConsegnaAnno)
        Me.uiPTestataContainer.Controls.Add(Me.uiCheckResa)
        Me.uiPTestataContainer.Controls.Add(Label2)
        Me.uiPTestataContainer.Controls.Add(Me.mccSpedizione)
        Me.uiPTestataContainer.Controls.Add(AgenteLabel)
        Me.uiPTestataContainer.Controls.Add(StatoOrdineLabel)
        Me.uiPTestataContainer.Controls.Add(DataConsegnaLabel)
        Me.uiPTestataContainer.Controls.Add(DataLabel)
        Me.uiPTestataContainer.Controls.Add(Me.DataDateTimePicker)
        Me.uiPTestataContainer.Controls.Add(CorriereLabel)
        Me.uiPTestataContainer.Controls.Add(Me.CorriereTextBox)
        Me.uiPTestataContainer.Controls.Add(CausaleLabel)
        Me.uiPTestataContainer.Controls.Add(Me.CausaleTextBox)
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
        Me.uiPTestataContainer.Controls.Add(NumeroOrdineTLabel)
        Me.uiPTestataContainer.Controls.Add(Me.NumeroOrdineTTextBox)
        Me.uiPTestataContainer.Location = New System.Drawing.Point(1, 1)
        Me.uiPTestataContainer.Name = "uiPTestataContainer"
        Me.uiPTestataContainer.Size = New System.Drawing.Size(910, 258)
        Me.uiPTestataContainer.TabIndex = 0
        '
        'cmbAgente
        '
        Me.cmbAgente.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdineTBindingSource, "Agente", True))
        Me.cmbAgente.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAgente.Enabled = False
        Me.cmbAgente.FormattingEnabled = True
        Me.cmbAgente.Location = New System.Drawing.Point(665, 96)
        Me.cmbAgente.Name = "cmbAgente"
        Me.cmbAgente.Size = New System.Drawing.Size(159, 21)
        Me.cmbAgente.TabIndex = 118
        '
        'OrdineTBindingSource
        '
        Me.OrdineTBindingSource.DataMember = "OrdineT"
        Me.OrdineTBindingSource.DataSource = Me.ContactNetDS
        '
        'ContactNetDS
        '
        Me.ContactNetDS.DataSetName = "ContactNetDS"
        Me.ContactNetDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'cmbStatoOrdine
        '
        Me.cmbStatoOrdine.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdineTBindingSource, "StatoOrdine", True))
        Me.cmbStatoOrdine.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStatoOrdine.Enabled = False
        Me.cmbStatoOrdine.FormattingEnabled = True
        Me.cmbStatoOrdine.Location = New System.Drawing.Point(665, 67)
        Me.cmbStatoOrdine.Name = "cmbStatoOrdine"
        Me.cmbStatoOrdine.Size = New System.Drawing.Size(159, 21)
        Me.cmbStatoOrdine.TabIndex = 117
        '
        'Sconto3TextBox
        '
        Me.Sconto3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OrdineTBindingSource, "Sconto3", True))
        Me.Sconto3TextBox.Location = New System.Drawing.Point(69, 220)
        Me.Sconto3TextBox.Name = "Sconto3TextBox"
        Me.Sconto3TextBox.Size = New System.Drawing.Size(57, 21)
        Me.Sconto3TextBox.TabIndex = 116
        Me.Sconto3TextBox.Text = "0,00"
        Me.Sconto3TextBox.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Sconto2TextBox
        '
        Me.Sconto2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OrdineTBindingSource, "Sconto2", True))
        Me.Sconto2TextBox.Location = New System.Drawing.Point(250, 191)
        Me.Sconto2TextBox.Name = "Sconto2TextBox"
        Me.Sconto2TextBox.Size = New System.Drawing.Size(57, 21)
        Me.Sconto2TextBox.TabIndex = 115
        Me.Sconto2TextBox.Text = "0,00"
        Me.Sconto2TextBox.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Sconto4TextBox
        '
        Me.Sconto4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OrdineTBindingSource, "Sconto4", True))
        Me.Sconto4TextBox.Location = New System.Drawing.Point(250, 220)
        Me.Sconto4TextBox.Name = "Sconto4TextBox"
        Me.Sconto4TextBox.Size = New System.Drawing.Size(57, 21)
        Me.Sconto4TextBox.TabIndex = 114
        Me.Sconto4TextBox.Text = "0,00"
        Me.Sconto4TextBox.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Sconto1TextBox
        '
        Me.Sconto1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OrdineTBindingSource, "Sconto1", True))
        Me.Sconto1TextBox.Location = New System.Drawing.Point(69, 191)
        Me.Sconto1TextBox.Name = "Sconto1TextBox"
        Me.Sconto1TextBox.Size = New System.Drawing.Size(57, 21)
        Me.Sconto1TextBox.TabIndex = 113
        Me.Sconto1TextBox.Text = "0,00"
        Me.Sconto1TextBox.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'TotalePezziTextBox
        '
        Me.TotalePezziTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OrdineTBindingSource, "TotalePezzi", True))
        Me.TotalePezziTextBox.Location = New System.Drawing.Point(113, 96)
        Me.TotalePezziTextBox.Name = "TotalePezziTextBox"
        Me.TotalePezziTextBox.ReadOnly = True
        Me.TotalePezziTextBox.Size = New System.Drawing.Size(142, 21)
        Me.TotalePezziTextBox.TabIndex = 112
        Me.TotalePezziTextBox.Text = "0,00"
        Me.TotalePezziTextBox.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'TotaleValoreNettoTextBox
        '
        Me.TotaleValoreNettoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OrdineTBindingSource, "TotaleValoreNetto", True))
        Me.TotaleValoreNettoTextBox.Location = New System.Drawing.Point(113, 153)
        Me.TotaleValoreNettoTextBox.Name = "TotaleValoreNettoTextBox"
        Me.TotaleValoreNettoTextBox.ReadOnly = True
        Me.TotaleValoreNettoTextBox.Size = New System.Drawing.Size(143, 21)
        Me.TotaleValoreNettoTextBox.TabIndex = 111
        Me.TotaleValoreNettoTextBox.Text = "0,00"
        Me.TotaleValoreNettoTextBox.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'TotaleValoreLordoTextBox
        '
        Me.TotaleValoreLordoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OrdineTBindingSource, "TotaleValoreLordo", True))
        Me.TotaleValoreLordoTextBox.Location = New System.Drawing.Point(113, 124)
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
        Me.cmbSconto4.Location = New System.Drawing.Point(311, 220)
        Me.cmbSconto4.Name = "cmbSconto4"
        Me.cmbSconto4.Size = New System.Drawing.Size(117, 21)
        Me.cmbSconto4.TabIndex = 109
        '
        'cmbSconto3
        '
        Me.cmbSconto3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSconto3.FormattingEnabled = True
        Me.cmbSconto3.Location = New System.Drawing.Point(130, 220)
        Me.cmbSconto3.Name = "cmbSconto3"
        Me.cmbSconto3.Size = New System.Drawing.Size(117, 21)
        Me.cmbSconto3.TabIndex = 108
        '
        'cmbSconto2
        '
        Me.cmbSconto2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSconto2.FormattingEnabled = True
        Me.cmbSconto2.Location = New System.Drawing.Point(311, 191)
        Me.cmbSconto2.Name = "cmbSconto2"
        Me.cmbSconto2.Size = New System.Drawing.Size(117, 21)
        Me.cmbSconto2.TabIndex = 107
        '
        'cmbSconto1
        '
        Me.cmbSconto1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSconto1.FormattingEnabled = True
        Me.cmbSconto1.Location = New System.Drawing.Point(130, 191)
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
        'cmbConsegnaGiorno
        '
        Me.cmbConsegnaGiorno.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbConsegnaGiorno.FormattingEnabled = True
        Me.cmbConsegnaGiorno.Items.AddRange(New Object() {"01", "15", "20"})
        Me.cmbConsegnaGiorno.Location = New System.Drawing.Point(829, 38)
        Me.cmbConsegnaGiorno.Name = "cmbConsegnaGiorno"
        Me.cmbConsegnaGiorno.Size = New System.Drawing.Size(53, 21)
        Me.cmbConsegnaGiorno.TabIndex = 102
        '
        'cmbConsegnaMese
        '
        Me.cmbConsegnaMese.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbConsegnaMese.FormattingEnabled = True
        Me.cmbConsegnaMese.Items.AddRange(New Object() {"Gennaio", "Febbraio", "Marzo", "Aprile", "Maggio", "Giugno", "Luglio", "Agosto", "Settembre", "Ottobre", "Novembre", "Dicembre", ""})
        Me.cmbConsegnaMese.Location = New System.Drawing.Point(732, 38)
        Me.cmbConsegnaMese.Name = "cmbConsegnaMese"
        Me.cmbConsegnaMese.Size = New System.Drawing.Size(91, 21)
        Me.cmbConsegnaMese.TabIndex = 101
        '
        'cmbConsegnaAnno
        '
        Me.cmbConsegnaAnno.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbConsegnaAnno.FormattingEnabled = True
        Me.cmbConsegnaAnno.Location = New System.Drawing.Point(665, 38)
        Me.cmbConsegnaAnno.Name = "cmbConsegnaAnno"
        Me.cmbConsegnaAnno.Size = New System.Drawing.Size(61, 21)
        Me.cmbConsegnaAnno.TabIndex = 100
        '
        'uiCheckResa
        '
        Me.uiCheckResa.BackColor = System.Drawing.Color.Transparent
        Me.uiCheckResa.DataBindings.Add(New System.Windows.Forms.Binding("BindableValue", Me.OrdineTBindingSource, "Resa", True))
        Me.uiCheckResa.Location = New System.Drawing.Point(665, 152)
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
        Me.mccSpedizione.Location = New System.Drawing.Point(665, 124)
        Me.mccSpedizione.Name = "mccSpedizione"
        Me.mccSpedizione.SelectedIndex = -1
        Me.mccSpedizione.SelectedItem = Nothing
        Me.mccSpedizione.Size = New System.Drawing.Size(158, 21)
        Me.mccSpedizione.TabIndex = 97
        Me.mccSpedizione.ValueMember = "ID"
        '
        'DataDateTimePicker
        '
        Me.DataDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OrdineTBindingSource, "Data", True))
        Me.DataDateTimePicker.Location = New System.Drawing.Point(665, 9)
        Me.DataDateTimePicker.Name = "DataDateTimePicker"
        Me.DataDateTimePicker.Size = New System.Drawing.Size(159, 21)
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
        'CausaleTextBox
        '
        Me.CausaleTextBox.BackColor = System.Drawing.Color.White
        Me.CausaleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AnagraficaBindingSource, "Causale", True))
        Me.CausaleTextBox.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CausaleTextBox.Location = New System.Drawing.Point(379, 124)
        Me.CausaleTextBox.Name = "CausaleTextBox"
        Me.CausaleTextBox.ReadOnly = True
        Me.CausaleTextBox.Size = New System.Drawing.Size(186, 21)
        Me.CausaleTextBox.TabIndex = 87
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
        Me.AnnoStagioneEditBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdineTBindingSource, "AnnoStagione", True))
        Me.AnnoStagioneEditBox.Location = New System.Drawing.Point(113, 38)
        Me.AnnoStagioneEditBox.Name = "AnnoStagioneEditBox"
        Me.AnnoStagioneEditBox.Size = New System.Drawing.Size(144, 21)
        Me.AnnoStagioneEditBox.TabIndex = 78
        '
        'cmbListino
        '
        Me.cmbListino.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdineTBindingSource, "IDListino", True))
        Me.cmbListino.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbListino.FormattingEnabled = True
        Me.cmbListino.Location = New System.Drawing.Point(113, 67)
        Me.cmbListino.Name = "cmbListino"
        Me.cmbListino.Size = New System.Drawing.Size(144, 21)
        Me.cmbListino.TabIndex = 65
        '
        'NumeroOrdineTTextBox
        '
        Me.NumeroOrdineTTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdineTBindingSource, "NumeroOrdineT", True))
        Me.NumeroOrdineTTextBox.Location = New System.Drawing.Point(113, 9)
        Me.NumeroOrdineTTextBox.Name = "NumeroOrdineTTextBox"
        Me.NumeroOrdineTTextBox.Size = New System.Drawing.Size(144, 21)
        Me.NumeroOrdineTTextBox.TabIndex = 62
        '
        'uiPRighe
        '
        Me.uiPRighe.CaptionVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.uiPRighe.InnerContainer = Me.uiPRigheContainer
        Me.uiPRighe.Location = New System.Drawing.Point(0, 0)
        Me.uiPRighe.Name = "uiPRighe"
        Me.uiPRighe.Size = New System.Drawing.Size(912, 259)
        Me.uiPRighe.TabIndex = 1
        Me.uiPRighe.Text = "Righe"
        '
        'uiPRigheContainer
        '
        Me.uiPRigheContainer.Controls.Add(Me.GridEXRigheOrdine)
        Me.uiPRigheContainer.Location = New System.Drawing.Point(1, 1)
        Me.uiPRigheContainer.Name = "uiPRigheContainer"
        Me.uiPRigheContainer.Size = New System.Drawing.Size(910, 258)
        Me.uiPRigheContainer.TabIndex = 0
        '
        'GridEXRigheOrdine
        '
        Me.GridEXRigheOrdine.AllowDelete = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.GridEXRigheOrdine.DataSource = Me.OrdineDBindingSource
        GridEXRigheOrdine_DesignTimeLayout.LayoutString = resources.GetString("GridEXRigheOrdine_DesignTimeLayout.LayoutString")
        Me.GridEXRigheOrdine.DesignTimeLayout = GridEXRigheOrdine_DesignTimeLayout
        Me.GridEXRigheOrdine.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridEXRigheOrdine.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.GridEXRigheOrdine.Location = New System.Drawing.Point(0, 0)
        Me.GridEXRigheOrdine.Name = "GridEXRigheOrdine"
        Me.GridEXRigheOrdine.RecordNavigator = True
        Me.GridEXRigheOrdine.RowHeaders = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.GridEXRigheOrdine.Size = New System.Drawing.Size(910, 258)
        Me.GridEXRigheOrdine.TabIndex = 0
        '
        'OrdineDBindingSource
        '
        Me.OrdineDBindingSource.DataMember = "OrdineD"
        Me.OrdineDBindingSource.DataSource = Me.ContactNetDS
        '
        'uiPNoteOrdine
        '
        Me.uiPNoteOrdine.CaptionVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.uiPNoteOrdine.InnerContainer = Me.uiPNoteOrdineContainer
        Me.uiPNoteOrdine.Location = New System.Drawing.Point(0, 0)
        Me.uiPNoteOrdine.Name = "uiPNoteOrdine"
        Me.uiPNoteOrdine.Size = New System.Drawing.Size(912, 259)
        Me.uiPNoteOrdine.TabIndex = 2
        Me.uiPNoteOrdine.Text = "Note"
        '
        'uiPNoteOrdineContainer
        '
        Me.uiPNoteOrdineContainer.Controls.Add(NoteMagazzinoLabel)
        Me.uiPNoteOrdineContainer.Controls.Add(Me.NoteMagazzinoTextBox)
        Me.uiPNoteOrdineContainer.Controls.Add(NoteSedeLabel)
        Me.uiPNoteOrdineContainer.Controls.Add(Me.NoteSedeTextBox)
        Me.uiPNoteOrdineContainer.Location = New System.Drawing.Point(1, 1)
        Me.uiPNoteOrdineContainer.Name = "uiPNoteOrdineContainer"
        Me.uiPNoteOrdineContainer.Size = New System.Drawing.Size(910, 258)
        Me.uiPNoteOrdineContainer.TabIndex = 0
        '
        'NoteMagazzinoTextBox
        '
        Me.NoteMagazzinoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdineTBindingSource, "NoteMagazzino", True))
        Me.NoteMagazzinoTextBox.Location = New System.Drawing.Point(101, 123)
        Me.NoteMagazzinoTextBox.Multiline = True
        Me.NoteMagazzinoTextBox.Name = "NoteMagazzinoTextBox"
        Me.NoteMagazzinoTextBox.Size = New System.Drawing.Size(609, 111)
        Me.NoteMagazzinoTextBox.TabIndex = 7
        '
        'NoteSedeTextBox
        '
        Me.NoteSedeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdineTBindingSource, "NoteSede", True))
        Me.NoteSedeTextBox.Location = New System.Drawing.Point(101, 5)
        Me.NoteSedeTextBox.Multiline = True
        Me.NoteSedeTextBox.Name = "NoteSedeTextBox"
        Me.NoteSedeTextBox.Size = New System.Drawing.Size(609, 112)
        Me.NoteSedeTextBox.TabIndex = 5
        '
        'uiPListino
        '
        Me.uiPListino.InnerContainer = Me.uiPListinoContainer
        Me.uiPListino.Location = New System.Drawing.Point(0, 282)
        Me.uiPListino.Name = "uiPListino"
        Me.uiPListino.Size = New System.Drawing.Size(912, 219)
        Me.uiPListino.TabIndex = 1
        Me.uiPListino.Text = "Listino"
        '
        'uiPListinoContainer
        '
        Me.uiPListinoContainer.Controls.Add(Me.GridEXListino)
        Me.uiPListinoContainer.Location = New System.Drawing.Point(1, 23)
        Me.uiPListinoContainer.Name = "uiPListinoContainer"
        Me.uiPListinoContainer.Size = New System.Drawing.Size(910, 195)
        Me.uiPListinoContainer.TabIndex = 0
        '
        'GridEXListino
        '
        Me.GridEXListino.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.[False]
        Me.GridEXListino.DefaultFilterRowComparison = Janus.Windows.GridEX.FilterConditionOperator.Contains
        Me.GridEXListino.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridEXListino.FilterMode = Janus.Windows.GridEX.FilterMode.Automatic
        Me.GridEXListino.FilterRowButtonStyle = Janus.Windows.GridEX.FilterRowButtonStyle.ConditionOperatorDropDown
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
        Me.GridEXListino.Size = New System.Drawing.Size(910, 195)
        Me.GridEXListino.TabIndex = 0
        '
        'uiPanelFloatArticolo
        '
        Me.uiPanelFloatArticolo.AutoHide = True
        Me.uiPanelFloatArticolo.AutoHideButtonVisible = Janus.Windows.UI.InheritableBoolean.[True]
        Me.uiPanelFloatArticolo.CloseButtonVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.uiPanelFloatArticolo.FloatingLocation = New System.Drawing.Point(-36, 395)
        Me.uiPanelFloatArticolo.FloatingSize = New System.Drawing.Size(575, 380)
        Me.uiPanelFloatArticolo.InnerAreaStyle = Janus.Windows.UI.Dock.PanelInnerAreaStyle.None
        Me.uiPanelFloatArticolo.InnerContainer = Me.uiPanel0Container
        Me.uiPanelFloatArticolo.Location = New System.Drawing.Point(3, 31)
        Me.uiPanelFloatArticolo.Name = "uiPanelFloatArticolo"
        Me.uiPanelFloatArticolo.Size = New System.Drawing.Size(222, 519)
        Me.uiPanelFloatArticolo.TabIndex = 4
        Me.uiPanelFloatArticolo.Text = "Foto Articolo"
        '
        'uiPanel0Container
        '
        Me.uiPanel0Container.Controls.Add(Me.pbArticolo)
        Me.uiPanel0Container.Location = New System.Drawing.Point(1, 23)
        Me.uiPanel0Container.Name = "uiPanel0Container"
        Me.uiPanel0Container.Size = New System.Drawing.Size(220, 491)
        Me.uiPanel0Container.TabIndex = 0
        '
        'pbArticolo
        '
        Me.pbArticolo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pbArticolo.Image = My.Resources.Resources.appearance1
        Me.pbArticolo.Location = New System.Drawing.Point(0, 0)
        Me.pbArticolo.Name = "pbArticolo"
        Me.pbArticolo.Size = New System.Drawing.Size(220, 491)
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
        'GridEXExporter1
        '
        Me.GridEXExporter1.GridEX = Me.GridEXRigheOrdine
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
        'OrdineTTableAdapter
        '
        Me.OrdineTTableAdapter.ClearBeforeFill = True
        '
        'AnagraficaTableAdapter
        '
        Me.AnagraficaTableAdapter.ClearBeforeFill = True
        '
        'OrdineDTableAdapter
        '
        Me.OrdineDTableAdapter.ClearBeforeFill = True
        '
        'Ar_DisponibilitaTableAdapter
        '
        Me.Ar_DisponibilitaTableAdapter.ClearBeforeFill = True
        '
        'viewOrdine
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.Controls.Add(Me.uiPmain)
        Me.Name = "viewOrdine"
        Me.Size = New System.Drawing.Size(918, 553)
        Me.Controls.SetChildIndex(Me.TopRebar1, 0)
        Me.Controls.SetChildIndex(Me.BottomRebar1, 0)
        Me.Controls.SetChildIndex(Me.RightRebar1, 0)
        Me.Controls.SetChildIndex(Me.LeftRebar1, 0)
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
        Me.uiPTestataContainer.ResumeLayout(False)
        Me.uiPTestataContainer.PerformLayout()
        CType(Me.OrdineTBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ContactNetDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AnagraficaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mccSpedizione, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uiPRighe, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPRighe.ResumeLayout(False)
        Me.uiPRigheContainer.ResumeLayout(False)
        CType(Me.GridEXRigheOrdine, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrdineDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uiPNoteOrdine, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPNoteOrdine.ResumeLayout(False)
        Me.uiPNoteOrdineContainer.ResumeLayout(False)
        Me.uiPNoteOrdineContainer.PerformLayout()
        CType(Me.uiPListino, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPListino.ResumeLayout(False)
        Me.uiPListinoContainer.ResumeLayout(False)
        CType(Me.GridEXListino, System.ComponentModel.ISupportInitialize).EndInit()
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
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
