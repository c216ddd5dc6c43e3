' Declares the fields of the viewOrdine form, which derives from viewBase: Janus dock, grid and
' command controls, a data binding source with its table adapter, and private state flags. The
' constructor builds the controls, and Dispose releases the component container before handing off
' to the base class.
Namespace ContactNet
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class viewOrdine
    Inherits ContactNet.viewBase

    ''' <summary>
    ''' Container for designer-created components; Dispose frees it only when it was actually
    ''' created.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    Friend WithEvents uiPanelFloatGiacenza As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents uiPanelFloatGiacenzaContainer As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents GridGiacArticolo As Janus.Windows.GridEX.GridEX
    Friend WithEvents Ar_DisponibilitaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Ar_DisponibilitaTableAdapter As ContactNet.ContactNetDSTableAdapters.Ar_DisponibilitaTableAdapter

    Friend WithEvents GridEXExporter1 As Janus.Windows.GridEX.Export.GridEXExporter
    Friend WithEvents cmdEsporta As Janus.Windows.UI.CommandBars.UICommand

    Private Const codiceAnagraficaConverse As String = "000195"
    Private numero As String
    Private bProceduraModello As Boolean = False
    Private pathImg As String
    Private grigliaListinoBindindSource As New BindingSource
    Private bLoadListino As Boolean = False 'Indica che il caricamento in griglia listino è completato (sul SelectionChanged dell'articolo)
    Private articoloDialog As New frmDialogSceltaArticoloOrdine

    Private rigaMax As Integer = 0

    Private bLoaded As Boolean = True
    Private OrdineD_TagliaColoreTA As New ContactNetDSTableAdapters.OrdineD_TagliaColoreTableAdapter

    ''' <summary>
    ''' InitializeComponent must run first, because every WithEvents control field stays Nothing
    ''' until it does.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are freed only on an explicit Dispose, not during finalization.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs in every case so that viewBase can release its own resources.
        MyBase.Dispose(disposing)
    End Sub

End Class
End Namespace
