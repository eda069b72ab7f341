' Stand-in for the commercial DotNetBar control library: the bar manager, its dock sites, bars and items,
' built on Windows Forms tool strips and panels.
Imports System.ComponentModel
Imports System.Xml

Public Enum eDockSide
    None
    Left
    Right
    Top
    Bottom
End Enum

Public Enum eDotNetBarStyle
    Office
    OfficeXP
    Office2003
End Enum

Public Enum eGrabHandleStyle
    None
    Caption
    ResizeHandle
End Enum

Public Enum eLayoutType
    Toolbar
    DockContainer
End Enum

Public Enum eButtonStyle
    [Default]
    TextOnlyAlways
    ImageAndText
End Enum

Public Enum eImagePosition
    Left
    Right
    Top
    Bottom
End Enum

''' <summary>Keyboard shortcuts, valued as the Keys combination they stand for.</summary>
Public Enum eShortcut
    None = 0
    F1 = Keys.F1
    Del = Keys.Delete
    Ins = Keys.Insert
    CtrlA = Keys.Control Or Keys.A
    CtrlC = Keys.Control Or Keys.C
    CtrlP = Keys.Control Or Keys.P
    CtrlQ = Keys.Control Or Keys.Q
    CtrlS = Keys.Control Or Keys.S
    CtrlV = Keys.Control Or Keys.V
    CtrlX = Keys.Control Or Keys.X
    CtrlZ = Keys.Control Or Keys.Z
End Enum

''' <summary>A menu entry or toolbar button. The manager raises ItemClick with the item as sender.</summary>
Public Class BaseItem
    Public Name As String = ""
    Public Text As String = ""
    Public ReadOnly SubItems As New List(Of BaseItem)
    Public BeginGroup As Boolean
    Public ImageIndex As Integer = -1
    Public Category As String
    Public SystemItem As Boolean
    Public ReadOnly Shortcuts As New List(Of eShortcut)
    Public Width As Integer

    ''' <summary>A new item with the same name, text, image, shortcuts and copies of the sub items.</summary>
    Public Overridable Function Copy() As BaseItem
        Dim item As BaseItem = CType(MemberwiseClone(), BaseItem)
        item.GetType().GetField("SubItems").SetValue(item, New List(Of BaseItem))
        item.GetType().GetField("Shortcuts").SetValue(item, New List(Of eShortcut)(Shortcuts))
        For Each subItem As BaseItem In SubItems
            item.SubItems.Add(subItem.Copy())
        Next
        Return item
    End Function
End Class

Public Class ButtonItem
    Inherits BaseItem
    Public ButtonStyle As eButtonStyle
    Public ImagePosition As eImagePosition

    Public Sub New()
    End Sub
    Public Sub New(ByVal itemName As String)
        Name = itemName
    End Sub
    Public Sub New(ByVal itemName As String, ByVal itemText As String)
        Name = itemName
        Text = itemText
    End Sub
End Class

''' <summary>The item of a dock container bar: it shows one control.</summary>
Public Class DockContainerItem
    Inherits BaseItem
    Public MinimumSize As Size
    Private m_control As Control

    ''' <summary>The hosted control is created as soon as it is assigned, so its Load has run when the bar is built.</summary>
    Public Property Control() As Control
        Get
            Return m_control
        End Get
        Set(ByVal value As Control)
            m_control = value
            If value IsNot Nothing Then value.CreateControl()
        End Set
    End Property

    Public Sub New(ByVal itemName As String, ByVal itemText As String)
        Name = itemName
        Text = itemText
    End Sub
End Class

Public Class ItemsContainerStyle
    Public Style As eDotNetBarStyle
End Class

''' <summary>A panel that keeps the size it is given when its form scales to its font: bars and dock sites size themselves.</summary>
Public Class UnscaledPanel
    Inherits Panel

    Protected Overrides Sub ScaleCore(ByVal dx As Single, ByVal dy As Single)
    End Sub

    Protected Overrides Sub ScaleControl(ByVal factor As SizeF, ByVal specified As BoundsSpecified)
    End Sub
End Class

