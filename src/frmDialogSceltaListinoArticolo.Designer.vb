Namespace ContactNet
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDialogSceltaListinoArticolo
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDialogSceltaListinoArticolo))
        Me.Label1 = New System.Windows.Forms.Label
        Me.UiGroupBox1 = New Janus.Windows.EditControls.UIGroupBox
        Me.DescrizioneEditBox = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.CodiceEditBox = New Janus.Windows.GridEX.EditControls.EditBox
        Me.UiGroupBox2 = New Janus.Windows.EditControls.UIGroupBox
        Me.GridEX1 = New Janus.Windows.GridEX.GridEX
        Me.Ar_ListiniBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ContactNetDS = New ContactNet.ContactNetDS
        Me.Ar_ListiniTableAdapter = New ContactNet.ContactNetDSTableAdapters.Ar_ListiniTableAdapter
        Me.uiPanel0Container.SuspendLayout()
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox1.SuspendLayout()
        CType(Me.UiGroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox2.SuspendLayout()
        CType(Me.GridEX1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ar_ListiniBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ContactNetDS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uiPanel0Container
        '
        Me.uiPanel0Container.Controls.Add(Me.UiGroupBox1)
        Me.uiPanel0Container.Controls.Add(Me.UiGroupBox2)
        Me.uiPanel0Container.Size = New System.Drawing.Size(451, 296)
        Me.uiPanel0Container.Controls.SetChildIndex(Me.UiGroupBox2, 0)
        Me.uiPanel0Container.Controls.SetChildIndex(Me.UiGroupBox1, 0)
        Me.uiPanel0Container.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.uiPanel0Container.Controls.SetChildIndex(Me.btnOK, 0)
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(368, 265)
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(287, 265)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 13)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Codice"
        '
        'UiGroupBox1
        '
        Me.UiGroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox1.Controls.Add(Me.DescrizioneEditBox)
        Me.UiGroupBox1.Controls.Add(Me.Label2)
        Me.UiGroupBox1.Controls.Add(Me.CodiceEditBox)
        Me.UiGroupBox1.Controls.Add(Me.Label1)
        Me.UiGroupBox1.Location = New System.Drawing.Point(8, 8)
        Me.UiGroupBox1.Name = "UiGroupBox1"
        Me.UiGroupBox1.Size = New System.Drawing.Size(436, 116)
        Me.UiGroupBox1.TabIndex = 9
        Me.UiGroupBox1.Text = "Articolo"
        '
        'DescrizioneEditBox
        '
        Me.DescrizioneEditBox.Location = New System.Drawing.Point(74, 53)
        Me.DescrizioneEditBox.Name = "DescrizioneEditBox"
        Me.DescrizioneEditBox.Size = New System.Drawing.Size(346, 20)
        Me.DescrizioneEditBox.TabIndex = 11
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 53)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(62, 13)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "Descrizione"
        '
        'CodiceEditBox
        '
        Me.CodiceEditBox.Location = New System.Drawing.Point(74, 27)
        Me.CodiceEditBox.Name = "CodiceEditBox"
        Me.CodiceEditBox.Size = New System.Drawing.Size(177, 20)
        Me.CodiceEditBox.TabIndex = 9
        '
        'UiGroupBox2
        '
        Me.UiGroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox2.Controls.Add(Me.GridEX1)
        Me.UiGroupBox2.Location = New System.Drawing.Point(9, 130)
        Me.UiGroupBox2.Name = "UiGroupBox2"
        Me.UiGroupBox2.Size = New System.Drawing.Size(435, 123)
        Me.UiGroupBox2.TabIndex = 10
        Me.UiGroupBox2.Text = "Listino"
        '
        'GridEX1
        '
        Me.GridEX1.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.GridEX1.DataSource = Me.Ar_ListiniBindingSource
        GridEX1_DesignTimeLayout.LayoutString = resources.GetString("GridEX1_DesignTimeLayout.LayoutString")
        Me.GridEX1.DesignTimeLayout = GridEX1_DesignTimeLayout
        Me.GridEX1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridEX1.GroupByBoxVisible = False
        Me.GridEX1.Location = New System.Drawing.Point(3, 16)
        Me.GridEX1.Name = "GridEX1"
        Me.GridEX1.Size = New System.Drawing.Size(429, 104)
        Me.GridEX1.TabIndex = 0
        '
        'Ar_ListiniBindingSource
        '
        Me.Ar_ListiniBindingSource.DataMember = "Ar_Listini"
        Me.Ar_ListiniBindingSource.DataSource = Me.ContactNetDS
        '
        'ContactNetDS
        '
        Me.ContactNetDS.DataSetName = "ContactNetDS"
        Me.ContactNetDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Ar_ListiniTableAdapter
        '
        Me.Ar_ListiniTableAdapter.ClearBeforeFill = True
        '
        'frmDialogSceltaListinoArticolo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(459, 304)
        Me.Name = "frmDialogSceltaListinoArticolo"
        Me.Text = "Seleziona listino articolo"
        Me.uiPanel0Container.ResumeLayout(False)
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox1.ResumeLayout(False)
        Me.UiGroupBox1.PerformLayout()
        CType(Me.UiGroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox2.ResumeLayout(False)
        CType(Me.GridEX1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ar_ListiniBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ContactNetDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents UiGroupBox1 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DescrizioneEditBox As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CodiceEditBox As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents UiGroupBox2 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents GridEX1 As Janus.Windows.GridEX.GridEX
    Friend WithEvents ContactNetDS As ContactNet.ContactNetDS
    Friend WithEvents Ar_ListiniBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Ar_ListiniTableAdapter As ContactNet.ContactNetDSTableAdapters.Ar_ListiniTableAdapter
End Class
End Namespace
