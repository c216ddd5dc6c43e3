Namespace ContactNet
Partial Class viewOrdine
    Inherits ContactNet.viewBase

    Friend WithEvents ContactNetDS As ContactNet.ContactNetDS
    Friend WithEvents OrdineTBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OrdineTTableAdapter As ContactNet.ContactNetDSTableAdapters.OrdineTTableAdapter
    Friend WithEvents uiPmain As Janus.Windows.UI.Dock.UIPanelGroup
    Friend WithEvents uiOrdine As Janus.Windows.UI.Dock.UIPanelGroup
    Friend WithEvents uiPTestata As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents uiPTestataContainer As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents uiPRighe As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents uiPRigheContainer As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents uiPNoteOrdine As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents uiPNoteOrdineContainer As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents uiPListino As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents uiPListinoContainer As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents AnnoStagioneEditBox As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents cmbListino As System.Windows.Forms.ComboBox
    Friend WithEvents NumeroOrdineTTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GridEXListino As Janus.Windows.GridEX.GridEX
    Friend WithEvents AnagraficaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AnagraficaTableAdapter As ContactNet.ContactNetDSTableAdapters.AnagraficaTableAdapter
    Friend WithEvents CorriereTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CausaleTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RagioneSocialeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents cmbConsegnaGiorno As System.Windows.Forms.ComboBox
    Friend WithEvents cmbConsegnaMese As System.Windows.Forms.ComboBox
    Friend WithEvents cmbConsegnaAnno As System.Windows.Forms.ComboBox
    Friend WithEvents uiCheckResa As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents mccSpedizione As Janus.Windows.GridEX.EditControls.MultiColumnCombo
    Friend WithEvents DataDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents CodiceAnagraficaEditBox As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents GridEXRigheOrdine As Janus.Windows.GridEX.GridEX
    Friend WithEvents OrdineDBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OrdineDTableAdapter As ContactNet.ContactNetDSTableAdapters.OrdineDTableAdapter
    Friend WithEvents NoteMagazzinoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NoteSedeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents cmbPagamento As System.Windows.Forms.ComboBox
    Friend WithEvents cmbProfilo As System.Windows.Forms.ComboBox
    Friend WithEvents cmbSconto4 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbSconto3 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbSconto2 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbSconto1 As System.Windows.Forms.ComboBox
    Friend WithEvents cmdSalva As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdSalvaChiudi As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdSalva1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdSalvaChiudi1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents TotaleValoreLordoTextBox As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents TotaleValoreNettoTextBox As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents TotalePezziTextBox As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Sconto3TextBox As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Sconto2TextBox As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Sconto4TextBox As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Sconto1TextBox As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents cmdChiudi As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdPropaga As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdPropaga1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmbStatoOrdine As System.Windows.Forms.ComboBox
    Friend WithEvents cmbAgente As System.Windows.Forms.ComboBox
    Friend WithEvents uiPanelOrdineArticolo As Janus.Windows.UI.Dock.UIPanelGroup
    Friend WithEvents uiPanelFloatArticolo As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents uiPanel0Container As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents pbArticolo As System.Windows.Forms.PictureBox
    Friend WithEvents uiPanel0 As Janus.Windows.UI.Dock.UIPanel
End Class
End Namespace
