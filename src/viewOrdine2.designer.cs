using System.Diagnostics;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace ContactNet
{
    [DesignerGenerated()]
    public partial class viewOrdine2 : viewBase
    {
        [DebuggerNonUserCode()]
        internal virtual ContactNetDS ContactNetDS
        {
            get
            {
                return _ContactNetDS;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set
            {
                _ContactNetDS = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual BindingSource OrdineTBindingSource
        {
            get
            {
                return _OrdineTBindingSource;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set
            {
                _OrdineTBindingSource = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual ContactNetDSTableAdapters.OrdineTTableAdapter OrdineTTableAdapter
        {
            get
            {
                return _OrdineTTableAdapter;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set
            {
                _OrdineTTableAdapter = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual Janus.Windows.UI.Dock.UIPanelGroup uiPmain
        {
            get
            {
                return _uiPmain;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set
            {
                _uiPmain = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual Janus.Windows.UI.Dock.UIPanelGroup uiOrdine
        {
            get
            {
                return _uiOrdine;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set
            {
                _uiOrdine = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual Janus.Windows.UI.Dock.UIPanel uiPTestata
        {
            get
            {
                return _uiPTestata;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set
            {
                _uiPTestata = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual Janus.Windows.UI.Dock.UIPanelInnerContainer uiPTestataContainer
        {
            get
            {
                return _uiPTestataContainer;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set
            {
                _uiPTestataContainer = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual Janus.Windows.UI.Dock.UIPanel uiPRighe
        {
            get
            {
                return _uiPRighe;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set
            {
                _uiPRighe = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual Janus.Windows.UI.Dock.UIPanelInnerContainer uiPRigheContainer
        {
            get
            {
                return _uiPRigheContainer;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set
            {
                _uiPRigheContainer = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual Janus.Windows.UI.Dock.UIPanel uiPNoteOrdine
        {
            get
            {
                return _uiPNoteOrdine;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set
            {
                _uiPNoteOrdine = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual Janus.Windows.UI.Dock.UIPanelInnerContainer uiPNoteOrdineContainer
        {
            get
            {
                return _uiPNoteOrdineContainer;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set
            {
                _uiPNoteOrdineContainer = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual Janus.Windows.UI.Dock.UIPanel uiPListino
        {
            get
            {
                return _uiPListino;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set
            {
                _uiPListino = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual Janus.Windows.UI.Dock.UIPanelInnerContainer uiPListinoContainer
        {
            get
            {
                return _uiPListinoContainer;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set
            {
                _uiPListinoContainer = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual Janus.Windows.GridEX.EditControls.EditBox AnnoStagioneEditBox
        {
            get
            {
                return _AnnoStagioneEditBox;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set
            {
                if (_AnnoStagioneEditBox != null)
                    _AnnoStagioneEditBox.ButtonClick -= AnnoStagioneEditBox_ButtonClick;
                _AnnoStagioneEditBox = value;
                if (_AnnoStagioneEditBox != null)
                    _AnnoStagioneEditBox.ButtonClick += AnnoStagioneEditBox_ButtonClick;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual ComboBox cmbListino
        {
            get
            {
                return _cmbListino;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set
            {
                _cmbListino = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual TextBox NumeroOrdineTTextBox
        {
            get
            {
                return _NumeroOrdineTTextBox;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set
            {
                if (_NumeroOrdineTTextBox != null)
                    _NumeroOrdineTTextBox.DoubleClick -= NumeroOrdineTTextBox_DoubleClick_1;
                _NumeroOrdineTTextBox = value;
                if (_NumeroOrdineTTextBox != null)
                    _NumeroOrdineTTextBox.DoubleClick += NumeroOrdineTTextBox_DoubleClick_1;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual Janus.Windows.GridEX.GridEX GridEXListino
        {
            get
            {
                return _GridEXListino;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set
            {
                if (_GridEXListino != null)
                {
                    _GridEXListino.SelectionChanged -= GridEXListino_SelectionChanged;
                    _GridEXListino.DoubleClick -= GridEXListino_DoubleClick;
                }

                _GridEXListino = value;
                if (_GridEXListino != null)
                {
                    _GridEXListino.SelectionChanged += GridEXListino_SelectionChanged;
                    _GridEXListino.DoubleClick += GridEXListino_DoubleClick;
                }
            }
        }

        [DebuggerNonUserCode()]
        internal virtual BindingSource AnagraficaBindingSource
        {
            get
            {
                return _AnagraficaBindingSource;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set
            {
                _AnagraficaBindingSource = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual ContactNetDSTableAdapters.AnagraficaTableAdapter AnagraficaTableAdapter
        {
            get
            {
                return _AnagraficaTableAdapter;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set
            {
                _AnagraficaTableAdapter = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual TextBox CorriereTextBox
        {
            get
            {
                return _CorriereTextBox;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set
            {
                _CorriereTextBox = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual TextBox CausaleTextBox
        {
            get
            {
                return _CausaleTextBox;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set
            {
                _CausaleTextBox = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual TextBox RagioneSocialeTextBox
        {
            get
            {
                return _RagioneSocialeTextBox;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set
            {
                _RagioneSocialeTextBox = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual ComboBox cmbConsegnaGiorno
        {
            get
            {
                return _cmbConsegnaGiorno;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set
            {
                if (_cmbConsegnaGiorno != null)
                    _cmbConsegnaGiorno.SelectionChangeCommitted -= cmbConsegnaGiorno_SelectedIndexChanged;
                _cmbConsegnaGiorno = value;
                if (_cmbConsegnaGiorno != null)
                    _cmbConsegnaGiorno.SelectionChangeCommitted += cmbConsegnaGiorno_SelectedIndexChanged;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual ComboBox cmbConsegnaMese
        {
            get
            {
                return _cmbConsegnaMese;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set
            {
                if (_cmbConsegnaMese != null)
                    _cmbConsegnaMese.SelectionChangeCommitted -= cmbConsegnaMese_SelectedIndexChanged;
                _cmbConsegnaMese = value;
                if (_cmbConsegnaMese != null)
                    _cmbConsegnaMese.SelectionChangeCommitted += cmbConsegnaMese_SelectedIndexChanged;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual ComboBox cmbConsegnaAnno
        {
            get
            {
                return _cmbConsegnaAnno;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set
            {
                if (_cmbConsegnaAnno != null)
                    _cmbConsegnaAnno.SelectionChangeCommitted -= cmbConsegnaAnno_SelectedIndexChanged;
                _cmbConsegnaAnno = value;
                if (_cmbConsegnaAnno != null)
                    _cmbConsegnaAnno.SelectionChangeCommitted += cmbConsegnaAnno_SelectedIndexChanged;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual Janus.Windows.EditControls.UICheckBox uiCheckResa
        {
            get
            {
                return _uiCheckResa;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set
            {
                _uiCheckResa = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual Janus.Windows.GridEX.EditControls.MultiColumnCombo mccSpedizione
        {
            get
            {
                return _mccSpedizione;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set
            {
                if (_mccSpedizione != null)
                    _mccSpedizione.ValueChanged -= mccSpedizione_ValueChanged;
                _mccSpedizione = value;
                if (_mccSpedizione != null)
                    _mccSpedizione.ValueChanged += mccSpedizione_ValueChanged;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual DateTimePicker DataDateTimePicker
        {
            get
            {
                return _DataDateTimePicker;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set
            {
                if (_DataDateTimePicker != null)
                    _DataDateTimePicker.ValueChanged -= DataDateTimePicker_ValueChanged;
                _DataDateTimePicker = value;
                if (_DataDateTimePicker != null)
                    _DataDateTimePicker.ValueChanged += DataDateTimePicker_ValueChanged;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual Janus.Windows.GridEX.EditControls.EditBox CodiceAnagraficaEditBox
        {
            get
            {
                return _CodiceAnagraficaEditBox;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set
            {
                if (_CodiceAnagraficaEditBox != null)
                    _CodiceAnagraficaEditBox.ButtonClick -= CodiceAnagraficaEditBox_ButtonClick;
                _CodiceAnagraficaEditBox = value;
                if (_CodiceAnagraficaEditBox != null)
                    _CodiceAnagraficaEditBox.ButtonClick += CodiceAnagraficaEditBox_ButtonClick;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual Janus.Windows.GridEX.GridEX GridEXRigheOrdine
        {
            get
            {
                return _GridEXRigheOrdine;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set
            {
                if (_GridEXRigheOrdine != null)
                {
                    _GridEXRigheOrdine.DoubleClick -= GridEXRigheOrdine_DoubleClick;
                    _GridEXRigheOrdine.DeletingRecord -= GridEXRigheOrdine_DeletingRecord;
                    _GridEXRigheOrdine.RecordsDeleted -= GridEXRigheOrdine_RecordsDeleted;
                }

                _GridEXRigheOrdine = value;
                if (_GridEXRigheOrdine != null)
                {
                    _GridEXRigheOrdine.DoubleClick += GridEXRigheOrdine_DoubleClick;
                    _GridEXRigheOrdine.DeletingRecord += GridEXRigheOrdine_DeletingRecord;
                    _GridEXRigheOrdine.RecordsDeleted += GridEXRigheOrdine_RecordsDeleted;
                }
            }
        }

        [DebuggerNonUserCode()]
        internal virtual BindingSource OrdineDBindingSource
        {
            get
            {
                return _OrdineDBindingSource;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set
            {
                _OrdineDBindingSource = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual ContactNetDSTableAdapters.OrdineDTableAdapter OrdineDTableAdapter
        {
            get
            {
                return _OrdineDTableAdapter;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set
            {
                _OrdineDTableAdapter = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual TextBox NoteMagazzinoTextBox
        {
            get
            {
                return _NoteMagazzinoTextBox;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set
            {
                _NoteMagazzinoTextBox = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual TextBox NoteSedeTextBox
        {
            get
            {
                return _NoteSedeTextBox;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set
            {
                _NoteSedeTextBox = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual ComboBox cmbPagamento
        {
            get
            {
                return _cmbPagamento;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set
            {
                _cmbPagamento = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual ComboBox cmbProfilo
        {
            get
            {
                return _cmbProfilo;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set
            {
                _cmbProfilo = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual ComboBox cmbSconto4
        {
            get
            {
                return _cmbSconto4;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set
            {
                _cmbSconto4 = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual ComboBox cmbSconto3
        {
            get
            {
                return _cmbSconto3;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set
            {
                _cmbSconto3 = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual ComboBox cmbSconto2
        {
            get
            {
                return _cmbSconto2;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set
            {
                _cmbSconto2 = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual ComboBox cmbSconto1
        {
            get
            {
                return _cmbSconto1;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set
            {
                _cmbSconto1 = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual Janus.Windows.UI.CommandBars.UICommand cmdSalva
        {
            get
            {
                return _cmdSalva;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set
            {
                _cmdSalva = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual Janus.Windows.UI.CommandBars.UICommand cmdSalvaChiudi
        {
            get
            {
                return _cmdSalvaChiudi;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set
            {
                _cmdSalvaChiudi = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual Janus.Windows.UI.CommandBars.UICommand cmdSalva1
        {
            get
            {
                return _cmdSalva1;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set
            {
                _cmdSalva1 = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual Janus.Windows.UI.CommandBars.UICommand cmdSalvaChiudi1
        {
            get
            {
                return _cmdSalvaChiudi1;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set
            {
                _cmdSalvaChiudi1 = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual Janus.Windows.GridEX.EditControls.NumericEditBox TotaleValoreLordoTextBox
        {
            get
            {
                return _TotaleValoreLordoTextBox;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set
            {
                _TotaleValoreLordoTextBox = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual Janus.Windows.GridEX.EditControls.NumericEditBox TotaleValoreNettoTextBox
        {
            get
            {
                return _TotaleValoreNettoTextBox;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set
            {
                _TotaleValoreNettoTextBox = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual Janus.Windows.GridEX.EditControls.NumericEditBox TotalePezziTextBox
        {
            get
            {
                return _TotalePezziTextBox;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set
            {
                _TotalePezziTextBox = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual Janus.Windows.GridEX.EditControls.NumericEditBox Sconto3TextBox
        {
            get
            {
                return _Sconto3TextBox;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set
            {
                if (_Sconto3TextBox != null)
                    _Sconto3TextBox.ValueChanged -= ScontoTextBox_ValueChanged;
                _Sconto3TextBox = value;
                if (_Sconto3TextBox != null)
                    _Sconto3TextBox.ValueChanged += ScontoTextBox_ValueChanged;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual Janus.Windows.GridEX.EditControls.NumericEditBox Sconto2TextBox
        {
            get
            {
                return _Sconto2TextBox;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set
            {
                if (_Sconto2TextBox != null)
                    _Sconto2TextBox.ValueChanged -= ScontoTextBox_ValueChanged;
                _Sconto2TextBox = value;
                if (_Sconto2TextBox != null)
                    _Sconto2TextBox.ValueChanged += ScontoTextBox_ValueChanged;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual Janus.Windows.GridEX.EditControls.NumericEditBox Sconto4TextBox
        {
            get
            {
                return _Sconto4TextBox;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set
            {
                if (_Sconto4TextBox != null)
                    _Sconto4TextBox.ValueChanged -= ScontoTextBox_ValueChanged;
                _Sconto4TextBox = value;
                if (_Sconto4TextBox != null)
                    _Sconto4TextBox.ValueChanged += ScontoTextBox_ValueChanged;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual Janus.Windows.GridEX.EditControls.NumericEditBox Sconto1TextBox
        {
            get
            {
                return _Sconto1TextBox;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set
            {
                if (_Sconto1TextBox != null)
                    _Sconto1TextBox.ValueChanged -= ScontoTextBox_ValueChanged;
                _Sconto1TextBox = value;
                if (_Sconto1TextBox != null)
                    _Sconto1TextBox.ValueChanged += ScontoTextBox_ValueChanged;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual Janus.Windows.UI.CommandBars.UICommand cmdChiudi
        {
            get
            {
                return _cmdChiudi;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set
            {
                _cmdChiudi = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual Janus.Windows.UI.CommandBars.UICommand cmdPropaga
        {
            get
            {
                return _cmdPropaga;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set
            {
                _cmdPropaga = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual Janus.Windows.UI.CommandBars.UICommand cmdPropaga1
        {
            get
            {
                return _cmdPropaga1;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set
            {
                _cmdPropaga1 = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual ComboBox cmbStatoOrdine
        {
            get
            {
                return _cmbStatoOrdine;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set
            {
                _cmbStatoOrdine = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual ComboBox cmbAgente
        {
            get
            {
                return _cmbAgente;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set
            {
                _cmbAgente = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual Janus.Windows.UI.Dock.UIPanelGroup uiPanelOrdineArticolo
        {
            get
            {
                return _uiPanelOrdineArticolo;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set
            {
                _uiPanelOrdineArticolo = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual Janus.Windows.UI.Dock.UIPanel uiPanelFloatArticolo
        {
            get
            {
                return _uiPanelFloatArticolo;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set
            {
                _uiPanelFloatArticolo = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual Janus.Windows.UI.Dock.UIPanelInnerContainer uiPanel0Container
        {
            get
            {
                return _uiPanel0Container;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set
            {
                _uiPanel0Container = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual PictureBox pbArticolo
        {
            get
            {
                return _pbArticolo;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set
            {
                _pbArticolo = value;
            }
        }
    }
}
