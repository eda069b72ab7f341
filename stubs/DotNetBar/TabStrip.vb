' Stand-in for the commercial DotNetBar control library: the tab strip that shows one tab per MDI child.

Public Enum eTabStripStyle
    Flat
    SimulatedTheme
End Enum

Public Class TabColorScheme
    Public TabBackground As Color = Color.LightSteelBlue
    Public TabBackground2 As Color = Color.SteelBlue
    Public TabItemHotBackground As Color
    Public TabItemHotBackground2 As Color
    Public TabItemHotText As Color
    Public TabItemSelectedBackground As Color = Color.Orange
    Public TabItemSelectedBackground2 As Color = Color.Moccasin
End Class

''' <summary>One tab; its text follows the window it stands for.</summary>
Public Class TabItem
    Public Text As String
    Public ReadOnly AttachedControl As Form
    Friend Bounds As Rectangle

    Friend Sub New(ByVal window As Form)
        AttachedControl = window
        Text = window.Text
    End Sub
End Class

''' <summary>With MdiForm set, shows a tab per MDI child: a click activates the child, the close button closes it.</summary>
Public Class TabStrip
    Inherits Control

    Public ReadOnly Tabs As New List(Of TabItem)
    Public ReadOnly ColorScheme As New TabColorScheme
    Public SelectedTab As TabItem
    Public AutoHideSystemBox As Boolean
    ''' <summary>
    ''' In this stub the flag is only stored and never read, so tabs cannot be dragged into a new
    ''' order; in DotNetBar it lets the user reorder tabs by dragging them.
    ''' </summary>
    Public CanReorderTabs As Boolean
    Public CloseButtonVisible As Boolean
    Public MdiTabbedDocuments As Boolean
    Public VariableTabWidth As Boolean
    Public SelectedTabFont As Font
    Public Style As eTabStripStyle
    Private m_mdiForm As Form
    Private Const TabWidth As Integer = 150
    Private Const CloseSize As Integer = 16

    Public Sub New()
        SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint, True)
    End Sub

    Public Property MdiForm() As Form
        Get
            Return m_mdiForm
        End Get
        Set(ByVal value As Form)
            m_mdiForm = value
            AddHandler m_mdiForm.MdiChildActivate, Sub(sender, e) Synchronize()
            Synchronize()
        End Set
    End Property

    ''' <summary>Adds tabs for new children, drops those of closed ones and selects the active child's tab.</summary>
    Private Sub Synchronize()
        Tabs.RemoveAll(Function(t) t.AttachedControl.IsDisposed OrElse Not m_mdiForm.MdiChildren.Contains(t.AttachedControl))
        For Each child As Form In m_mdiForm.MdiChildren
            If Not Tabs.Exists(Function(t) t.AttachedControl Is child) Then
                Dim tab As New TabItem(child)
                Tabs.Add(tab)
                AddHandler child.TextChanged, Sub(sender, e)
                                                  tab.Text = child.Text
                                                  Invalidate()
                                              End Sub
                AddHandler child.FormClosed, Sub(sender, e)
                                                 Tabs.Remove(tab)
                                                 If SelectedTab Is tab Then SelectedTab = Nothing
                                                 Invalidate()
                                             End Sub
            End If
        Next
        SelectedTab = Tabs.Find(Function(t) t.AttachedControl Is m_mdiForm.ActiveMdiChild)
        Invalidate()
    End Sub

    Private ReadOnly Property CloseButtonBounds() As Rectangle
        Get
            Return New Rectangle(Width - CloseSize - 4, (Height - CloseSize) \ 2, CloseSize, CloseSize)
        End Get
    End Property

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        Using back As New Drawing2D.LinearGradientBrush(ClientRectangle, ColorScheme.TabBackground, ColorScheme.TabBackground2, 90)
            e.Graphics.FillRectangle(back, ClientRectangle)
        End Using
        Dim x As Integer = 2
        For Each tab As TabItem In Tabs
            tab.Bounds = New Rectangle(x, 2, TabWidth, Height - 2)
            Dim selected As Boolean = tab Is SelectedTab
            Using fill As New SolidBrush(If(selected, ColorScheme.TabItemSelectedBackground, SystemColors.Control))
                e.Graphics.FillRectangle(fill, tab.Bounds)
            End Using
            e.Graphics.DrawRectangle(SystemPens.ControlDark, tab.Bounds)
            Dim tabFont As Font = If(selected AndAlso SelectedTabFont IsNot Nothing, SelectedTabFont, Font)
            TextRenderer.DrawText(e.Graphics, tab.Text, tabFont, tab.Bounds, ForeColor, TextFormatFlags.VerticalCenter Or TextFormatFlags.HorizontalCenter Or TextFormatFlags.EndEllipsis)
            x += TabWidth + 2
        Next
        If CloseButtonVisible AndAlso SelectedTab IsNot Nothing Then
            Dim box As Rectangle = CloseButtonBounds
            e.Graphics.DrawLine(SystemPens.ControlText, box.Left + 4, box.Top + 4, box.Right - 4, box.Bottom - 4)
            e.Graphics.DrawLine(SystemPens.ControlText, box.Right - 4, box.Top + 4, box.Left + 4, box.Bottom - 4)
        End If
        MyBase.OnPaint(e)
    End Sub

    Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
        If CloseButtonVisible AndAlso SelectedTab IsNot Nothing AndAlso CloseButtonBounds.Contains(e.Location) Then
            SelectedTab.AttachedControl.Close()
        Else
            Dim tab As TabItem = Tabs.Find(Function(t) t.Bounds.Contains(e.Location))
            If tab IsNot Nothing Then
                SelectedTab = tab
                tab.AttachedControl.Activate()
                Invalidate()
            End If
        End If
        MyBase.OnMouseDown(e)
    End Sub
End Class
