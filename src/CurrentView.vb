' Loads one view at a time from an assembly given by path, creating it by type name through
' reflection and docking it to fill a panel container. Each load first unloads the previous view:
' its settings are saved, every control in the container is disposed and the shared ribbon is
' unmerged. A viewBaseArchivio view also has its own ribbon merged into the shared ribbon. Because
' LoadObjectView always calls UnloadObjectView, listeners receive UnloadedObjectView before every
' LoadedObjectView, even when no view was loaded.
Imports System.Windows.Forms
Imports Janus.Windows.UI.Dock
Imports Janus.Windows.Ribbon

Namespace ContactNet

    Public Class CurrentView

        Private myAssembly As System.Reflection.Assembly
        Private myAssemblyName As String
        Private myCurrentType As Type
        Private myContainer As UIPanelInnerContainer
        Public myView As viewBase
        Public myVisualStyle As Janus.Windows.Common.VisualStyleManager
        Public myPublicRibbon As Ribbon
        Public Event LoadedObjectView(ByVal currObjView As String)
        Public Event UnloadedObjectView()

        Public Sub New(ByRef myContainer As UIPanelInnerContainer, ByVal myAssemblyName As String, ByRef vs As Janus.Windows.Common.VisualStyleManager, ByRef ribbon As Ribbon)
            Try
                Me.myContainer = myContainer
                myVisualStyle = vs
                Me.myAssemblyName = myAssemblyName
                ' The assembly is loaded once here, so every later LoadObjectView resolves type
                ' names against this same file.
                myAssembly = System.Reflection.Assembly.LoadFrom(myAssemblyName)
                myPublicRibbon = ribbon
            Catch ex As Exception
                Throw New Exception("Errore nella visualizzazione della view.", ex)
            End Try

        End Sub

        Public Sub UnloadObjectView()
            If Not myView Is Nothing Then
                ' Settings are saved before the controls are disposed, while the view still holds
                ' its state.
                myView.SaveSettings()
            End If

            CancellaControlli()

            If Not myView Is Nothing Then
                myView = Nothing
                ' This runs for any loaded view, whatever its type.
                myPublicRibbon.UnmergeRibbon()
                GC.Collect()

            End If
            RaiseEvent UnloadedObjectView()
        End Sub

        Public Function LoadObjectView(ByVal currObjView As String, ByVal params As Hashtable) As Boolean
            Dim splash As New frmSplashWait
            Try
                splash.Show(frmMain)
                splash.Update()

                UnloadObjectView()

                ' GetType needs the full type name, namespace included, and returns Nothing for an
                ' unknown name instead of throwing, hence the explicit check.
                myCurrentType = myAssembly.GetType(currObjView)
                If myCurrentType Is Nothing Then
                    Throw New Exception("Non riesco a caricare l'oggetto " & currObjView)
                End If

                myView = Nothing
                ' The container stays hidden while the new view is added and docked; the catch
                ' shows it again so a failure does not leave it hidden.
                myContainer.Visible = False

                Dim obj As Object = Activator.CreateInstance(myCurrentType)
                ' CType throws when the created type does not derive from viewBase, and the catch
                ' wraps that error.
                myView = CType(obj, viewBase)


                If TypeOf myView Is viewBaseArchivio Then
                    myPublicRibbon.MergeRibbon(TryCast(myView, viewBaseArchivio).Ribbon1)
                End If

                myContainer.Controls.Add(myView)
                myView.Dock = DockStyle.Fill
                System.Windows.Forms.Application.DoEvents()

                myContainer.Visible = True
                System.Windows.Forms.Application.DoEvents()
                ' The splash closes before start and LoadSettings run, so it is not shown during
                ' the view's own loading.
                splash.Close()

                myView.start(params)
                myView.LoadSettings()

                RaiseEvent LoadedObjectView(currObjView)
                Return True
            Catch ex As Exception
                myContainer.Visible = True
                ' The IsDisposed check skips Close when the splash was already closed on the
                ' success path before start or LoadSettings threw.
                If Not splash.IsDisposed Then splash.Close()
                Throw New Exception("He he ...", ex)

            End Try
        End Function

        ''' <summary>
        ''' Removes the current view by disposing each child of the container; UnloadObjectView
        ''' calls it before clearing the view reference.
        ''' </summary>
        Private Sub CancellaControlli()
            For Each win As Control In myContainer.Controls
                win.Dispose()
                System.Windows.Forms.Application.DoEvents()
            Next
        End Sub


    End Class

End Namespace
