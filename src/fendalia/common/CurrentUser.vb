Namespace ContactNet.fendalia.common
Public Class CurrentUser
    ''' <summary>
    ''' Shared holder that each parameterized GetInstance overload replaces with a new object, so
    ''' references obtained earlier keep pointing to the old user.
    ''' </summary>
    Private Shared myInstance As CurrentUser
    ''' <summary>
    ''' Table adapter through which Nuovo, Cancella, Modifica and Accedi do all their database work.
    ''' </summary>
    Private utenteTA As New ContactNetDSTableAdapters.UtenteTableAdapter
    Private mNome As String
    Private mDescrizione As String
    Private mAutorizzato As Boolean
    Private mTipo As TipoUtente

    Public Enum TipoUtente
        agente
        sede
    End Enum

    Public ReadOnly Property Nome() As String
        Get
            Return mNome
        End Get
    End Property
    Public ReadOnly Property Descrizione() As String
        Get
            Return mDescrizione
        End Get
    End Property
    Public ReadOnly Property Autorizzato() As Boolean
        Get
            Return mAutorizzato
        End Get
    End Property
    Public ReadOnly Property Tipo() As TipoUtente
        Get
            Return mTipo
        End Get
    End Property

    ''' <summary>
    ''' Returns whatever the last parameterized overload created, or Nothing if neither has run yet.
    ''' </summary>
    Public Shared Function GetInstance() As CurrentUser
        Return myInstance
    End Function

    Public Shared Function GetInstance(ByVal DefaultUser As Boolean) As CurrentUser
        myInstance = New CurrentUser(DefaultUser)
        Return myInstance
    End Function
    Public Shared Function GetInstance(ByVal Nome As String, ByVal Password As String) As CurrentUser
        myInstance = New CurrentUser(Nome, Password)
        Return myInstance
    End Function

    ''' <summary>
    ''' With DefaultUser True the user is "Default", authorized and of type sede; otherwise it is
    ''' empty and unauthorized, with mTipo left at the enum default, agente.
    ''' </summary>
    Private Sub New(Optional ByVal DefaultUser As Boolean = False)
        If DefaultUser Then
            mNome = "Default"
            mDescrizione = "Utente di default."
            mAutorizzato = True
            mTipo = TipoUtente.sede
        Else
            mNome = ""
            mDescrizione = ""
            mAutorizzato = False
        End If
    End Sub

    ''' <summary>
    ''' Starts from an empty, unauthorized agente state that Accedi overwrites only when the
    ''' credentials match a row.
    ''' </summary>
    Private Sub New(ByVal Nome As String, ByVal Password As String)
        mNome = ""
        mDescrizione = ""
        mTipo = TipoUtente.agente
        mAutorizzato = False
        Accedi(Nome, Password)
    End Sub

    ''' <summary>
    ''' Stores the password only as its Encrypt hash, records the current user's name as creator,
    ''' and leaves DataMod as Nothing and userMod empty.
    ''' </summary>
    Public Sub Nuovo(ByVal Nome As String, ByVal Password As String, ByVal Descrizione As String, ByVal Tipo As TipoUtente)
        Dim data As Date? = Nothing
        utenteTA.Insert(Nome:=Nome, _
            Password:=Encrypt(Password), _
            Descrizione:=Descrizione, _
            userIns:=Me.mNome, _
            DataIns:=Now(), _
            tipo:=Tipo.ToString, _
            userMod:="", _
            DataMod:=data)
    End Sub

    Public Sub Cancella(ByVal Nome As String)
        utenteTA.DeleteByNome(Nome)
    End Sub

    ''' <summary>
    ''' NomeOriginale locates the row, and every field including the password is replaced, so an
    ''' unchanged password must still be passed in plain text to keep the same hash.
    ''' </summary>
    Public Sub Modifica(ByVal NomeOriginale As String, _
                        ByVal NuovoNome As String, _
                        ByVal NuovaPassword As String, _
                        ByVal NuovaDescrizione As String, _
                        ByVal NuovoTipo As TipoUtente)
        utenteTA.UpdateUtente(Nome:=NuovoNome, _
             Password:=Encrypt(NuovaPassword), _
             Descrizione:=NuovaDescrizione, _
             tipo:=NuovoTipo.ToString, _
             DataMod:=Now, _
             userMod:=Me.mNome, _
             Original_Nome:=NomeOriginale)
    End Sub

    ''' <summary>
    ''' The password is hashed before the query, so it matches only rows stored through Nuovo or
    ''' Modifica; the returned count is the number of rows filled.
    ''' </summary>
    Public Sub Accedi(ByVal Nome As String, ByVal Password As String)
        Dim test As Integer
        Dim dt As New ContactNetDS.UtenteDataTable
        test = utenteTA.FillByNomeAndPassword(dt, Nome:=Nome, Password:=Encrypt(Password))
        ' On no match only the authorization flag is reset; name, description and type keep their
        ' earlier values.
        If test = 0 Then
            mAutorizzato = False
        Else
            mAutorizzato = True
            mNome = dt.Rows(0).Item("Nome")
            mDescrizione = dt.Rows(0).Item("Descrizione")
            ' Lowercasing lets stored text such as "SEDE" parse to TipoUtente.sede; text matching
            ' neither member makes Enum.Parse throw.
            mTipo = [Enum].Parse(GetType(TipoUtente), dt.Rows(0).Item("Tipo").ToString.ToLower)
        End If
        dt.Dispose()
    End Sub


    ''' <summary>
    ''' SHA-1 over the UTF-16 bytes of the text, Base64 encoded, so equal input always gives the
    ''' same 28-character string, which is what lets Accedi compare against stored values.
    ''' </summary>
    Private Function Encrypt(ByVal strText As String) As String
        Dim objSHA As New Security.Cryptography.SHA1Managed
        Dim byteHash() As Byte

        Dim objUnicodeEncoding As New Text.UnicodeEncoding
        byteHash = objSHA.ComputeHash(objUnicodeEncoding.GetBytes(strText))

        Return (Convert.ToBase64String(byteHash))
    End Function
End Class
End Namespace
