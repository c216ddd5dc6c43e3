Namespace ContactNet
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDialogSceltaOrdine
    Inherits ContactNet.frmDialogBase

    'Form l'esecuzione del dispose per pulire l'elenco dei componenti.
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
        Me.components = New System.ComponentModel.Container
        Dim GridEX1_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDialogSceltaOrdine))
        Me.GridEXOrdine = New Janus.Windows.GridEX.GridEX
        Me.ArchivioOrdiniBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ContactNetDS = New ContactNet.ContactNetDS
        Me.ArchivioOrdiniTableAdapter = New ContactNet.ContactNetDSTableAdapters.ArchivioOrdiniTableAdapter
        Me.uiPanel0Container.SuspendLayout()
        CType(Me.GridEXOrdine, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArchivioOrdiniBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ContactNetDS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uiPanel0Container
        '
        Me.uiPanel0Container.Controls.Add(Me.GridEXOrdine)
        Me.uiPanel0Container.Size = New System.Drawing.Size(924, 334)
        Me.uiPanel0Container.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.uiPanel0Container.Controls.SetChildIndex(Me.btnOK, 0)
        Me.uiPanel0Container.Controls.SetChildIndex(Me.GridEXOrdine, 0)
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(841, 303)
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(760, 303)
        '
        'GridEXOrdine
        '
        Me.GridEXOrdine.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.GridEXOrdine.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridEXOrdine.DataSource = Me.ArchivioOrdiniBindingSource
        GridEX1_DesignTimeLayout.LayoutString = resources.GetString("GridEXOrdine_DesignTimeLayout.LayoutString")
        Me.GridEXOrdine.DesignTimeLayout = GridEX1_DesignTimeLayout
        Me.GridEXOrdine.FilterMode = Janus.Windows.GridEX.FilterMode.Automatic
        Me.GridEXOrdine.Location = New System.Drawing.Point(0, -1)
        Me.GridEXOrdine.Name = "GridEXOrdine"
        Me.GridEXOrdine.SelectionMode = Janus.Windows.GridEX.SelectionMode.MultipleSelection
        Me.GridEXOrdine.Size = New System.Drawing.Size(925, 287)
        Me.GridEXOrdine.TabIndex = 8
        '
        'ArchivioOrdiniBindingSource
        '
        Me.ArchivioOrdiniBindingSource.DataMember = "ArchivioOrdini"
        Me.ArchivioOrdiniBindingSource.DataSource = Me.ContactNetDS
        '
        'ContactNetDS
        '
        Me.ContactNetDS.DataSetName = "ContactNetDS"
        Me.ContactNetDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ArchivioOrdiniTableAdapter
        '
        Me.ArchivioOrdiniTableAdapter.ClearBeforeFill = True
        '
        'frmDialogSceltaOrdine
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(932, 342)
        Me.Name = "frmDialogSceltaOrdine"
        Me.Text = "Seleziona ordine"
        Me.uiPanel0Container.ResumeLayout(False)
        CType(Me.GridEXOrdine, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArchivioOrdiniBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ContactNetDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GridEXOrdine As Janus.Windows.GridEX.GridEX
    Friend WithEvents ContactNetDS As ContactNet.ContactNetDS
    Friend WithEvents ArchivioOrdiniBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ArchivioOrdiniTableAdapter As ContactNet.ContactNetDSTableAdapters.ArchivioOrdiniTableAdapter
End Class
End Namespace
