Namespace ContactNet
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDialogOrdine
    Inherits ContactNet.frmDialogBase

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ViewOrdine1 = New ContactNet.viewOrdine
        Me.btStampa = New Janus.Windows.EditControls.UIButton
        Me.btExcel = New Janus.Windows.EditControls.UIButton
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.uiPanel0Container.SuspendLayout()
        Me.SuspendLayout()
        '
        'uiPanel0Container
        '
        Me.uiPanel0Container.Controls.Add(Me.btExcel)
        Me.uiPanel0Container.Controls.Add(Me.btStampa)
        Me.uiPanel0Container.Controls.Add(Me.ViewOrdine1)
        Me.uiPanel0Container.Size = New System.Drawing.Size(1144, 596)
        Me.uiPanel0Container.Controls.SetChildIndex(Me.ViewOrdine1, 0)
        Me.uiPanel0Container.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.uiPanel0Container.Controls.SetChildIndex(Me.btnOK, 0)
        Me.uiPanel0Container.Controls.SetChildIndex(Me.btStampa, 0)
        Me.uiPanel0Container.Controls.SetChildIndex(Me.btExcel, 0)
        '
        'btnOK
        '
        Me.btnOK.Image = My.Resources.Resources.salva
        Me.btnOK.Location = New System.Drawing.Point(980, 565)
        Me.btnOK.Text = "Salva"
        '
        'btnCancel
        '
        Me.btnCancel.Image = My.Resources.Resources.Esci_32x32
        Me.btnCancel.Location = New System.Drawing.Point(1061, 565)
        '
        'ViewOrdine1
        '
        Me.ViewOrdine1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ViewOrdine1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ViewOrdine1.Location = New System.Drawing.Point(0, 0)
        Me.ViewOrdine1.Name = "ViewOrdine1"
        Me.ViewOrdine1.Size = New System.Drawing.Size(1145, 559)
        Me.ViewOrdine1.TabIndex = 8
        '
        'btStampa
        '
        Me.btStampa.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btStampa.Image = My.Resources.Resources.stampa_32
        Me.btStampa.Location = New System.Drawing.Point(899, 565)
        Me.btStampa.Name = "btStampa"
        Me.btStampa.Size = New System.Drawing.Size(75, 23)
        Me.btStampa.TabIndex = 9
        Me.btStampa.Text = "Stampa"
        '
        'btExcel
        '
        Me.btExcel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btExcel.Image = My.Resources.Resources.excel
        Me.btExcel.Location = New System.Drawing.Point(818, 565)
        Me.btExcel.Name = "btExcel"
        Me.btExcel.Size = New System.Drawing.Size(75, 23)
        Me.btExcel.TabIndex = 11
        Me.btExcel.Text = "Excel"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.DefaultExt = "XLS"
        Me.SaveFileDialog1.FileName = "Ordine"
        Me.SaveFileDialog1.Filter = "File XLS|*.XLS"
        '
        'frmDialogOrdine
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(1152, 604)
        Me.MaximizeBox = True
        Me.Name = "frmDialogOrdine"
        Me.uiPanel0Container.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ViewOrdine1 As ContactNet.viewOrdine
    Friend WithEvents btStampa As Janus.Windows.EditControls.UIButton
    Friend WithEvents btExcel As Janus.Windows.EditControls.UIButton
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
End Class
End Namespace
