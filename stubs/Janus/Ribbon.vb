' Stand-in for the Janus Windows Forms controls: the ribbon (namespace Janus.Windows.Ribbon),
' written from this program's callers on top of System.Windows.Forms.

Imports Janus.Windows.Common

Namespace Janus.Windows.Ribbon

    ''' <summary>
    ''' Builds a ribbon out of two WinForms tool strips: a header strip with one button per tab, and
    ''' a body strip that shows the selected tab's groups as grey labels, separators and command
    ''' items. Tabs, groups and drop-down commands keep their children in collections that skip
    ''' Nothing and duplicates. On each insert these collections set the child's back-reference
    ''' (Ribbon, Tab or Owner) and ask the ribbon to rebuild, so a command finds its ribbon by
    ''' following Owner links up to a group and then its tab. Each rebuild clears both strips and
    ''' fills them again, but it is skipped while BeginInit calls outnumber EndInit calls, and it
    ''' falls back to the first tab when the selected one is gone. A merged ribbon is hidden, its
    ''' tabs are appended after the host's own, and content changes in it also rebuild the host.
    ''' Clicks on its commands are raised by the ribbon the command belongs to, and those commands
    ''' take their images from that ribbon's image lists.
    ''' </summary>
    Public Enum CommandSizeStyle
        [Default]
        Small
        Large
    End Enum

    Public Class CommandEventArgs
        Inherits EventArgs

        Private ReadOnly mCommand As CommandBase

        Public Sub New(ByVal command As CommandBase)
            mCommand = command
        End Sub

        Public ReadOnly Property Command As CommandBase
            Get
                Return mCommand
            End Get
        End Property
    End Class

    Public Delegate Sub CommandEventHandler(ByVal sender As Object, ByVal e As CommandEventArgs)

    ''' <summary>Super tip settings; stored only.</summary>
    Public Class SuperTipSettings
        Public Property ImageListProvider As IImageListProvider
    End Class

    ''' <summary>Settings of the ribbon's tool tips; stored only.</summary>
    Public Class SuperTipComponent
        Public Property AutoPopDelay As Integer = 5000
        Public Property Font As Font
        Public Property ImageList As ImageList
    End Class

    ''' <summary>The menu behind the ribbon's control box; stored only.</summary>
    Public Class ControlBoxMenu
        Implements IImageListProvider

        Private ReadOnly mSuperTip As New SuperTipSettings()

        Public ReadOnly Property SuperTipSettings As SuperTipSettings
            Get
                Return mSuperTip
            End Get
        End Property
    End Class

    ''' <summary>A list that tells its owner when it changes.</summary>
    Public Class RibbonItemCollection(Of T)
        Inherits System.Collections.ObjectModel.Collection(Of T)

        Private ReadOnly mAdded As Action(Of T)

        Friend Sub New(ByVal added As Action(Of T))
            mAdded = added
        End Sub

        Public Sub AddRange(ByVal items As T())
            For Each i As T In items
                Add(i)
            Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As T)
            If item Is Nothing OrElse Contains(item) Then Return
            MyBase.InsertItem(index, item)
            mAdded(item)
        End Sub
    End Class

    ''' <summary>Base of the ribbon's commands. A click is reported by the ribbon that owns the command.</summary>
    Public MustInherit Class CommandBase
        Inherits Component

        Friend Owner As Object

        Public Property Key As String = ""
        Public Property Name As String
        Public Property Text As String = ""
        Public Property ImageIndex As Integer = -1
        Public Property LargeImageKey As String = ""
        Public Property Enabled As Boolean = True

        ''' <summary>The ribbon the command belongs to, through its group (or drop-down) and tab.</summary>
        Friend ReadOnly Property OwnerRibbon As Ribbon
            Get
                Dim o As Object = Owner
                While o IsNot Nothing
                    If TypeOf o Is RibbonGroup Then
                        Dim tab As RibbonTab = DirectCast(o, RibbonGroup).Tab
                        Return If(tab IsNot Nothing, tab.Ribbon, Nothing)
                    End If
                    o = TryCast(o, CommandBase)?.Owner
                End While
                Return Nothing
            End Get
        End Property

        Friend Sub Changed()
            Dim r As Ribbon = OwnerRibbon
            If r IsNot Nothing Then r.ContentChanged()
        End Sub
    End Class

    Public Class ButtonCommand
        Inherits CommandBase
        Implements IImageListProvider

        Private ReadOnly mSuperTip As New SuperTipSettings()

        Public Property CheckOnClick As Boolean
        Public Property Checked As Boolean
        Public Property SizeStyle As CommandSizeStyle

        Public ReadOnly Property SuperTipSettings As SuperTipSettings
            Get
                Return mSuperTip
            End Get
        End Property
    End Class

    ''' <summary>A command that opens a list of further commands.</summary>
    Public Class DropDownCommand
        Inherits CommandBase
        Implements IImageListProvider

        Private ReadOnly mSuperTip As New SuperTipSettings()
        Private ReadOnly mCommands As RibbonItemCollection(Of CommandBase)

        Public Sub New()
            mCommands = New RibbonItemCollection(Of CommandBase)(Sub(c)
                                                                      c.Owner = Me
                                                                      Changed()
                                                                  End Sub)
        End Sub

        Public ReadOnly Property Commands As RibbonItemCollection(Of CommandBase)
            Get
                Return mCommands
            End Get
        End Property

        Public Property CommandsSizeStyle As CommandSizeStyle
        Public Property Description As String
        Public Property SizeStyle As CommandSizeStyle

        Public ReadOnly Property SuperTipSettings As SuperTipSettings
            Get
                Return mSuperTip
            End Get
        End Property
    End Class

    Public Class SeparatorCommand
        Inherits CommandBase

        ''' <summary>Heading shown with the separator inside a drop-down.</summary>
        Public Property Title As String = ""
    End Class

    Public Class RibbonGroup
        Inherits Component
        Implements IImageListProvider

        Private ReadOnly mCommands As RibbonItemCollection(Of CommandBase)
        Private ReadOnly mSuperTip As New SuperTipSettings()
        Private ReadOnly mDialogSuperTip As New SuperTipSettings()
        Friend Tab As RibbonTab

        Public Sub New()
            mCommands = New RibbonItemCollection(Of CommandBase)(Sub(c)
                                                                      c.Owner = Me
                                                                      If Tab IsNot Nothing AndAlso Tab.Ribbon IsNot Nothing Then Tab.Ribbon.ContentChanged()
                                                                  End Sub)
        End Sub

        Public ReadOnly Property Commands As RibbonItemCollection(Of CommandBase)
            Get
                Return mCommands
            End Get
        End Property

        Public ReadOnly Property SuperTipSettings As SuperTipSettings
            Get
                Return mSuperTip
            End Get
        End Property

        Public ReadOnly Property DialogButtonSuperTipSettings As SuperTipSettings
            Get
                Return mDialogSuperTip
            End Get
        End Property

        Public Property ImageIndex As Integer = -1
        Public Property ImageKey As String = ""
        Public Property Key As String = ""
        Public Property Name As String
        Public Property Text As String = ""
    End Class

    Public Class RibbonTab
        Inherits Component

        Private ReadOnly mGroups As RibbonItemCollection(Of RibbonGroup)
        Friend Ribbon As Ribbon

        Public Sub New()
            mGroups = New RibbonItemCollection(Of RibbonGroup)(Sub(g)
                                                                    g.Tab = Me
                                                                    If Ribbon IsNot Nothing Then Ribbon.ContentChanged()
                                                                End Sub)
        End Sub

        Public ReadOnly Property Groups As RibbonItemCollection(Of RibbonGroup)
            Get
                Return mGroups
            End Get
        End Property

        Public Property ImageIndex As Integer = -1
        Public Property Key As String = ""
        Public Property Name As String
        Public Property Text As String = ""
    End Class

    ''' <summary>
    ''' A ribbon docked at the top: a row of tab buttons over the selected tab's groups of commands.
    ''' Another ribbon can be merged in: its tabs show here too, and their clicks are reported by the
    ''' ribbon the commands belong to.
    ''' </summary>
    Public Class Ribbon
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly mTabs As RibbonItemCollection(Of RibbonTab)
        Private ReadOnly mMerged As New List(Of Ribbon)
        Private ReadOnly mHeader As New ToolStrip()
        Private ReadOnly mBody As New ToolStrip()
        Private ReadOnly mControlBox As New ControlBoxMenu()
        Private ReadOnly mSuperTip As New SuperTipComponent()
        Private mSelected As RibbonTab
        Private mInit As Integer
        Private mMergedInto As Ribbon

        Public Event CommandClick As CommandEventHandler

        Public Sub New()
            mTabs = New RibbonItemCollection(Of RibbonTab)(Sub(t)
                                                                t.Ribbon = Me
                                                                ContentChanged()
                                                            End Sub)
            mHeader.GripStyle = ToolStripGripStyle.Hidden
            mHeader.Dock = DockStyle.Top
            mBody.GripStyle = ToolStripGripStyle.Hidden
            mBody.Dock = DockStyle.Fill
            mBody.ImageScalingSize = New Size(32, 32)
            Controls.Add(mBody)
            Controls.Add(mHeader)
            Dock = DockStyle.Top
            Height = 116
        End Sub

        Public ReadOnly Property Tabs As RibbonItemCollection(Of RibbonTab)
            Get
                Return mTabs
            End Get
        End Property

        Public ReadOnly Property ControlBoxMenu As ControlBoxMenu
            Get
                Return mControlBox
            End Get
        End Property

        Public ReadOnly Property SuperTipComponent As SuperTipComponent
            Get
                Return mSuperTip
            End Get
        End Property

        Public Property HandlesTitleBar As Boolean
        Public Property ShowCaptionBar As Boolean
        Public Property ShowCustomizeButton As Boolean
        Public Property ShowShortcutInToolTips As Boolean
        Public Property ImageList As ImageList
        Public Property LargeImageList As ImageList

        ''' <summary>The tab whose groups are shown.</summary>
        Public Property SelectedTab As RibbonTab
            Get
                Return mSelected
            End Get
            Set(ByVal value As RibbonTab)
                mSelected = value
                Rebuild()
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            mInit += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If mInit > 0 Then mInit -= 1
            If mInit = 0 Then Rebuild()
        End Sub

        ''' <summary>Shows the other ribbon's tabs in this one; the other ribbon hides while merged.</summary>
        Public Sub MergeRibbon(ByVal other As Ribbon)
            If other Is Nothing OrElse other Is Me OrElse mMerged.Contains(other) Then Return
            mMerged.Add(other)
            other.mMergedInto = Me
            other.Visible = False
            AddHandler other.Disposed, AddressOf Merged_Disposed
            Rebuild()
        End Sub

        ''' <summary>Takes the merged tabs away again; with nothing merged it does nothing.</summary>
        Public Sub UnmergeRibbon()
            If mMerged.Count = 0 Then Return
            For Each other As Ribbon In mMerged
                RemoveHandler other.Disposed, AddressOf Merged_Disposed
                other.mMergedInto = Nothing
                If Not other.IsDisposed Then other.Visible = True
            Next
            mMerged.Clear()
            Rebuild()
        End Sub

        Private Sub Merged_Disposed(ByVal sender As Object, ByVal e As EventArgs)
            Dim other As Ribbon = DirectCast(sender, Ribbon)
            other.mMergedInto = Nothing
            mMerged.Remove(other)
            Rebuild()
        End Sub

        Friend Sub ContentChanged()
            Rebuild()
            If mMergedInto IsNot Nothing Then mMergedInto.Rebuild()
        End Sub

        Friend Sub OnCommandClick(ByVal command As CommandBase)
            RaiseEvent CommandClick(Me, New CommandEventArgs(command))
        End Sub

        Private Function AllTabs() As List(Of RibbonTab)
            Dim list As New List(Of RibbonTab)(mTabs)
            For Each other As Ribbon In mMerged
                list.AddRange(other.Tabs)
            Next
            Return list
        End Function

        Private Sub Rebuild()
            If mInit > 0 OrElse IsDisposed Then Return
            Dim tabs As List(Of RibbonTab) = AllTabs()
            If mSelected Is Nothing OrElse Not tabs.Contains(mSelected) Then
                mSelected = If(tabs.Count > 0, tabs(0), Nothing)
            End If
            mHeader.SuspendLayout()
            mHeader.Items.Clear()
            For Each t As RibbonTab In tabs
                Dim b As New ToolStripButton(t.Text) With {.Tag = t, .Checked = (t Is mSelected)}
                AddHandler b.Click, AddressOf Tab_Click
                mHeader.Items.Add(b)
            Next
            mHeader.ResumeLayout()
            mBody.SuspendLayout()
            mBody.Items.Clear()
            If mSelected IsNot Nothing Then
                Dim owner As Ribbon = If(mSelected.Ribbon, Me)
                Dim first As Boolean = True
                For Each g As RibbonGroup In mSelected.Groups
                    If Not first Then mBody.Items.Add(New ToolStripSeparator())
                    first = False
                    mBody.Items.Add(New ToolStripLabel(g.Text) With {.ForeColor = SystemColors.GrayText})
                    For Each c As CommandBase In g.Commands
                        mBody.Items.Add(MakeItem(c, owner, False))
                    Next
                Next
            End If
            mBody.ResumeLayout()
        End Sub

        Private Sub Tab_Click(ByVal sender As Object, ByVal e As EventArgs)
            SelectedTab = DirectCast(DirectCast(sender, ToolStripItem).Tag, RibbonTab)
        End Sub

        ''' <summary>A tool strip item for a command; images come from the owning ribbon's lists.</summary>
        Private Function MakeItem(ByVal c As CommandBase, ByVal owner As Ribbon, ByVal inMenu As Boolean) As ToolStripItem
            Dim item As ToolStripItem
            If TypeOf c Is SeparatorCommand Then
                Dim title As String = DirectCast(c, SeparatorCommand).Title
                If inMenu AndAlso title <> "" Then
                    Return New ToolStripLabel(title) With {.Font = New Font(Font, FontStyle.Bold)}
                End If
                Return New ToolStripSeparator()
            ElseIf TypeOf c Is DropDownCommand Then
                Dim dd As ToolStripDropDownItem = If(inMenu, CType(New ToolStripMenuItem(c.Text), ToolStripDropDownItem), New ToolStripDropDownButton(c.Text))
                For Each sc As CommandBase In DirectCast(c, DropDownCommand).Commands
                    dd.DropDownItems.Add(MakeItem(sc, owner, True))
                Next
                item = dd
            ElseIf inMenu Then
                item = New ToolStripMenuItem(c.Text)
            Else
                item = New ToolStripButton(c.Text)
            End If
            Dim bc As ButtonCommand = TryCast(c, ButtonCommand)
            If bc IsNot Nothing Then
                Dim mi As ToolStripMenuItem = TryCast(item, ToolStripMenuItem)
                Dim tb As ToolStripButton = TryCast(item, ToolStripButton)
                If mi IsNot Nothing Then
                    mi.CheckOnClick = bc.CheckOnClick
                    mi.Checked = bc.Checked
                ElseIf tb IsNot Nothing Then
                    tb.CheckOnClick = bc.CheckOnClick
                    tb.Checked = bc.Checked
                End If
            End If
            item.Image = FindImage(c, owner)
            If Not inMenu AndAlso item.Image IsNot Nothing Then
                item.TextImageRelation = If(IsLarge(c), TextImageRelation.ImageAboveText, TextImageRelation.ImageBeforeText)
                item.ImageScaling = If(IsLarge(c), ToolStripItemImageScaling.None, ToolStripItemImageScaling.SizeToFit)
            End If
            item.Enabled = c.Enabled
            item.Tag = c
            AddHandler item.Click, AddressOf Command_Click
            Return item
        End Function

        Private Shared Function IsLarge(ByVal c As CommandBase) As Boolean
            Dim bc As ButtonCommand = TryCast(c, ButtonCommand)
            Return bc Is Nothing OrElse bc.SizeStyle <> CommandSizeStyle.Small
        End Function

        Private Shared Function FindImage(ByVal c As CommandBase, ByVal owner As Ribbon) As Image
            If owner.LargeImageList IsNot Nothing AndAlso c.LargeImageKey <> "" AndAlso owner.LargeImageList.Images.ContainsKey(c.LargeImageKey) Then
                Return owner.LargeImageList.Images(c.LargeImageKey)
            End If
            If owner.ImageList IsNot Nothing AndAlso c.ImageIndex >= 0 AndAlso c.ImageIndex < owner.ImageList.Images.Count Then
                Return owner.ImageList.Images(c.ImageIndex)
            End If
            Return Nothing
        End Function

        Private Sub Command_Click(ByVal sender As Object, ByVal e As EventArgs)
            Dim item As ToolStripItem = DirectCast(sender, ToolStripItem)
            Dim c As CommandBase = DirectCast(item.Tag, CommandBase)
            Dim bc As ButtonCommand = TryCast(c, ButtonCommand)
            If bc IsNot Nothing AndAlso bc.CheckOnClick Then
                Dim mi As ToolStripMenuItem = TryCast(item, ToolStripMenuItem)
                Dim tb As ToolStripButton = TryCast(item, ToolStripButton)
                bc.Checked = If(mi IsNot Nothing, mi.Checked, tb IsNot Nothing AndAlso tb.Checked)
            End If
            Dim target As Ribbon = If(c.OwnerRibbon, Me)
            target.OnCommandClick(c)
        End Sub

    End Class

    ''' <summary>Gives a form an Office look; stored only.</summary>
    Public Class OfficeFormAdorner
        Inherits Component
        Implements ISupportInitialize

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Property Office2007CustomColor As Color

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
