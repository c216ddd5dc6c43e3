Imports ContactNet.fendalia.common

Namespace ContactNet.Tests
    ''' <summary>
    ''' The start of the program: the sign-in against the Utente table and the main window's
    ''' CurrentView, which loads a screen by type name into the window and unloads it.
    ''' </summary>
    Public Class StartTests


        ''' <summary>
        ''' A user inserted straight into Utente signs in only with both its exact name and
        ''' password. Changing or creating users through the program stores the passwords hashed,
        ''' and those users can still sign in.
        ''' </summary>
        <Fact>
        Public Sub Accesso_SoloUtenteRegistratoConLaSuaPassword()
            ' The random 12-character suffix gives a name that no other run of the test uses.
            Dim nome As String = "U" & Guid.NewGuid.ToString("N").Substring(0, 12)
            Using con As New SqlConnection(Connessione), cmd As New SqlCommand("INSERT INTO Utente (Nome, Password, Descrizione, UserIns, DataIns, Tipo) VALUES (@nome, @password, @descrizione, 'test', @data, @tipo)", con)
                cmd.Parameters.AddWithValue("@nome", nome)
                ' The Base64 SHA-1 of "segreta" as UTF-16, as the README's first user.
                cmd.Parameters.AddWithValue("@password", "IY7ecLfsZeba0ubYRdABho5g7Si=")
                cmd.Parameters.AddWithValue("@descrizione", "Agente di prova")
                cmd.Parameters.AddWithValue("@data", Now)
                ' The stored "Agente" is expected to come back as TipoUtente.agente.
                cmd.Parameters.AddWithValue("@tipo", "Agente")
                con.Open()
                cmd.ExecuteNonQuery()
            End Using

            Dim utente As CurrentUser = CurrentUser.GetInstance(nome, "segreta")
            Assert.True(utente.Autorizzato)
            Assert.Equal("Agente di prova", utente.Descrizione)
            Assert.Equal(CurrentUser.TipoUtente.agente, utente.Tipo)
            Assert.False(CurrentUser.GetInstance(nome, "sbagliata").Autorizzato)
            Assert.False(CurrentUser.GetInstance("X" & nome, "segreta").Autorizzato)

            ' Passwords set by the program are stored hashed, and sign in.
            utente.Modifica(nome, nome, "nuova", "Agente di prova", CurrentUser.TipoUtente.agente)
            ' The count query checks that neither plain password, from Modifica or from Nuovo,
            ' ended up in the Password column.
            utente.Nuovo("N" & nome, "altra", "Altro agente", CurrentUser.TipoUtente.agente)
            Assert.Equal(0, CInt(Esegui("SELECT COUNT(*) FROM Utente WHERE Password IN ('nuova', 'altra')")))
            Assert.True(CurrentUser.GetInstance(nome, "nuova").Autorizzato)
            Assert.True(CurrentUser.GetInstance("N" & nome, "altra").Autorizzato)
        End Sub

        ''' <summary>
        ''' Loading by full type name puts an instance of that screen in myView, places it inside
        ''' frmMain and raises LoadedObjectView with the name. Unloading disposes the screen and
        ''' clears myView.
        ''' </summary>
        <Fact>
        Public Sub LoadObjectView_CaricaEScaricaUnArchivioNellaFinestraPrincipale()
            Using finestra As New frmMain
                Dim vista As CurrentView = finestra.objCurrentView
                Dim caricata As String = Nothing
                Dim scaricate As Integer = 0
                AddHandler vista.LoadedObjectView, Sub(nome) caricata = nome
                AddHandler vista.UnloadedObjectView, Sub() scaricate += 1

                Assert.True(vista.LoadObjectView("ContactNet.viewArchivioAnagrafiche", New Hashtable))
                Dim archivio As viewBase = vista.myView
                Assert.IsType(Of viewArchivioAnagrafiche)(archivio)
                Assert.Same(finestra, archivio.FindForm())
                Assert.Equal("ContactNet.viewArchivioAnagrafiche", caricata)

                vista.UnloadObjectView()
                Assert.Null(vista.myView)
                Assert.True(archivio.IsDisposed)
                ' Both handlers were attached before the load, so this count covers the whole load
                ' and unload sequence: together they raise UnloadedObjectView twice.
                Assert.Equal(2, scaricate)
            End Using
        End Sub

        ''' <summary>
        ''' A type name that does not exist throws an Exception whose inner message names that type.
        ''' The screen shown before is already disposed and myView is left Nothing, so the window is
        ''' empty.
        ''' </summary>
        <Fact>
        Public Sub LoadObjectView_TipoSconosciutoLasciaLaFinestraVuota()
            Using finestra As New frmMain
                Dim vista As CurrentView = finestra.objCurrentView
                ' A real screen is loaded first so the test can check that the failed load
                ' discards it.
                vista.LoadObjectView("ContactNet.viewArchivioArticoli", New Hashtable)
                Dim archivio As viewBase = vista.myView

                Dim ex As Exception = Assert.Throws(Of Exception)(Function() vista.LoadObjectView("ContactNet.viewNonEsiste", New Hashtable))
                Assert.Contains("ContactNet.viewNonEsiste", ex.InnerException.Message)
                Assert.Null(vista.myView)
                Assert.True(archivio.IsDisposed)
            End Using
        End Sub

    End Class
End Namespace
