Namespace ContactNet
Public Class viewBase


    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    Protected Sub SetComboValueList(ByRef list As Object, _
                        ByVal display As String, _
                        ByVal value As String, _
                        ByVal control As System.Windows.Forms.ComboBox, _
                        ByVal dataSource As Object, _
                        ByVal dataMember As String)
        control.DataSource = list
        control.DisplayMember = display
        control.ValueMember = value
        ' Bound last, after ValueMember is set, so SelectedValue holds the ValueMember field.
        SetBinding(control, "SelectedValue", dataSource, dataMember)
    End Sub

    Protected Sub SetBinding(ByVal control As System.Windows.Forms.Control, _
                           ByVal propertyName As String, _
                           ByVal dataSource As Object, _
                           ByVal dataMember As String)
        ' Clearing first lets a control be rebound; adding a second binding to the same property
        ' throws.
        control.DataBindings.Clear()
        control.DataBindings.Add(propertyName, dataSource, dataMember)
    End Sub

    ''' <summary>
    ''' Copies a customer's shipping site into the *_Sped fields of an order or document header.
    ''' The site code is kept from its seventh character onward; for "ABCDEF123" this stores
    ''' "123".
    ''' </summary>
    Protected Shared Sub copiaSpedizione(ByVal sede As DataRow, ByVal testata As DataRow)
        testata("ID_Sped") = sede("ID").ToString
        testata("Codice_Sped") = Mid(sede("Codice"), 7)
        testata("RagioneSociale_Sped") = sede("RagioneSociale")
        testata("RagioneSociale2_Sped") = sede("RagioneSociale2")
        testata("Indirizzo_Sped") = sede("Indirizzo")
        testata("Cap_Sped") = sede("Cap")
        testata("Localita_Sped") = sede("Localita")
        testata("Provincia_Sped") = sede("Provincia")
    End Sub

    Protected parametri As Hashtable
    Protected bResetSettings As Boolean = False


    Public Overridable Sub start(ByVal params As Hashtable)
        parametri = params
    End Sub

    Public Overridable Sub SaveSettings()
    End Sub

    Public Overridable Sub LoadSettings()
    End Sub

    Public Function getSettingFileName() As String
        ' Each derived screen gets its own file, e.g. "ContactNet.viewX.xml", relative to the
        ' current directory.
        Return Me.GetType.FullName & ".xml"
    End Function
    Public Sub resetSettings()
        ' File.Delete passes over a layout that was never saved.
        IO.File.Delete(getSettingFileName())
        Me.bResetSettings = True
        frmMain.objCurrentView.LoadObjectView(Me.GetType.FullName, Me.parametri)
    End Sub
    


End Class
End Namespace
