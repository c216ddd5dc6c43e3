' Stand-in for the Janus Windows Forms controls: the docking panels (namespace Janus.Windows.UI.Dock),
' written from this program's callers on top of System.Windows.Forms.

Imports System.IO
Imports System.Xml
Imports Janus.Windows.UI

Namespace Janus.Windows.UI.Dock

    Public Enum PanelDockStyle
        Fill
        Top
        Bottom
        Left
        Right
    End Enum

    Public Enum PanelGroupStyle
        HorizontalTiles
        VerticalTiles
        Tab
        Tabbed
        OutlookNavigator
    End Enum

    Public Enum ActiveCaptionMode
        Text
        Never
        ApplicationAndPanelCaption
        AlwaysVisible
        ToolTip
        All
    End Enum

    Public Enum CaptionDoubleClickAction
        None
        AutoHide
        MaximizePanel
        Maximize
    End Enum

    Public Enum PanelCaptionStyle
        Regular
        Office2003
        VisualStudio2005
        Office2007
        Dotted
        Flat
    End Enum

    Public Enum PanelInnerAreaStyle
        Normal
        WithoutBorders
        Flat
        UseFormatStyle
        Office2007
        UseDisplayRectangle
        WindowsXP
        None
        Standard
        UseTabPageBackground
    End Enum

    Public Enum PanelVisualStyle
        Office2003
        Office2007
        Office2010
    End Enum

    Public Enum TabAlignment
        Top
        Left
        Bottom
    End Enum

    ''' <summary>Settings the manager gives to panels that set none; stored only.</summary>
    Public Class PanelSettings
        Public Property ActiveCaptionMode As ActiveCaptionMode
        Public Property AutoHideButtonVisible As Boolean = True
        Public Property CaptionDoubleClickAction As CaptionDoubleClickAction
        Public Property CaptionStyle As PanelCaptionStyle
        Public Property CloseButtonVisible As Boolean = True
        Public Property InnerAreaStyle As PanelInnerAreaStyle
    End Class

    ''' <summary>Panels held by the manager or by a group; adding one twice keeps one entry.</summary>
    Public Class UIPanelCollection
        Inherits System.Collections.ObjectModel.Collection(Of UIPanelBase)

        Private ReadOnly mOwnerGroup As UIPanelGroup

        Friend Sub New(ByVal ownerGroup As UIPanelGroup)
            mOwnerGroup = ownerGroup
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As UIPanelBase)
            If item Is Nothing OrElse Contains(item) Then Return
            MyBase.InsertItem(index, item)
            If mOwnerGroup IsNot Nothing Then
                item.ParentGroup = mOwnerGroup
                mOwnerGroup.ChildrenChanged()
            End If
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            Dim item As UIPanelBase = Me(index)
            MyBase.RemoveItem(index)
            If mOwnerGroup IsNot Nothing Then
                item.ParentGroup = Nothing
                mOwnerGroup.ChildrenChanged()
            End If
        End Sub
    End Class

    ''' <summary>
    ''' Common part of a panel and a panel group: a caption bar with the panel's Text, an optional
    ''' collapsed state (AutoHide) toggled by clicking the caption, and a sizing edge when the panel
    ''' is docked to a side of the manager's container.
    ''' </summary>
    Public MustInherit Class UIPanelBase
        Inherits Panel
        Implements ISupportInitialize

        Friend Const CaptionHeight As Integer = 20
        Private Const SizerWidth As Integer = 4

        Private mInit As Integer
        Private mCaptionVisible As InheritableBoolean = InheritableBoolean.Default
        Private mAutoHide As Boolean
        Private mClosed As Boolean
        Private mExpanded As Boolean
        Private mDragStart As Point
        Private mDragExtent As Integer = -1

        Friend ParentGroup As UIPanelGroup
        ''' <summary>Side of the manager's container this root panel is docked to; Nothing when not docked by the manager.</summary>
        Friend DockSide As PanelDockStyle?
        ''' <summary>Width (Left/Right) or height (Top/Bottom) when docked to a side, or the tile size inside a group.</summary>
        Friend Extent As Integer = -1

        Protected Sub New()
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer, True)
            UpdateChrome()
        End Sub

        Public Property Id As Guid

        ''' <summary>
        ''' AutoHideButtonVisible and CloseButtonVisible are only stored here. This stub draws no
        ''' close or auto-hide button on the caption, while the Janus panels show those buttons
        ''' there. Clicking the caption is the only way to toggle an auto-hidden panel here.
        ''' </summary>
        Public Property AutoHideButtonVisible As InheritableBoolean = InheritableBoolean.Default
        Public Property CloseButtonVisible As InheritableBoolean = InheritableBoolean.Default
        ''' <summary>
        ''' FloatingLocation and FloatingSize are only stored. This stub never opens a floating
        ''' window, so a panel always stays docked in the container or in its group, whereas Janus
        ''' panels can float in windows of their own.
        ''' </summary>
        Public Property FloatingLocation As Point
        Public Property FloatingSize As Size
        ''' <summary>
        ''' InnerAreaStyle is stored and never read, so the inner area's look does not change here
        ''' as it does in Janus.
        ''' </summary>
        Public Property InnerAreaStyle As PanelInnerAreaStyle

        Public Property CaptionVisible As InheritableBoolean
            Get
                Return mCaptionVisible
            End Get
            Set(ByVal value As InheritableBoolean)
                mCaptionVisible = value
                UpdateChrome()
            End Set
        End Property

        ''' <summary>A panel set to hide itself shows only its caption until the caption is clicked.</summary>
        Public Property AutoHide As Boolean
            Get
                Return mAutoHide
            End Get
            Set(ByVal value As Boolean)
                mAutoHide = value
                mExpanded = False
                ApplyDock()
            End Set
        End Property

        ''' <summary>A closed panel is not shown.</summary>
        Public Property Closed As Boolean
            Get
                Return mClosed
            End Get
            Set(ByVal value As Boolean)
                If mClosed = value Then Return
                mClosed = value
                Visible = Not value
                If ParentGroup IsNot Nothing Then ParentGroup.ChildrenChanged()
            End Set
        End Property

        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(ByVal value As String)
                MyBase.Text = value
                Invalidate()
                If ParentGroup IsNot Nothing Then ParentGroup.ChildTextChanged(Me)
            End Set
        End Property

        Protected ReadOnly Property Initializing As Boolean
            Get
                Return mInit > 0
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            mInit += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If mInit > 0 Then mInit -= 1
            If mInit = 0 Then OnInitialized()
        End Sub

        Protected Overridable Sub OnInitialized()
            UpdateChrome()
        End Sub

        Private ReadOnly Property Collapsed As Boolean
            Get
                Return mAutoHide AndAlso Not mExpanded AndAlso DockSide.HasValue AndAlso DockSide.Value <> PanelDockStyle.Fill
            End Get
        End Property

        Private ReadOnly Property ShowsCaption As Boolean
            Get
                If Collapsed Then Return True
                ' A Default value here is decided by this property alone: the caption shows unless
                ' the parent group uses tabs. The manager's DefaultPanelSettings is never
                ' consulted, unlike Janus, where Default takes the manager's setting.
                Select Case mCaptionVisible
                    Case InheritableBoolean.True
                        Return True
                    Case InheritableBoolean.False
                        Return False
                    Case Else
                        ' A tab page already shows the panel's title.
                        Return ParentGroup Is Nothing OrElse Not ParentGroup.IsTabStyle
                End Select
            End Get
        End Property

        Private ReadOnly Property SideDocked As Boolean
            Get
                Return DockSide.HasValue AndAlso DockSide.Value <> PanelDockStyle.Fill
            End Get
        End Property

        Private ReadOnly Property Vertical As Boolean
            Get
                Return Collapsed AndAlso (DockSide.Value = PanelDockStyle.Left OrElse DockSide.Value = PanelDockStyle.Right)
            End Get
        End Property

        Private Function CaptionRect() As Rectangle
            If Not ShowsCaption Then Return Rectangle.Empty
            If Vertical Then Return New Rectangle(0, 0, CaptionHeight, Height)
            Return New Rectangle(0, 0, Width, CaptionHeight)
        End Function

        Private Function SizerRect() As Rectangle
            If Not SideDocked OrElse Collapsed Then Return Rectangle.Empty
            Select Case DockSide.Value
                Case PanelDockStyle.Left : Return New Rectangle(Width - SizerWidth, 0, SizerWidth, Height)
                Case PanelDockStyle.Right : Return New Rectangle(0, 0, SizerWidth, Height)
                Case PanelDockStyle.Top : Return New Rectangle(0, Height - SizerWidth, Width, SizerWidth)
                Case Else : Return New Rectangle(0, 0, Width, SizerWidth)
            End Select
        End Function

        ''' <summary>Reserves room for the caption and the sizing edge.</summary>
        Friend Sub UpdateChrome()
            Dim p As New Padding(0)
            If ShowsCaption Then
                If Vertical Then p.Left = CaptionHeight Else p.Top = CaptionHeight
            End If
            If SideDocked AndAlso Not Collapsed Then
                Select Case DockSide.Value
                    Case PanelDockStyle.Left : p.Right += SizerWidth
                    Case PanelDockStyle.Right : p.Left += SizerWidth
                    Case PanelDockStyle.Top : p.Bottom += SizerWidth
                    Case PanelDockStyle.Bottom : p.Top += SizerWidth
                End Select
            End If
            ' Collapsed, the caption takes the whole panel and leaves the children no room.
            Padding = p
            Invalidate()
        End Sub

        ''' <summary>Docks a root panel to its side with its size, or collapsed to the caption.</summary>
        Friend Sub ApplyDock()
            If DockSide.HasValue Then
                Select Case DockSide.Value
                    Case PanelDockStyle.Fill : Dock = DockStyle.Fill
                    Case PanelDockStyle.Top : Dock = DockStyle.Top
                    Case PanelDockStyle.Bottom : Dock = DockStyle.Bottom
                    Case PanelDockStyle.Left : Dock = DockStyle.Left
                    Case PanelDockStyle.Right : Dock = DockStyle.Right
                End Select
                Dim size As Integer = If(Collapsed, CaptionHeight, Extent)
                If size >= 0 Then
                    Select Case DockSide.Value
                        Case PanelDockStyle.Left, PanelDockStyle.Right : Width = size
                        Case PanelDockStyle.Top, PanelDockStyle.Bottom : Height = size
                    End Select
                End If
            End If
            UpdateChrome()
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim r As Rectangle = CaptionRect()
            If Not r.IsEmpty Then
                ' The caption is painted in fixed system caption colors. CaptionStyle, the
                ' manager's VisualStyle and the Janus caption styles have no effect on it in this
                ' stub.
                Using b As New SolidBrush(SystemColors.ActiveCaption), tb As New SolidBrush(SystemColors.ActiveCaptionText)
                    e.Graphics.FillRectangle(b, r)
                    If Vertical Then
                        Dim state = e.Graphics.Save()
                        e.Graphics.TranslateTransform(r.Right - 3, r.Top + 4)
                        e.Graphics.RotateTransform(90)
                        e.Graphics.DrawString(Text, Font, tb, 0, 0)
                        e.Graphics.Restore(state)
                    Else
                        e.Graphics.DrawString(Text, Font, tb, r.Left + 4, r.Top + 3)
                    End If
                End Using
            End If
            Dim s As Rectangle = SizerRect()
            If Not s.IsEmpty Then e.Graphics.FillRectangle(SystemBrushes.ControlDark, s)
        End Sub

        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            If e.Button <> MouseButtons.Left Then Return
            If SizerRect().Contains(e.Location) Then
                mDragStart = PointToScreen(e.Location)
                mDragExtent = If(DockSide.Value = PanelDockStyle.Left OrElse DockSide.Value = PanelDockStyle.Right, Width, Height)
                Capture = True
            ElseIf mAutoHide AndAlso SideDocked AndAlso CaptionRect().Contains(e.Location) Then
                mExpanded = Not mExpanded
                ApplyDock()
            End If
        End Sub

        Protected Overrides Sub OnMouseMove(ByVal e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            If mDragExtent >= 0 Then
                Dim p As Point = PointToScreen(e.Location)
                Dim n As Integer
                Select Case DockSide.Value
                    Case PanelDockStyle.Left : n = mDragExtent + (p.X - mDragStart.X)
                    Case PanelDockStyle.Right : n = mDragExtent - (p.X - mDragStart.X)
                    Case PanelDockStyle.Top : n = mDragExtent + (p.Y - mDragStart.Y)
                    Case Else : n = mDragExtent - (p.Y - mDragStart.Y)
                End Select
                Extent = Math.Max(CaptionHeight + SizerWidth, n)
                ApplyDock()
            ElseIf SizerRect().Contains(e.Location) Then
                Cursor = If(DockSide.Value = PanelDockStyle.Left OrElse DockSide.Value = PanelDockStyle.Right, Cursors.SizeWE, Cursors.SizeNS)
            Else
                Cursor = Cursors.Default
            End If
        End Sub

        Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            If mDragExtent >= 0 Then
                mDragExtent = -1
                Capture = False
            End If
        End Sub

        ''' <summary>Writes this panel's state (and that of its children) to a layout file.</summary>
        Friend Overridable Sub WriteLayout(ByVal w As XmlWriter)
            w.WriteStartElement("Panel")
            w.WriteAttributeString("Id", Id.ToString())
            If DockSide.HasValue Then w.WriteAttributeString("Dock", DockSide.Value.ToString())
            w.WriteAttributeString("Extent", Extent.ToString(Globalization.CultureInfo.InvariantCulture))
            w.WriteAttributeString("AutoHide", mAutoHide.ToString())
            w.WriteAttributeString("Closed", mClosed.ToString())
            WriteExtra(w)
            w.WriteEndElement()
        End Sub

        Protected Overridable Sub WriteExtra(ByVal w As XmlWriter)
        End Sub

        ''' <summary>Takes the state read from a layout file.</summary>
        Friend Overridable Sub ReadLayout(ByVal e As XmlElement)
            Dim dockText As String = e.GetAttribute("Dock")
            Dim side As PanelDockStyle
            If DockSide.HasValue AndAlso [Enum].TryParse(dockText, side) Then DockSide = side
            Dim n As Integer
            If Integer.TryParse(e.GetAttribute("Extent"), Globalization.NumberStyles.Integer, Globalization.CultureInfo.InvariantCulture, n) Then Extent = n
            Dim b As Boolean
            If Boolean.TryParse(e.GetAttribute("AutoHide"), b) Then
                mAutoHide = b
                mExpanded = False
            End If
            If Boolean.TryParse(e.GetAttribute("Closed"), b) Then Closed = b
        End Sub

    End Class

    ''' <summary>The area inside a panel that holds its controls.</summary>
    Public Class UIPanelInnerContainer
        Inherits Panel
    End Class

    ''' <summary>A docking panel: a caption above its inner container.</summary>
    Public Class UIPanel
        Inherits UIPanelBase

        Private mInner As UIPanelInnerContainer

        ''' <summary>The container is placed inside the panel, filling the area below the caption.</summary>
        Public Property InnerContainer As UIPanelInnerContainer
            Get
                Return mInner
            End Get
            Set(ByVal value As UIPanelInnerContainer)
                If mInner IsNot Nothing AndAlso mInner IsNot value AndAlso mInner.Parent Is Me Then Controls.Remove(mInner)
                mInner = value
                If value IsNot Nothing Then
                    value.Dock = DockStyle.Fill
                    If value.Parent IsNot Me Then Controls.Add(value)
                End If
            End Set
        End Property

    End Class

    ''' <summary>
    ''' A panel that hosts other panels: as tab pages (Tab, Tabbed, OutlookNavigator) or as tiles
    ''' one under the other (HorizontalTiles) or side by side (VerticalTiles) with splitters between.
    ''' </summary>
    Public Class UIPanelGroup
        Inherits UIPanelBase

        Private ReadOnly mPanels As UIPanelCollection
        Private mGroupStyle As PanelGroupStyle = PanelGroupStyle.HorizontalTiles
        Private mSelected As UIPanelBase
        Private mTabAlignment As TabAlignment = TabAlignment.Top
        Private mTabs As TabControl
        Private ReadOnly mSplitters As New List(Of Splitter)
        Private mArranging As Boolean

        Public Sub New()
            mPanels = New UIPanelCollection(Me)
        End Sub

        Public ReadOnly Property Panels As UIPanelCollection
            Get
                Return mPanels
            End Get
        End Property

        Public Property StaticGroup As Boolean

        Public Property GroupStyle As PanelGroupStyle
            Get
                Return mGroupStyle
            End Get
            Set(ByVal value As PanelGroupStyle)
                If mGroupStyle = value Then Return
                mGroupStyle = value
                ChildrenChanged()
            End Set
        End Property

        Public Property TabAlignment As TabAlignment
            Get
                Return mTabAlignment
            End Get
            Set(ByVal value As TabAlignment)
                mTabAlignment = value
                If mTabs IsNot Nothing Then mTabs.Alignment = ToTabAlignment(value)
            End Set
        End Property

        ''' <summary>The child shown in front when the children are tabs.</summary>
        Public Property SelectedPanel As UIPanelBase
            Get
                Return mSelected
            End Get
            Set(ByVal value As UIPanelBase)
                mSelected = value
                If mTabs IsNot Nothing AndAlso value IsNot Nothing Then
                    For Each page As TabPage In mTabs.TabPages
                        If page.Tag Is value Then mTabs.SelectedTab = page
                    Next
                End If
            End Set
        End Property

        Friend ReadOnly Property IsTabStyle As Boolean
            Get
                Return mGroupStyle = PanelGroupStyle.Tab OrElse mGroupStyle = PanelGroupStyle.Tabbed OrElse mGroupStyle = PanelGroupStyle.OutlookNavigator
            End Get
        End Property

        Private Shared Function ToTabAlignment(ByVal a As TabAlignment) As System.Windows.Forms.TabAlignment
            Select Case a
                Case TabAlignment.Left : Return System.Windows.Forms.TabAlignment.Left
                Case TabAlignment.Bottom : Return System.Windows.Forms.TabAlignment.Bottom
                Case Else : Return System.Windows.Forms.TabAlignment.Top
            End Select
        End Function

        Friend Sub ChildrenChanged()
            If Not Initializing Then Arrange()
        End Sub

        Friend Sub ChildTextChanged(ByVal child As UIPanelBase)
            If mTabs Is Nothing Then Return
            For Each page As TabPage In mTabs.TabPages
                If page.Tag Is child Then page.Text = child.Text
            Next
        End Sub

        Protected Overrides Sub OnInitialized()
            Arrange()
            MyBase.OnInitialized()
        End Sub

        ''' <summary>Places the children as tab pages or tiles, following GroupStyle and the panel info sizes.</summary>
        Friend Sub Arrange()
            If mArranging Then Return
            mArranging = True
            SuspendLayout()
            Try
                ' Take the children out of the previous arrangement.
                For Each p As UIPanelBase In mPanels
                    If p.Parent IsNot Nothing Then p.Parent.Controls.Remove(p)
                Next
                If mTabs IsNot Nothing Then
                    RemoveHandler mTabs.SelectedIndexChanged, AddressOf Tabs_SelectedIndexChanged
                    Controls.Remove(mTabs)
                    mTabs.Dispose()
                    mTabs = Nothing
                End If
                For Each s As Splitter In mSplitters
                    Controls.Remove(s)
                    s.Dispose()
                Next
                mSplitters.Clear()

                Dim shown As New List(Of UIPanelBase)
                For Each p As UIPanelBase In mPanels
                    If Not p.Closed Then shown.Add(p)
                Next

                If IsTabStyle Then
                    mTabs = New TabControl()
                    mTabs.Dock = DockStyle.Fill
                    mTabs.Alignment = ToTabAlignment(mTabAlignment)
                    If mGroupStyle = PanelGroupStyle.OutlookNavigator Then mTabs.Alignment = System.Windows.Forms.TabAlignment.Bottom
                    For Each p As UIPanelBase In shown
                        Dim page As New TabPage(p.Text)
                        page.Tag = p
                        p.Dock = DockStyle.Fill
                        page.Controls.Add(p)
                        p.Visible = True
                        mTabs.TabPages.Add(page)
                        p.UpdateChrome()
                    Next
                    Controls.Add(mTabs)
                    For Each page As TabPage In mTabs.TabPages
                        If page.Tag Is mSelected Then mTabs.SelectedTab = page
                    Next
                    AddHandler mTabs.SelectedIndexChanged, AddressOf Tabs_SelectedIndexChanged
                Else
                    ' Docking runs from the back of the z-order to the front: the first tile goes to
                    ' the back, the last one fills what is left.
                    Dim horizontal As Boolean = (mGroupStyle = PanelGroupStyle.HorizontalTiles)
                    For i As Integer = 0 To shown.Count - 1
                        Dim p As UIPanelBase = shown(i)
                        If i = shown.Count - 1 Then
                            p.Dock = DockStyle.Fill
                        Else
                            p.Dock = If(horizontal, DockStyle.Top, DockStyle.Left)
                            If p.Extent > 0 Then
                                If horizontal Then p.Height = p.Extent Else p.Width = p.Extent
                            End If
                        End If
                        Controls.Add(p)
                        p.Visible = True
                        p.BringToFront()
                        p.UpdateChrome()
                        If i < shown.Count - 1 Then
                            Dim s As New Splitter()
                            s.Dock = If(horizontal, DockStyle.Top, DockStyle.Left)
                            s.Tag = p
                            AddHandler s.SplitterMoved, AddressOf Splitter_Moved
                            mSplitters.Add(s)
                            Controls.Add(s)
                            s.BringToFront()
                        End If
                    Next
                End If
            Finally
                ResumeLayout(True)
                mArranging = False
            End Try
        End Sub

        Private Sub Tabs_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
            If mTabs.SelectedTab IsNot Nothing Then mSelected = TryCast(mTabs.SelectedTab.Tag, UIPanelBase)
        End Sub

        Private Sub Splitter_Moved(ByVal sender As Object, ByVal e As SplitterEventArgs)
            Dim p As UIPanelBase = DirectCast(DirectCast(sender, Splitter).Tag, UIPanelBase)
            p.Extent = If(mGroupStyle = PanelGroupStyle.HorizontalTiles, p.Height, p.Width)
        End Sub

        Protected Overrides Sub WriteExtra(ByVal w As XmlWriter)
            If mSelected IsNot Nothing Then w.WriteAttributeString("Selected", mSelected.Id.ToString())
            For Each p As UIPanelBase In mPanels
                p.WriteLayout(w)
            Next
        End Sub

        Friend Overrides Sub ReadLayout(ByVal e As XmlElement)
            MyBase.ReadLayout(e)
            Dim sel As Guid
            If Guid.TryParse(e.GetAttribute("Selected"), sel) Then
                For Each p As UIPanelBase In mPanels
                    If p.Id = sel Then mSelected = p
                Next
            End If
            For Each child As XmlNode In e.ChildNodes
                Dim ce As XmlElement = TryCast(child, XmlElement)
                If ce Is Nothing Then Continue For
                Dim id As Guid
                If Not Guid.TryParse(ce.GetAttribute("Id"), id) Then Continue For
                For Each p As UIPanelBase In mPanels
                    If p.Id = id Then p.ReadLayout(ce)
                Next
            Next
            Arrange()
        End Sub

    End Class

    ''' <summary>
    ''' Docks its root panels inside ContainerControl as the panel info says (Fill, Top, Bottom, Left,
    ''' Right with their sizes) and saves or loads their sizes and states as a small XML file.
    ''' </summary>
    Public Class UIPanelManager
        Inherits Component
        Implements ISupportInitialize

        Private Class PanelInfo
            Public ParentId As Guid?
            Public DockStyle As PanelDockStyle = PanelDockStyle.Fill
            Public GroupStyle As PanelGroupStyle?
            Public Extent As Integer = -1
            Public Visible As Boolean = True
        End Class

        Private ReadOnly mPanels As UIPanelCollection
        Private ReadOnly mInfo As New List(Of KeyValuePair(Of Guid, PanelInfo))
        Private ReadOnly mDefault As New PanelSettings()
        Private mContainer As Control
        Private mInit As Integer
        Private mLayoutStream As Stream

        Public Sub New()
            mPanels = New UIPanelCollection(Nothing)
        End Sub

        Public Sub New(ByVal container As IContainer)
            Me.New()
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public ReadOnly Property Panels As UIPanelCollection
            Get
                Return mPanels
            End Get
        End Property

        ''' <summary>
        ''' The settings object is handed out and may be changed, but nothing in this stub reads it
        ''' back. Panels therefore ignore AutoHideButtonVisible, CloseButtonVisible, CaptionStyle
        ''' and the other defaults set here.
        ''' </summary>
        Public ReadOnly Property DefaultPanelSettings As PanelSettings
            Get
                Return mDefault
            End Get
        End Property

        ''' <summary>
        ''' VisualStyle is only stored. Nothing in this stub changes how panels are drawn when it is
        ''' set, whereas Janus repaints its panels in the chosen style.
        ''' </summary>
        Public Property VisualStyle As PanelVisualStyle

        Public Property ContainerControl As Control
            Get
                Return mContainer
            End Get
            Set(ByVal value As Control)
                mContainer = value
                If mInit = 0 Then ApplyLayout()
            End Set
        End Property

        ''' <summary>A layout given as a stream is loaded once the panels are set up.</summary>
        Public Property LayoutStream As Stream
            Get
                Return mLayoutStream
            End Get
            Set(ByVal value As Stream)
                mLayoutStream = value
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            mInit += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If mInit > 0 Then mInit -= 1
            If mInit = 0 Then
                ApplyLayout()
                If mLayoutStream IsNot Nothing Then
                    Dim s As Stream = mLayoutStream
                    mLayoutStream = Nothing
                    LoadLayoutFile(s)
                End If
            End If
        End Sub

        Public Sub BeginPanelInfo()
            mInfo.Clear()
        End Sub

        Private Sub AddInfo(ByVal id As Guid, ByVal info As PanelInfo)
            mInfo.RemoveAll(Function(kv) kv.Key = id)
            mInfo.Add(New KeyValuePair(Of Guid, PanelInfo)(id, info))
        End Sub

        ''' <summary>A root panel docked to a side (or filling) with the given size.</summary>
        Public Sub AddDockPanelInfo(ByVal id As Guid, ByVal dockStyle As PanelDockStyle, ByVal size As Size, ByVal visible As Boolean)
            AddInfo(id, New PanelInfo With {.DockStyle = dockStyle, .Extent = ExtentOf(dockStyle, size), .Visible = visible})
        End Sub

        ''' <summary>A root group docked to a side (or filling) with the given size.</summary>
        Public Sub AddDockPanelInfo(ByVal id As Guid, ByVal groupStyle As PanelGroupStyle, ByVal dockStyle As PanelDockStyle, ByVal isGroup As Boolean, ByVal size As Size, ByVal visible As Boolean)
            ' The isGroup argument is ignored. Whether the panel is treated as a group is decided
            ' in EndPanelInfo only by the panel's actual type.
            AddInfo(id, New PanelInfo With {.DockStyle = dockStyle, .GroupStyle = groupStyle, .Extent = ExtentOf(dockStyle, size), .Visible = visible})
        End Sub

        ''' <summary>A group inside another group, with its tile size.</summary>
        Public Sub AddDockPanelInfo(ByVal id As Guid, ByVal parentId As Guid, ByVal groupStyle As PanelGroupStyle, ByVal isGroup As Boolean, ByVal size As Integer, ByVal visible As Boolean)
            ' The isGroup argument is ignored here as well. The parent Id is recorded, but it only
            ' serves to clear DockSide; the panel is not moved into that parent by this call.
            AddInfo(id, New PanelInfo With {.ParentId = parentId, .GroupStyle = groupStyle, .Extent = size, .Visible = visible})
        End Sub

        ''' <summary>A panel inside a group, with its tile size (-1: none).</summary>
        Public Sub AddDockPanelInfo(ByVal id As Guid, ByVal parentId As Guid, ByVal size As Integer, ByVal visible As Boolean)
            AddInfo(id, New PanelInfo With {.ParentId = parentId, .Extent = size, .Visible = visible})
        End Sub

        ''' <summary>Where a panel goes when it floats.</summary>
        Public Sub AddFloatingPanelInfo(ByVal id As Guid, ByVal location As Point, ByVal size As Size, ByVal visible As Boolean)
            Dim p As UIPanelBase = FindPanel(id)
            If p IsNot Nothing Then
                p.FloatingLocation = location
                p.FloatingSize = size
            End If
        End Sub

        ''' <summary>
        ''' The groupStyle and isGroup arguments are dropped, and the call only records the floating
        ''' location and size like the simpler overload.
        ''' </summary>
        Public Sub AddFloatingPanelInfo(ByVal id As Guid, ByVal groupStyle As PanelGroupStyle, ByVal isGroup As Boolean, ByVal location As Point, ByVal size As Size, ByVal visible As Boolean)
            AddFloatingPanelInfo(id, location, size, visible)
        End Sub

        Public Sub EndPanelInfo()
            For Each kv In mInfo
                Dim p As UIPanelBase = FindPanel(kv.Key)
                ' Info for a panel that no longer exists is ignored.
                If p Is Nothing Then Continue For
                Dim info As PanelInfo = kv.Value
                If info.ParentId.HasValue Then
                    p.DockSide = Nothing
                Else
                    p.DockSide = info.DockStyle
                End If
                p.Extent = info.Extent
                If info.GroupStyle.HasValue AndAlso TypeOf p Is UIPanelGroup Then DirectCast(p, UIPanelGroup).GroupStyle = info.GroupStyle.Value
                p.Closed = Not info.Visible
            Next
            If mInit = 0 Then ApplyLayout()
        End Sub

        Private Shared Function ExtentOf(ByVal dockStyle As PanelDockStyle, ByVal size As Size) As Integer
            Select Case dockStyle
                Case PanelDockStyle.Left, PanelDockStyle.Right : Return size.Width
                Case PanelDockStyle.Top, PanelDockStyle.Bottom : Return size.Height
                Case Else : Return -1
            End Select
        End Function

        ''' <summary>Finds a panel by Id among the root panels and inside the groups.</summary>
        Private Function FindPanel(ByVal id As Guid) As UIPanelBase
            Return FindIn(mPanels, id)
        End Function

        Private Shared Function FindIn(ByVal list As IEnumerable(Of UIPanelBase), ByVal id As Guid) As UIPanelBase
            For Each p As UIPanelBase In list
                If p.Id = id Then Return p
                Dim g As UIPanelGroup = TryCast(p, UIPanelGroup)
                If g IsNot Nothing Then
                    Dim found As UIPanelBase = FindIn(g.Panels, id)
                    If found IsNot Nothing Then Return found
                End If
            Next
            Return Nothing
        End Function

        ''' <summary>
        ''' Puts the root panels into the container and docks them. The panels go in front of the
        ''' container's other docked controls (command bars, ribbon), side panels in the order of
        ''' their info, the filling panel last, so docking leaves it the remaining space.
        ''' </summary>
        Private Sub ApplyLayout()
            If mContainer Is Nothing OrElse mContainer.IsDisposed Then Return
            Dim sides As New List(Of UIPanelBase)
            Dim fills As New List(Of UIPanelBase)
            For Each kv In mInfo
                Dim p As UIPanelBase = Nothing
                For Each r As UIPanelBase In mPanels
                    If r.Id = kv.Key Then p = r
                Next
                If p Is Nothing OrElse Not p.DockSide.HasValue Then Continue For
                If sides.Contains(p) OrElse fills.Contains(p) Then Continue For
                If p.DockSide.Value = PanelDockStyle.Fill Then fills.Add(p) Else sides.Add(p)
            Next
            mContainer.SuspendLayout()
            Try
                For Each p As UIPanelBase In sides.Concat(fills)
                    If p.Parent IsNot mContainer Then mContainer.Controls.Add(p)
                    p.ApplyDock()
                    p.Visible = Not p.Closed
                    p.BringToFront()
                Next
            Finally
                mContainer.ResumeLayout(True)
            End Try
        End Sub

        ''' <summary>Writes the sizes and states of all panels as XML; the stream stays open.</summary>
        Public Sub SaveLayoutFile(ByVal stream As Stream)
            ' The layout is written in this stub's own small XML shape. Its root is PanelLayout,
            ' and each element holds Id, Dock, Extent, AutoHide and Closed, with nested panels for
            ' groups. Only LoadLayoutFile here is made to read it back.
            Dim settings As New XmlWriterSettings With {.Indent = True, .CloseOutput = False}
            Using w As XmlWriter = XmlWriter.Create(stream, settings)
                w.WriteStartElement("PanelLayout")
                For Each p As UIPanelBase In mPanels
                    p.WriteLayout(w)
                Next
                w.WriteEndElement()
            End Using
        End Sub

        ''' <summary>Reads a file written by SaveLayoutFile; a file it can't read changes nothing.</summary>
        Public Sub LoadLayoutFile(ByVal stream As Stream)
            Dim doc As New XmlDocument()
            Try
                doc.Load(stream)
            Catch ex As Exception When TypeOf ex Is XmlException OrElse TypeOf ex Is IOException OrElse TypeOf ex Is ArgumentException
                Return
            End Try
            If doc.DocumentElement Is Nothing OrElse doc.DocumentElement.Name <> "PanelLayout" Then Return
            For Each node As XmlNode In doc.DocumentElement.ChildNodes
                Dim e As XmlElement = TryCast(node, XmlElement)
                If e Is Nothing Then Continue For
                Dim id As Guid
                If Not Guid.TryParse(e.GetAttribute("Id"), id) Then Continue For
                For Each p As UIPanelBase In mPanels
                    If p.Id = id Then p.ReadLayout(e)
                Next
            Next
            ApplyLayout()
        End Sub

    End Class

End Namespace