''' <summary>A menu bar, a toolbar, or a dock container with a caption; placed in its manager's dock sites.</summary>
Public Class Bar
    Inherits UnscaledPanel

    Public ReadOnly Items As New List(Of BaseItem)
    Public ReadOnly ItemsContainer As New ItemsContainerStyle
    Public MenuBar As Boolean
    Public Stretch As Boolean
    Public CanHide As Boolean
    Public WrapItemsDock As Boolean
    Public WrapItemsFloat As Boolean
    Public GrabHandleStyle As eGrabHandleStyle
    Public Style As eDotNetBarStyle
    Public LayoutType As eLayoutType
    Public AutoHideAnimationTime As Integer
    Public DockedBorderStyle As eBorderType
    Friend Manager As DotNetBarManager
    Private m_dockSide As eDockSide = eDockSide.None
    Private ReadOnly m_caption As New Label

    Public Sub New(ByVal barText As String)
        Text = barText
        m_caption.Dock = DockStyle.Top
        m_caption.Height = 20
        m_caption.TextAlign = ContentAlignment.MiddleLeft
        m_caption.Font = New Font(Font, FontStyle.Bold)
        ' The caption's menu moves the bar to another side, as dragging it does in the library.
        m_caption.ContextMenuStrip = New ContextMenuStrip
        For Each side As eDockSide In {eDockSide.Left, eDockSide.Right, eDockSide.Top, eDockSide.Bottom}
            Dim target As eDockSide = side
            m_caption.ContextMenuStrip.Items.Add(side.ToString(), Nothing, Sub(sender, e) DockSide = target)
        Next
    End Sub

    ''' <summary>The name the layout file knows the bar by: its Name, else its Text.</summary>
    Friend ReadOnly Property LayoutKey() As String
        Get
            Return If(Name <> "", Name, Text)
        End Get
    End Property

    Public Property CaptionBackColor() As Color
        Get
            Return m_caption.BackColor
        End Get
        Set(ByVal value As Color)
            m_caption.BackColor = value
        End Set
    End Property

    Public Overrides Property Text() As String
        Get
            Return MyBase.Text
        End Get
        Set(ByVal value As String)
            MyBase.Text = value
            m_caption.Text = value
        End Set
    End Property

    ''' <summary>Moving the bar to a side puts it in the manager's dock site for that side.</summary>
    Public Property DockSide() As eDockSide
        Get
            Return m_dockSide
        End Get
        Set(ByVal value As eDockSide)
            m_dockSide = value
            If Manager IsNot Nothing Then Manager.PlaceBar(Me)
        End Set
    End Property

    ''' <summary>Builds the bar's controls from its items, with images from the manager's current list.</summary>
    Public Sub RecalcLayout()
        SuspendLayout()
        Controls.Clear()
        If LayoutType = eLayoutType.DockContainer Then
            For Each item As BaseItem In Items
                Dim container As DockContainerItem = TryCast(item, DockContainerItem)
                If container IsNot Nothing AndAlso container.Control IsNot Nothing Then
                    container.Control.Dock = DockStyle.Fill
                    Controls.Add(container.Control)
                    If container.Width > 0 Then Width = Math.Max(container.Width, container.MinimumSize.Width)
                End If
            Next
            Controls.Add(m_caption)
        Else
            Dim strip As ToolStrip
            If MenuBar Then strip = New MenuStrip Else strip = New ToolStrip
            strip.Dock = DockStyle.Fill
            strip.GripStyle = ToolStripGripStyle.Hidden
            For Each item As BaseItem In Items
                If item.BeginGroup AndAlso strip.Items.Count > 0 Then strip.Items.Add(New ToolStripSeparator)
                strip.Items.Add(BuildEntry(item, Not MenuBar))
            Next
            Controls.Add(strip)
            Height = strip.PreferredSize.Height
            For Each entry As ToolStripItem In strip.Items
                Height = Math.Max(Height, TextRenderer.MeasureText(entry.Text, strip.Font).Height + 10)
            Next
        End If
        ResumeLayout()
    End Sub

    Private Function BuildEntry(ByVal item As BaseItem, ByVal onToolbar As Boolean) As ToolStripItem
        Dim entry As ToolStripItem
        If item.SubItems.Count > 0 Then
            Dim parent As ToolStripDropDownItem
            If onToolbar Then parent = New ToolStripDropDownButton Else parent = New ToolStripMenuItem
            For Each subItem As BaseItem In item.SubItems
                If subItem.BeginGroup AndAlso parent.DropDownItems.Count > 0 Then parent.DropDownItems.Add(New ToolStripSeparator)
                parent.DropDownItems.Add(BuildEntry(subItem, False))
            Next
            entry = parent
        ElseIf onToolbar Then
            entry = New ToolStripButton
        Else
            Dim menuEntry As New ToolStripMenuItem
            If item.Shortcuts.Count > 0 Then menuEntry.ShortcutKeyDisplayString = New KeysConverter().ConvertToString(CType(item.Shortcuts(0), Keys))
            entry = menuEntry
        End If
        entry.Text = item.Text
        entry.Name = item.Name
        entry.Tag = item
        If onToolbar Then entry.TextImageRelation = TextImageRelation.ImageAboveText
        Dim images As ImageList = Nothing
        If Manager IsNot Nothing Then images = Manager.Images
        If images IsNot Nothing AndAlso item.ImageIndex >= 0 AndAlso item.ImageIndex < images.Images.Count Then entry.Image = images.Images(item.ImageIndex)
        AddHandler entry.Click, Sub(sender, e) If Manager IsNot Nothing Then Manager.RaiseItemClick(item)
        Return entry
    End Function
