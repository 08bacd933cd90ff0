' Stand-in for the tab control of the NETXP control library (NETXP.Controls.Docking), which
' can't be had: only what StopClope's forms use, built on Windows Forms' Panel and Button.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace NETXP.Controls.Docking

    Public Enum HideTabsModes
        ShowAlways
        HideAlways
    End Enum

    ''' <summary>
    ''' Shows one page at a time, with a strip of buttons, one per page Title, to choose it.
    ''' Selecting a page, from code or from the strip, raises that page's Enter event once the form
    ''' has been shown: on Windows, Enter follows the focus, which a loading form doesn't have.
    ''' </summary>
    Public Class TabControl
        Inherits Panel
        Implements ISupportInitialize

        Private ReadOnly strip As New FlowLayoutPanel With {.Height = 23, .Dock = DockStyle.Top}
        Private _selectedTab As TabPage
        Private _hideTabsMode As HideTabsModes
        Private _positionTop As Boolean = True
        Private form As Form
        Private formShown As Boolean

        Public ReadOnly Property TabPages As New TabPageCollection(Me)
        Public Property BoldSelectedPage As Boolean
        Public Property PixelArea As Boolean
        Public Property PixelBorder As Boolean
        Public Property ShowArrows As Boolean
        Public Property ShowClose As Boolean
        Public Property ShrinkPagesToFit As Boolean

        Public Sub New()
            Controls.Add(strip)
        End Sub

        Public Property HideTabsMode As HideTabsModes
            Get
                Return _hideTabsMode
            End Get
            Set(ByVal value As HideTabsModes)
                _hideTabsMode = value
                strip.Visible = value <> HideTabsModes.HideAlways
            End Set
        End Property

        Public Property PositionTop As Boolean
            Get
                Return _positionTop
            End Get
            Set(ByVal value As Boolean)
                _positionTop = value
                strip.Dock = If(value, DockStyle.Top, DockStyle.Bottom)
            End Set
        End Property

        Public Property SelectedTab As TabPage
            Get
                Return _selectedTab
            End Get
            Set(ByVal value As TabPage)
                If value Is _selectedTab Then Return
                ShowPage(value)
                WatchForm()
                If formShown Then value.RaiseEnter()
            End Set
        End Property

        Protected Overrides Sub OnHandleCreated(ByVal e As EventArgs)
            MyBase.OnHandleCreated(e)
            WatchForm()
        End Sub

        ''' <summary>
        ''' Under Mono, a form's Visible and Created are already True inside its Load handler, so
        ''' only its Shown event tells that it is no longer loading.
        ''' </summary>
        Private Sub WatchForm()
            If form IsNot Nothing Then Return
            form = FindForm()
            If form IsNot Nothing Then AddHandler form.Shown, Sub() formShown = True
        End Sub

        ''' <summary>
        ''' The first page added is shown without an Enter event: nothing has selected it yet.
        ''' </summary>
        Friend Sub Attach(ByVal page As TabPage)
            page.Dock = DockStyle.Fill
            page.Visible = False
            page.TabButton.BackColor = SystemColors.Control
            AddHandler page.TabButton.Click, Sub() SelectedTab = page
            strip.Controls.Add(page.TabButton)
            Controls.Add(page)
            ' Docking runs from the back: the strip takes its edge before the pages fill the rest.
            strip.SendToBack()
            If _selectedTab Is Nothing Then ShowPage(page)
        End Sub

        Private Sub ShowPage(ByVal page As TabPage)
            If _selectedTab IsNot Nothing Then
                _selectedTab.Visible = False
                _selectedTab.TabButton.BackColor = SystemColors.Control
            End If
            _selectedTab = page
            page.Visible = True
            page.TabButton.BackColor = SystemColors.Window
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class TabPageCollection
        Inherits System.Collections.ObjectModel.Collection(Of TabPage)

        Private ReadOnly owner As TabControl

        Friend Sub New(ByVal owner As TabControl)
            Me.owner = owner
        End Sub

        Public Sub AddRange(ByVal pages As TabPage())
            For Each page As TabPage In pages
                Add(page)
            Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As TabPage)
            MyBase.InsertItem(index, item)
            owner.Attach(item)
        End Sub
    End Class

    Public Class TabPage
        Inherits Panel

        Friend ReadOnly TabButton As New Button With {.FlatStyle = FlatStyle.Flat, .AutoSize = True, .Margin = Padding.Empty}

        Public Property ToolTipText As String

        Public Property Title As String
            Get
                Return TabButton.Text
            End Get
            Set(ByVal value As String)
                TabButton.Text = value
            End Set
        End Property

        Private selecting As Boolean

        Friend Sub RaiseEnter()
            selecting = True
            OnEnter(EventArgs.Empty)
            selecting = False
        End Sub

        ''' <summary>
        ''' A page is entered when it is selected. Focus moving among its controls doesn't count
        ''' (Mono raises Enter on each such move, which would reload the page under the user).
        ''' </summary>
        Protected Overrides Sub OnEnter(ByVal e As EventArgs)
            If selecting Then MyBase.OnEnter(e)
        End Sub
    End Class

End Namespace
