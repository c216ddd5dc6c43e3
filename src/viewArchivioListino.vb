' Loads the temporary price-list table into an editable grid when the form opens and saves the
' grid's edits back to the database through the table adapter. New grid rows get their key and
' insertion time as they are added.
Imports ContactNet.fendalia.common

Namespace ContactNet
Public Class viewArchivioListino

    Public Sub New()
        MyBase.New()
        sNomeArchivio = "ListinoCampionario"
        Me.InitializeComponent()
        Me.btSalva.Visible = True

    End Sub
    Private Sub viewArchivioListino_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Ar_Listini_tmpTableAdapter.Fill(Me.ContactNetDS.Ar_Listini_tmp)
    End Sub
    
    Public Overrides Sub salva()
        MyBase.salva()
        ' Pending grid edits are pushed into the table before the adapter writes it, and
        ' AcceptChanges then marks the rows unchanged.
        Me.GridEX1.UpdateData()
        Me.Ar_Listini_tmpTableAdapter.Update(Me.ContactNetDS.Ar_Listini_tmp)
        Me.ContactNetDS.Ar_Listini_tmp.AcceptChanges()
    End Sub

    Private Sub GridEX1_RecordAdded(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GridEX1.RecordAdded
        ' A new row gets the key and the insertion date, which no user types.
        Dim riga As DataRowView = Me.GridEX1.CurrentRow.DataRow
        riga("ID") = Guid.NewGuid
        riga("DtaIns") = Now
    End Sub
End Class
End Namespace