End Class

''' <summary>A panel on one side of the form that holds the bars docked there.</summary>
Public Class DockSite
    Inherits UnscaledPanel
    Public BackgroundImageAlpha As Byte

    ''' <summary>Sizes the site to its bars: stacked on the top and bottom, side by side on the left and right.</summary>
    Friend Sub Arrange()
        Dim extent As Integer = 0
        For Each child As Control In Controls
            If Dock = DockStyle.Left OrElse Dock = DockStyle.Right Then
                child.Dock = DockStyle.Left
                extent += child.Width
            Else
                child.Dock = DockStyle.Top
                extent += child.Height
            End If
        Next
        If Dock = DockStyle.Left OrElse Dock = DockStyle.Right Then Width = extent Else Height = extent
    End Sub
End Class

Public Class BarCollection
    Inherits List(Of Bar)
    Private ReadOnly m_manager As DotNetBarManager

    Friend Sub New(ByVal manager As DotNetBarManager)
        m_manager = manager
    End Sub

    Public Overloads Sub Add(ByVal bar As Bar)
        MyBase.Add(bar)
        bar.Manager = m_manager
        m_manager.PlaceBar(bar)
    End Sub

    Default Public Overloads ReadOnly Property Item(ByVal index As Integer) As Bar
        Get
            Return MyBase.Item(index)
        End Get
    End Property

    Default Public Overloads ReadOnly Property Item(ByVal name As String) As Bar
        Get
            Return Find(Function(b) b.Name = name)
        End Get
    End Property
End Class

