' Stand-in for the Janus Windows Forms controls: command bars, commands and context menus
' (namespace Janus.Windows.UI.CommandBars), written from this program's callers on top of
' System.Windows.Forms.

Imports Janus.Windows.UI

Namespace Janus.Windows.UI.CommandBars

    ''' <summary>
    ''' Models command bars, context menus and shortcut keys on top of Windows Forms tool strips. A
    ''' UICommandManager holds the master commands, while bars and menus hold copies matched to a
    ''' master by Key. CommandItems.Fill turns these copies into tool strip items: a copy's
    ''' non-empty text, image or sub-commands override the master's, and an item is hidden or
    ''' disabled when either the copy or the master says False. Any change to a command in a
    ''' collection rebuilds the bars that own it, except between BeginInit and EndInit. Context
    ''' menus are rebuilt each time they open. Clicks, and shortcut keys caught by a message filter,
    ''' raise CommandClick.
    ''' </summary>
    Public Enum BarsDockStyle
        Top
        Bottom
        Left
        Right
        Floating
    End Enum

    Public Enum View
        Standard
        Office
    End Enum

    Public Class CommandEventArgs
        Inherits EventArgs

        Private ReadOnly mCommand As UICommand

        Public Sub New(ByVal command As UICommand)
            mCommand = command
        End Sub

        Public ReadOnly Property Command As UICommand
            Get
                Return mCommand
            End Get
        End Property
    End Class

    Public Delegate Sub CommandEventHandler(ByVal sender As Object, ByVal e As CommandEventArgs)

    ''' <summary>
    ''' A command. The manager holds the commands themselves; bars and menus hold copies that name a
    ''' command by Key and take its text, image, visibility and state from it.
    ''' </summary>
    Public Class UICommand
        Inherits Component

        Private mKey As String = ""
        Private mText As String = ""
        Private mImage As Image
        Private mVisible As InheritableBoolean = InheritableBoolean.Default
        Private mEnabled As InheritableBoolean = InheritableBoolean.Default
        Private ReadOnly mCommands As UICommandCollection

        Friend Event Changed As EventHandler

        Public Sub New()
            mCommands = New UICommandCollection(AddressOf OnChanged)
        End Sub

        Public Sub New(ByVal key As String)
            Me.New()
            mKey = If(key, "")
        End Sub

        Public Property Name As String

        Public Property Key As String
            Get
                Return mKey
            End Get
            Set(ByVal value As String)
                mKey = If(value, "")
                OnChanged()
            End Set
        End Property

        Public Property Text As String
            Get
                Return mText
            End Get
            Set(ByVal value As String)
                mText = If(value, "")
                OnChanged()
            End Set
        End Property

        Public Property Image As Image
            Get
                Return mImage
            End Get
            Set(ByVal value As Image)
                mImage = value
                OnChanged()
            End Set
        End Property

        ''' <summary>Key combination that runs the command while its container's form is active.</summary>
        Public Property Shortcut As Shortcut

        Public Property Visible As InheritableBoolean
            Get
                Return mVisible
            End Get
            Set(ByVal value As InheritableBoolean)
                mVisible = value
                OnChanged()
            End Set
        End Property

        Public Property Enabled As InheritableBoolean
            Get
                Return mEnabled
            End Get
            Set(ByVal value As InheritableBoolean)
                mEnabled = value
                OnChanged()
            End Set
        End Property

        ''' <summary>Sub-commands, shown as a drop-down.</summary>
        Public ReadOnly Property Commands As UICommandCollection
            Get
                Return mCommands
            End Get
        End Property

        Private Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

    End Class

    Public Class UICommandCollection
        Inherits System.Collections.ObjectModel.Collection(Of UICommand)

        Private ReadOnly mChanged As Action

        Friend Sub New(ByVal changed As Action)
            mChanged = changed
        End Sub

        Public Sub AddRange(ByVal commands As UICommand())
            For Each c As UICommand In commands
                Add(c)
            Next
        End Sub

        ''' <summary>The command with the given key, or Nothing.</summary>
        Default Public Overloads ReadOnly Property Item(ByVal key As String) As UICommand
            Get
                For Each c As UICommand In Me
                    If String.Equals(c.Key, key, StringComparison.Ordinal) Then Return c
                Next
                Return Nothing
            End Get
        End Property

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As UICommand)
            If item Is Nothing OrElse Contains(item) Then Return
            MyBase.InsertItem(index, item)
            AddHandler item.Changed, AddressOf Item_Changed
            If mChanged IsNot Nothing Then mChanged()
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            RemoveHandler Me(index).Changed, AddressOf Item_Changed
            MyBase.RemoveItem(index)
            If mChanged IsNot Nothing Then mChanged()
        End Sub

        Private Sub Item_Changed(ByVal sender As Object, ByVal e As EventArgs)
            If mChanged IsNot Nothing Then mChanged()
        End Sub
    End Class

    ''' <summary>Builds tool strip items for commands and sends their clicks to the manager.</summary>
    Friend NotInheritable Class CommandItems

        Private Sub New()
        End Sub

        ''' <summary>The manager's command for a copy, found by Key; the copy itself when there is none.</summary>
        Friend Shared Function Resolve(ByVal manager As UICommandManager, ByVal copy As UICommand) As UICommand
            If manager IsNot Nothing Then
                Dim master As UICommand = manager.Commands(copy.Key)
                If master IsNot Nothing Then Return master
            End If
            Return copy
        End Function

        Friend Shared Sub Fill(ByVal items As ToolStripItemCollection, ByVal commands As UICommandCollection, ByVal manager As UICommandManager, ByVal menu As UIContextMenu, ByVal inMenu As Boolean)
            items.Clear()
            For Each copy As UICommand In commands
                Dim cmd As UICommand = Resolve(manager, copy)
                Dim subCommands As UICommandCollection = If(copy.Commands.Count > 0, copy.Commands, cmd.Commands)
                Dim text As String = If(copy.Text <> "", copy.Text, cmd.Text)
                Dim item As ToolStripItem
                If subCommands.Count > 0 Then
                    Dim dd As ToolStripDropDownItem = If(inMenu, CType(New ToolStripMenuItem(text), ToolStripDropDownItem), New ToolStripDropDownButton(text))
                    Fill(dd.DropDownItems, subCommands, manager, menu, True)
                    item = dd
                ElseIf inMenu Then
                    Dim mi As New ToolStripMenuItem(text)
                    If cmd.Shortcut <> Shortcut.None Then mi.ShortcutKeyDisplayString = New KeysConverter().ConvertToString(CType(cmd.Shortcut, Keys))
                    item = mi
                Else
                    item = New ToolStripButton(text)
                End If
                item.Image = If(copy.Image, cmd.Image)
                item.Visible = cmd.Visible <> InheritableBoolean.False AndAlso copy.Visible <> InheritableBoolean.False
                item.Enabled = cmd.Enabled <> InheritableBoolean.False AndAlso copy.Enabled <> InheritableBoolean.False
                item.Tag = cmd
                AddHandler item.Click, Sub(s, e)
                                           If menu IsNot Nothing Then menu.OnCommandClick(cmd)
                                           If manager IsNot Nothing Then manager.OnCommandClick(cmd)
                                       End Sub
                items.Add(item)
            Next
        End Sub
    End Class

    ''' <summary>
    ''' Holds the commands, bars and context menus of a container and raises CommandClick for every
    ''' command clicked in them or reached by its shortcut key.
    ''' </summary>
    Public Class UICommandManager
        Inherits Component
        Implements ISupportInitialize, IMessageFilter

        Private Const WM_KEYDOWN As Integer = &H100
        Private Const WM_SYSKEYDOWN As Integer = &H104

        Private ReadOnly mCommands As UICommandCollection
        Private ReadOnly mBars As UICommandBarCollection
        Private ReadOnly mMenus As UIContextMenuCollection
        Private ReadOnly mUsers As New List(Of Object)
        Private mContainer As Control
        Private mFiltering As Boolean
        Private mInit As Integer

        Public Event CommandClick As CommandEventHandler

        Public Sub New()
            mCommands = New UICommandCollection(AddressOf Refresh)
            mBars = New UICommandBarCollection(Me)
            mMenus = New UIContextMenuCollection(Me)
        End Sub

        Public Sub New(ByVal container As IContainer)
            Me.New()
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public ReadOnly Property Commands As UICommandCollection
            Get
                Return mCommands
            End Get
        End Property

        Public ReadOnly Property CommandBars As UICommandBarCollection
            Get
                Return mBars
            End Get
        End Property

        Public ReadOnly Property ContextMenus As UIContextMenuCollection
            Get
                Return mMenus
            End Get
        End Property

        Public Property Id As Guid
        Public Property TopRebar As UIRebar
        Public Property BottomRebar As UIRebar
        Public Property LeftRebar As UIRebar
        Public Property RightRebar As UIRebar

        ''' <summary>The control whose form must be active for the shortcut keys to run commands.</summary>
        Public Property ContainerControl As Control
            Get
                Return mContainer
            End Get
            Set(ByVal value As Control)
                mContainer = value
                If value IsNot Nothing AndAlso Not mFiltering Then
                    Application.AddMessageFilter(Me)
                    mFiltering = True
                End If
            End Set
        End Property

        ''' <summary>Gives the control a right-click menu with the menu's commands.</summary>
        Public Sub SetContextMenu(ByVal control As Control, ByVal menu As UIContextMenu)
            If control Is Nothing Then Return
            If menu IsNot Nothing AndAlso menu.CommandManager Is Nothing Then menu.CommandManager = Me
            control.ContextMenuStrip = menu
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            mInit += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If mInit > 0 Then mInit -= 1
            If mInit = 0 Then Refresh()
        End Sub

        Friend Sub Register(ByVal user As Object)
            If Not mUsers.Contains(user) Then mUsers.Add(user)
        End Sub

        Friend Sub Unregister(ByVal user As Object)
            mUsers.Remove(user)
        End Sub

        ''' <summary>Rebuilds the bars so they show the commands' current text and state.</summary>
        Private Sub Refresh()
            If mInit > 0 Then Return
            For Each b As UICommandBar In mBars
                b.Rebuild()
            Next
            For Each u As Object In mUsers.ToArray()
                Dim b As UICommandBar = TryCast(u, UICommandBar)
                If b IsNot Nothing AndAlso Not mBars.Contains(b) Then b.Rebuild()
            Next
        End Sub

        Friend Sub OnCommandClick(ByVal command As UICommand)
            RaiseEvent CommandClick(Me, New CommandEventArgs(command))
        End Sub

        Private Function PreFilterMessage(ByRef m As Message) As Boolean Implements IMessageFilter.PreFilterMessage
            If m.Msg <> WM_KEYDOWN AndAlso m.Msg <> WM_SYSKEYDOWN Then Return False
            If mContainer Is Nothing OrElse mContainer.IsDisposed OrElse Not mContainer.Visible Then Return False
            ' Only keys sent to a control on the container's own form count.
            Dim form As Form = mContainer.FindForm()
            Dim target As Control = Control.FromChildHandle(m.HWnd)
            If form Is Nothing OrElse target Is Nothing OrElse target.FindForm() IsNot form Then Return False
            Dim keys As Keys = CType(m.WParam.ToInt64() And &HFFFF, Keys) Or Control.ModifierKeys
            For Each cmd As UICommand In mCommands
                If cmd.Shortcut <> Shortcut.None AndAlso CType(cmd.Shortcut, Keys) = keys _
                   AndAlso cmd.Visible <> InheritableBoolean.False AndAlso cmd.Enabled <> InheritableBoolean.False Then
                    OnCommandClick(cmd)
                    Return True
                End If
            Next
            Return False
        End Function

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If mFiltering Then
                Application.RemoveMessageFilter(Me)
                mFiltering = False
            End If
            MyBase.Dispose(disposing)
        End Sub

    End Class

    Public Class UICommandBarCollection
        Inherits System.Collections.ObjectModel.Collection(Of UICommandBar)

        Private ReadOnly mManager As UICommandManager
        Private ReadOnly mRebar As UIRebar

        Friend Sub New(ByVal manager As UICommandManager)
            mManager = manager
        End Sub

        Friend Sub New(ByVal rebar As UIRebar)
            mRebar = rebar
        End Sub

        Public Sub AddRange(ByVal bars As UICommandBar())
            For Each b As UICommandBar In bars
                Add(b)
            Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As UICommandBar)
            If item Is Nothing OrElse Contains(item) Then Return
            MyBase.InsertItem(index, item)
            If mManager IsNot Nothing AndAlso item.CommandManager Is Nothing Then item.CommandManager = mManager
            If mRebar IsNot Nothing Then mRebar.HostBar(item)
        End Sub
    End Class

    Public Class UIContextMenuCollection
        Inherits System.Collections.ObjectModel.Collection(Of UIContextMenu)

        Private ReadOnly mManager As UICommandManager

        Friend Sub New(ByVal manager As UICommandManager)
            mManager = manager
        End Sub

        Public Sub AddRange(ByVal menus As UIContextMenu())
            For Each m As UIContextMenu In menus
                Add(m)
            Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As UIContextMenu)
            If item Is Nothing OrElse Contains(item) Then Return
            MyBase.InsertItem(index, item)
            If item.CommandManager Is Nothing Then item.CommandManager = mManager
        End Sub
    End Class

    ''' <summary>A tool bar showing its commands; it sits in a rebar, or floats in a small window.</summary>
    Public Class UICommandBar
        Inherits ToolStrip
        Implements ISupportInitialize

        Private ReadOnly mCommands As UICommandCollection
        Private mManager As UICommandManager
        Private mDockStyle As BarsDockStyle = BarsDockStyle.Top
        Private mClosed As Boolean
        Private mInit As Integer
        Private mFloatForm As Form

        Public Sub New()
            MyBase.New()
            mCommands = New UICommandCollection(AddressOf Rebuild)
            GripStyle = ToolStripGripStyle.Hidden
        End Sub

        Public ReadOnly Property Commands As UICommandCollection
            Get
                Return mCommands
            End Get
        End Property

        Public Property CommandManager As UICommandManager
            Get
                Return mManager
            End Get
            Set(ByVal value As UICommandManager)
                If mManager IsNot Nothing Then mManager.Unregister(Me)
                mManager = value
                If value IsNot Nothing Then value.Register(Me)
                Rebuild()
            End Set
        End Property

        Public Shadows Property AllowMerge As InheritableBoolean = InheritableBoolean.Default
        Public Property ShowAddRemoveButton As InheritableBoolean = InheritableBoolean.Default
        Public Property ShowCustomizeButton As InheritableBoolean = InheritableBoolean.Default
        Public Property FullRow As Boolean
        Public Property Key As String
        Public Property MergeRowOrder As Integer
        Public Property RowIndex As Integer
        Public Property View As View
        Public Property FloatingSize As Size

        ''' <summary>Where the bar is: in its manager's rebar for that side, or floating in its own window.</summary>
        Public Property DockStyle As BarsDockStyle
            Get
                Return mDockStyle
            End Get
            Set(ByVal value As BarsDockStyle)
                If mDockStyle = value Then Return
                mDockStyle = value
                If value = BarsDockStyle.Floating Then
                    Float()
                Else
                    DockBack()
                End If
            End Set
        End Property

        Friend ReadOnly Property IsClosed As Boolean
            Get
                Return mClosed
            End Get
        End Property

        ''' <summary>Hides the bar (and its floating window).</summary>
        Public Sub Close()
            mClosed = True
            Visible = False
            If mFloatForm IsNot Nothing Then mFloatForm.Hide()
        End Sub

        Private Sub Float()
            Dim host As Control = If(mManager IsNot Nothing, mManager.ContainerControl, Nothing)
            Dim owner As Form = If(host IsNot Nothing, host.FindForm(), If(Parent IsNot Nothing, Parent.FindForm(), Nothing))
            If Parent IsNot Nothing Then Parent.Controls.Remove(Me)
            If mFloatForm Is Nothing Then
                mFloatForm = New Form With {.FormBorderStyle = FormBorderStyle.SizableToolWindow, .ShowInTaskbar = False,
                                            .StartPosition = FormStartPosition.Manual, .Text = Text}
                mFloatForm.ClientSize = If(FloatingSize.Width > 0 AndAlso FloatingSize.Height > 0, FloatingSize,
                                           New Size(Math.Max(PreferredSize.Width, 100), Height))
                AddHandler mFloatForm.FormClosing, Sub(s, e)
                                                       If e.CloseReason = CloseReason.UserClosing Then
                                                           e.Cancel = True
                                                           Close()
                                                       End If
                                                   End Sub
            End If
            Dock = System.Windows.Forms.DockStyle.Top
            mFloatForm.Controls.Add(Me)
            ' Shown once the caller is done, so a bar closed right after floating never appears.
            If owner IsNot Nothing AndAlso owner.IsHandleCreated Then
                owner.BeginInvoke(New Action(Sub()
                                                 If Not mClosed AndAlso mDockStyle = BarsDockStyle.Floating AndAlso Not owner.IsDisposed Then
                                                     mFloatForm.Show(owner)
                                                 End If
                                             End Sub))
            End If
        End Sub

        Private Sub DockBack()
            Dim rebar As UIRebar = Nothing
            If mManager IsNot Nothing Then
                Select Case mDockStyle
                    Case BarsDockStyle.Top : rebar = mManager.TopRebar
                    Case BarsDockStyle.Bottom : rebar = mManager.BottomRebar
                    Case BarsDockStyle.Left : rebar = mManager.LeftRebar
                    Case BarsDockStyle.Right : rebar = mManager.RightRebar
                End Select
            End If
            If mFloatForm IsNot Nothing Then mFloatForm.Hide()
            If rebar IsNot Nothing Then rebar.HostBar(Me)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            mInit += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If mInit > 0 Then mInit -= 1
            If mInit = 0 Then Rebuild()
        End Sub

        Friend Sub Rebuild()
            If mInit > 0 OrElse IsDisposed Then Return
            CommandItems.Fill(Items, mCommands, mManager, Nothing, False)
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then
                If mManager IsNot Nothing Then mManager.Unregister(Me)
                If mFloatForm IsNot Nothing Then
                    mFloatForm.Dispose()
                    mFloatForm = Nothing
                End If
            End If
            MyBase.Dispose(disposing)
        End Sub

    End Class

    ''' <summary>The strip along one side of a container that holds command bars; it takes the size of its visible bars.</summary>
    Public Class UIRebar
        Inherits Panel
        Implements ISupportInitialize

        Private ReadOnly mBars As UICommandBarCollection
        Private mInit As Integer

        Public Sub New()
            mBars = New UICommandBarCollection(Me)
        End Sub

        Public ReadOnly Property CommandBars As UICommandBarCollection
            Get
                Return mBars
            End Get
        End Property

        Public Property CommandManager As UICommandManager

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            mInit += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If mInit > 0 Then mInit -= 1
            If mInit = 0 Then FitToBars()
        End Sub

        Friend Sub HostBar(ByVal bar As UICommandBar)
            If Not mBars.Contains(bar) Then mBars.Add(bar)
            If bar.Parent IsNot Me Then Controls.Add(bar)
        End Sub

        Private ReadOnly Property Horizontal As Boolean
            Get
                Return Dock <> DockStyle.Left AndAlso Dock <> DockStyle.Right
            End Get
        End Property

        Protected Overrides Sub OnControlAdded(ByVal e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            Dim bar As UICommandBar = TryCast(e.Control, UICommandBar)
            If bar IsNot Nothing Then
                If Not mBars.Contains(bar) Then mBars.Add(bar)
                AddHandler bar.VisibleChanged, AddressOf Bar_Changed
                AddHandler bar.SizeChanged, AddressOf Bar_Changed
            End If
            FitToBars()
        End Sub

        Protected Overrides Sub OnControlRemoved(ByVal e As ControlEventArgs)
            MyBase.OnControlRemoved(e)
            Dim bar As UICommandBar = TryCast(e.Control, UICommandBar)
            If bar IsNot Nothing Then
                RemoveHandler bar.VisibleChanged, AddressOf Bar_Changed
                RemoveHandler bar.SizeChanged, AddressOf Bar_Changed
            End If
            FitToBars()
        End Sub

        Protected Overrides Sub OnDockChanged(ByVal e As EventArgs)
            MyBase.OnDockChanged(e)
            FitToBars()
        End Sub

        Private Sub Bar_Changed(ByVal sender As Object, ByVal e As EventArgs)
            FitToBars()
        End Sub

        ''' <summary>Stacks the bars along the rebar's side and gives the rebar their total size.</summary>
        Private Sub FitToBars()
            If mInit > 0 Then Return
            Dim total As Integer = 0
            For Each c As Control In Controls
                Dim bar As UICommandBar = TryCast(c, UICommandBar)
                If bar Is Nothing Then Continue For
                If Horizontal Then
                    If bar.Dock <> DockStyle.Top Then bar.Dock = DockStyle.Top
                    If Not bar.IsClosed Then total += bar.Height
                Else
                    If bar.Dock <> DockStyle.Left Then bar.Dock = DockStyle.Left
                    If Not bar.IsClosed Then total += bar.Width
                End If
            Next
            If Horizontal Then
                If Height <> total Then Height = total
            Else
                If Width <> total Then Width = total
            End If
            ' An empty rebar takes no room at all.
            Visible = total > 0
        End Sub

    End Class

    ''' <summary>A right-click menu of commands; clicks raise its CommandClick and then its manager's.</summary>
    Public Class UIContextMenu
        Inherits ContextMenuStrip
        Implements ISupportInitialize

        Private ReadOnly mCommands As UICommandCollection

        Public Event CommandClick As CommandEventHandler

        Public Sub New()
            mCommands = New UICommandCollection(Nothing)
        End Sub

        Public ReadOnly Property Commands As UICommandCollection
            Get
                Return mCommands
            End Get
        End Property

        Public Property CommandManager As UICommandManager
        Public Property Key As String

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Protected Overrides Sub OnOpening(ByVal e As CancelEventArgs)
            ' Built each time, so the items follow the commands' current text and state.
            CommandItems.Fill(Items, mCommands, CommandManager, Me, True)
            MyBase.OnOpening(e)
            If Items.Count = 0 Then e.Cancel = True
        End Sub

        Friend Sub OnCommandClick(ByVal command As UICommand)
            RaiseEvent CommandClick(Me, New CommandEventArgs(command))
        End Sub

    End Class

End Namespace
