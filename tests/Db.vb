Imports System.Linq
Imports System.Reflection
Imports System.Windows.Forms

Namespace ContactNet.Tests
    ''' <summary>
    ''' What the tests share: the SQL Server stand-in that the program talks to, rows seeded through
    ''' parameters @p0, @p1, …, keys no other test uses, the views' Friend designer fields, the main
    ''' window, the keys a user presses and the dialogs he answers.
    ''' </summary>
    Friend Module Db

        Friend Const Connessione As String = "Data Source=127.0.0.1,1433;Initial Catalog=ContactNet;User ID=contactnet;Password=contactnet"

        Friend Function Esegui(ByVal sql As String, ByVal ParamArray valori() As Object) As Object
            Using con As New SqlConnection(Connessione), cmd As New SqlCommand(sql, con)
                For i As Integer = 0 To valori.Length - 1
                    cmd.Parameters.AddWithValue("@p" & i, valori(i))
                Next
                con.Open()
                Return cmd.ExecuteScalar()
            End Using
        End Function

        Friend Function Chiave() As String
            Return "T" & Guid.NewGuid.ToString("N").Substring(0, 12)
        End Function

        Friend Function Membro(ByVal oggetto As Object, ByVal nome As String) As Object
            Dim flags As BindingFlags = BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic
            Dim p As PropertyInfo = oggetto.GetType.GetProperty(nome, flags)
            If p IsNot Nothing Then Return p.GetValue(oggetto, Nothing)
            Return oggetto.GetType.GetField(nome, flags).GetValue(oggetto)
        End Function

        ''' <summary>The default instance of frmMain, which every screen reads, signed in.</summary>
        Friend Function Principale() As frmMain
            Dim progetto As Type = GetType(frmMain).Assembly.GetType("My.MyProject")
            Dim forms As Object = progetto.GetProperty("Forms", BindingFlags.Static Or BindingFlags.Public Or BindingFlags.NonPublic).GetValue(Nothing, Nothing)
            Dim main As frmMain = forms.GetType.GetProperty("frmMain").GetValue(forms, Nothing)
            main.utenteCorrente = fendalia.common.CurrentUser.GetInstance(True)
            Return main
        End Function

        ''' <summary>Clicks a command of the main window's ribbon; returns the screen it loaded.</summary>
        Friend Function Comando(ByVal nome As String) As viewBase
            Dim main As frmMain = Principale()
            Dim ribbon As Object = Membro(main, "Ribbon1")
            ribbon.GetType.GetMethod("OnCommandClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(ribbon, {Membro(main, nome)})
            Return main.objCurrentView.myView
        End Function

        ''' <summary>Clicks the last record of a grid of the program and presses Del, as the user does.</summary>
        Friend Sub PremiCanc(ByVal griglia As Control)
            Dim tabella As DataGridView = griglia.Controls.OfType(Of DataGridView)().First()
            Dim riga As DataGridViewRow = tabella.Rows.Cast(Of DataGridViewRow)().Last(Function(r) TypeOf r.Tag Is Janus.Windows.GridEX.GridEXRow)
            tabella.CurrentCell = riga.Cells.Cast(Of DataGridViewCell)().First(Function(c) c.Visible)
            GetType(Control).GetMethod("OnKeyDown", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(tabella, {New KeyEventArgs(Keys.Delete)})
        End Sub

        ''' <summary>After one of two lines was deleted and saved: one line left, and size/colour rows of that line only.</summary>
        Friend Sub RestaUnaRigaConLeSueTaglie(ByVal righe As String, ByVal chiave As String, ByVal numero As String)
            Dim filtro As String = " WHERE " & chiave & " = @p0"
            Assert.Equal(1, CInt(Esegui("SELECT COUNT(*) FROM " & righe & filtro, numero)))
            Assert.Equal(CInt(Esegui("SELECT Riga FROM " & righe & filtro, numero)), CInt(Esegui("SELECT SUM(Riga) FROM " & righe & "_TagliaColore" & filtro, numero)))
        End Sub

        ''' <summary>
        ''' Runs comando, which opens modal dialogs of type T, and drives each with azione as soon as
        ''' it shows; a failure inside azione closes that dialog and is thrown here.
        ''' </summary>
        Friend Sub AlDialogo(Of T As Form)(ByVal comando As Action, ByVal azione As Action(Of T))
            Dim errore As Exception = Nothing
            Dim visti As New List(Of T)
            Using timer As New Timer
                timer.Interval = 20
                AddHandler timer.Tick, Sub()
                    Dim dlg As T = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) f.Visible AndAlso Not visti.Contains(f))
                    If dlg Is Nothing Then Return
                    visti.Add(dlg)
                    Try
                        azione(dlg)
                    Catch ex As Exception
                        errore = ex
                        dlg.Close()
                    End Try
                End Sub
                timer.Start()
                comando()
            End Using
            If errore IsNot Nothing Then Throw New Exception(GetType(T).Name, errore)
            Assert.NotEmpty(visti)
        End Sub

    End Module
End Namespace
