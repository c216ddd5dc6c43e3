' Designer-side part of a form derived from viewBase: it declares the form's grids, panels, edit
' boxes and commands as WithEvents fields, holds private per-instance state, and releases designer
' components on disposal. The constructor builds the controls through InitializeComponent, after
' the field initializers have already run.
Imports mrg.Command
Imports mrg.document
Imports log4net
Imports Janus.Windows.GridEX

Namespace ContactNet
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class viewDocumento
    Inherits viewBase

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is released only on an explicit Dispose call, not on the finalizer path,
        ' and is skipped when the designer created no container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base Dispose runs in every case, whatever the value of disposing.
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are declared WithEvents, methods with Handles clauses attach to them,
    ''' and assigning a new control to one of these fields moves those handlers to the new control.
    ''' </summary>
    Friend WithEvents cmbCausale As System.Windows.Forms.ComboBox
    Friend WithEvents uiPanelFloatDocumentiInevasi As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents uiPanelFloatDocumentiInevasiContainer As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents uiPanelFloatListino As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents uiPanelFloatListinoContainer As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents GridEXListino As Janus.Windows.GridEX.GridEX
    Friend WithEvents GridEXDocAperti As Janus.Windows.GridEX.GridEX
    Friend WithEvents OrdineDTableAdapter As ContactNet.ContactNetDSTableAdapters.OrdineDTableAdapter
    Friend WithEvents cmdEditFattura As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents UiContextMenu1 As Janus.Windows.UI.CommandBars.UIContextMenu
    Friend WithEvents cmdEditFattura1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents TotalePezziFatturaEditBox As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents GridEXExport As Janus.Windows.GridEX.GridEX
    Friend WithEvents GridEXExporter1 As Janus.Windows.GridEX.Export.GridEXExporter
    Friend WithEvents cmdEvadiDocumento As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents UiContextMenu2 As Janus.Windows.UI.CommandBars.UIContextMenu
    Friend WithEvents cmdEvadiDocumento1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdRicalcolaValori As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdRicalcolaValori1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdRicalcolaQtaFattura As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdRicalcolaQtaFattura1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents uiPanelFloatTotali As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents uiPanelFloatTotaliContainer As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents TotaleAccessori As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents TotaleAbbigliamento As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents TotalePaia As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents TotalehPaia As Janus.Windows.GridEX.EditControls.NumericEditBox

    ''' <summary>
    ''' This is kept as a string, so its leading zeros survive any comparison.
    ''' </summary>
    Private Const codiceAnagraficaConverse As String = "000195"

    Private numero As String
    ''' <summary>
    ''' These flags start False, unlike bLoaded below, which starts True.
    ''' </summary>
    Private bProceduraModello As Boolean = False
    Private pathImg As String

    ''' <summary>
    ''' Each form instance gets its own BindingSource, created when the form's fields are
    ''' initialized.
    ''' </summary>
    Private grigliaListinoBindindSource As New BindingSource

    Private bLoadListino As Boolean = False

    Private rigaMax As Integer = 0

    ''' <summary>
    ''' This adapter is created at field initialization, so it already exists before
    ''' InitializeComponent runs in the constructor.
    ''' </summary>
    Private DocumentoD_TagliaColoreTA As New ContactNetDSTableAdapters.DocumentoD_TagliaColoreTableAdapter

    ''' <summary>
    ''' In a class, Dim declares a private field, just as Private does.
    ''' </summary>
    Dim bLoaded As Boolean = True

    ''' <summary>
    ''' This is a separate ContactNetDS instance for each form.
    ''' </summary>
    Private documentiEvasiDS As New ContactNetDS
    Private documentiInevasiBindindSource As New BindingSource
    Private tipoDocumentoRow As ContactNetDS.TipoDocumentoRow

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
End Namespace