''' <summary>Places bars in the dock sites of its form, raises ItemClick and dispatches item shortcuts.</summary>
Public Class DotNetBarManager
    Inherits Component

    Public ReadOnly Bars As BarCollection
    Public ReadOnly Items As New List(Of BaseItem)
    Public ReadOnly AutoDispatchShortcuts As New List(Of eShortcut)
    Public Images As ImageList
    Public TopDockSite As DockSite
    Public BottomDockSite As DockSite
    Public LeftDockSite As DockSite
    Public RightDockSite As DockSite
    Public DefinitionName As String
    Public DockingHintsEnabled As Boolean
    Public Style As eDotNetBarStyle
    Private m_form As Form
    Private m_suspended As Boolean

    Public Event ItemClick As EventHandler

    Public Sub New(ByVal container As IContainer)
        Bars = New BarCollection(Me)
        container.Add(Me)
    End Sub

    Public Property ParentForm() As Form
        Get
            Return m_form
        End Get
        Set(ByVal value As Form)
            m_form = value
            m_form.KeyPreview = True
            AddHandler m_form.KeyDown, AddressOf OnFormKeyDown
        End Set
    End Property

    ''' <summary>While True, bars are not rebuilt; setting it back to False lays every bar out.</summary>
    Public Property SuspendLayout() As Boolean
        Get
            Return m_suspended
        End Get
        Set(ByVal value As Boolean)
            m_suspended = value
            If Not value Then
                ' Menu bars are placed first, so they stay above the toolbars on their side.
                For Each b As Bar In Bars.OrderBy(Function(x) Not x.MenuBar)
                    PlaceBar(b)
                Next
            End If
        End Set
    End Property

    Friend Sub RaiseItemClick(ByVal item As BaseItem)
        RaiseEvent ItemClick(item, EventArgs.Empty)
    End Sub

    Friend Sub PlaceBar(ByVal bar As Bar)
        If m_suspended Then Return
        Dim site As DockSite = Nothing
        Select Case bar.DockSide
            Case eDockSide.Top : site = TopDockSite
            Case eDockSide.Bottom : site = BottomDockSite
            Case eDockSide.Left : site = LeftDockSite
            Case eDockSide.Right : site = RightDockSite
        End Select
        Dim oldSite As DockSite = TryCast(bar.Parent, DockSite)
        bar.RecalcLayout()
        If site IsNot oldSite Then
            If oldSite IsNot Nothing Then oldSite.Controls.Remove(bar) : oldSite.Arrange()
            If site Is Nothing Then Return
            site.Controls.Add(bar)
            ' The first bar docked on a side stays outermost, as the bars are docked in order.
            site.Controls.SetChildIndex(bar, 0)
        End If
        If site IsNot Nothing Then site.Arrange()
    End Sub

    Private Sub OnFormKeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)
        Dim item As BaseItem = FindShortcut(Bars.SelectMany(Function(b) b.Items), CType(e.KeyData, eShortcut))
        If item IsNot Nothing Then
            e.Handled = True
            RaiseItemClick(item)
        End If
    End Sub

    Private Function FindShortcut(ByVal items As IEnumerable(Of BaseItem), ByVal key As eShortcut) As BaseItem
        For Each item As BaseItem In items
            If item.Shortcuts.Contains(key) Then Return item
            Dim found As BaseItem = FindShortcut(item.SubItems, key)
            If found IsNot Nothing Then Return found
        Next
        Return Nothing
    End Function

    ''' <summary>Writes each bar's name (or text), side and width.</summary>
    Public Sub SaveLayout(ByVal fileName As String)
        Dim writer As New XmlTextWriter(fileName, Text.Encoding.UTF8)
        writer.Formatting = Formatting.Indented
        writer.WriteStartElement("bars")
        For Each b As Bar In Bars
            writer.WriteStartElement("bar")
            writer.WriteAttributeString("name", b.LayoutKey)
            writer.WriteAttributeString("side", b.DockSide.ToString())
            writer.WriteAttributeString("width", b.Width.ToString())
            writer.WriteEndElement()
        Next
        writer.WriteEndElement()
        writer.Close()
    End Sub

    ''' <summary>Puts the bars back where SaveLayout found them; throws on a missing or unreadable file.</summary>
    Public Sub LoadLayout(ByVal fileName As String)
        Dim document As New XmlDocument
        document.Load(fileName)
        If document.DocumentElement.Name <> "bars" Then Throw New XmlException("Not a bar layout: " & fileName)
        For Each node As XmlElement In document.DocumentElement.SelectNodes("bar")
            Dim b As Bar = Bars.Find(Function(x) x.LayoutKey = node.GetAttribute("name"))
            If b IsNot Nothing Then
                b.Width = CInt(node.GetAttribute("width"))
                For Each item As BaseItem In b.Items
                    item.Width = b.Width
                Next
                b.DockSide = CType([Enum].Parse(GetType(eDockSide), node.GetAttribute("side")), eDockSide)
            End If
        Next
    End Sub
End Class
