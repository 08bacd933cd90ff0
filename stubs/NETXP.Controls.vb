' Stand-in for the controls of the NETXP control library (NETXP.Controls), which can't be had:
' only the types and members that StopClope's forms use, built on Windows Forms.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms

Namespace NETXP.Controls

    Public Enum AutoCompleteFlags
        AutoCompleteNone
    End Enum

    Public Enum MRUKeyHive
        CurrentUser
        LocalMachine
    End Enum

    Public Class XPButton
        Inherits Button
    End Class

    ''' <summary>
    ''' Shows ImageList.Images(ImageIndex) where the list holds that index, else Image.
    ''' </summary>
    Public Class XPictureBox
        Inherits Control

        Private _image As Image
        Private _imageIndex As Integer
        Private _imageList As ImageList

        Public Property Image As Image
            Get
                Return _image
            End Get
            Set(ByVal value As Image)
                _image = value
                Invalidate()
            End Set
        End Property

        Public Property ImageIndex As Integer
            Get
                Return _imageIndex
            End Get
            Set(ByVal value As Integer)
                _imageIndex = value
                Invalidate()
            End Set
        End Property

        Public Property ImageList As ImageList
            Get
                Return _imageList
            End Get
            Set(ByVal value As ImageList)
                _imageList = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim shown As Image = _image
            If _imageList IsNot Nothing AndAlso _imageIndex >= 0 AndAlso _imageIndex < _imageList.Images.Count Then shown = _imageList.Images(_imageIndex)
            If shown IsNot Nothing Then e.Graphics.DrawImage(shown, 0, 0, shown.Width, shown.Height)
        End Sub
    End Class

    ''' <summary>
    ''' A bar chart: one bar per GraphItem, scaled so that fMaxY and the largest Value fit.
    ''' </summary>
    Public Class Graph
        Inherits Control

        Public ReadOnly Property GraphItems As New GraphItemCollection(Me)
        Public Property AxisLabelFont As Font
        Public Property HeaderColor As Color
        Public Property HeaderFont As Font
        Public Property Is3D As Boolean
        Public Property LOBF As Boolean
        Public Property LOBFColor As Color
        Public Property LineColor As Color
        Public Property XAxisColor As Color
        Public Property XAxisLabel As String
        Public Property YAxisColor As Color
        Public Property YAxisLabel As String
        Public Property fMaxX As Single
        Public Property fMaxY As Single
        Public Property fMinX As Single
        Public Property fMinY As Single

        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer, True)
        End Sub

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            MyBase.OnTextChanged(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g As Graphics = e.Graphics
            Dim labelFont As Font = If(AxisLabelFont, Font)
            Using headerBrush As New SolidBrush(HeaderColor)
                g.DrawString(Text, If(HeaderFont, Font), headerBrush, 8, 8)
            End Using
            Dim left As Integer = 48, top As Integer = 64, bottom As Integer = Height - 32
            Dim right As Integer = Width - 16
            Using yPen As New Pen(YAxisColor), xPen As New Pen(XAxisColor)
                g.DrawLine(yPen, left, top, left, bottom)
                g.DrawLine(xPen, left, bottom, right, bottom)
            End Using
            g.DrawString(YAxisLabel, labelFont, Brushes.Black, 4, top - 20)
            If GraphItems.Count = 0 Then Return
            Dim maxY As Single = fMaxY
            For Each item As GraphItem In GraphItems
                maxY = Math.Max(maxY, item.Value)
            Next
            If maxY <= 0 Then maxY = 1
            Dim slot As Single = CSng(right - left) / GraphItems.Count
            For i As Integer = 0 To GraphItems.Count - 1
                Dim item As GraphItem = GraphItems(i)
                Dim barHeight As Single = Math.Max(item.Value, 0) / maxY * (bottom - top)
                Dim bar As New RectangleF(left + i * slot + slot / 5, bottom - barHeight, slot * 3 / 5, barHeight)
                If barHeight >= 1 Then
                    Using fill As New LinearGradientBrush(bar, item.GradientTop, item.GradientBottom, LinearGradientMode.Vertical), edge As New Pen(item.BarColor, 2)
                        g.FillRectangle(fill, bar)
                        g.DrawRectangle(edge, bar.X, bar.Y, bar.Width, bar.Height)
                    End Using
                End If
                g.DrawString(item.AxisLabel, labelFont, Brushes.Black, bar.X, bottom + 4)
                If item.ShowValueOnTop Then g.DrawString(item.Value.ToString(), labelFont, Brushes.Black, bar.X, bar.Y - 16)
            Next
        End Sub
    End Class

    Public Class GraphItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of GraphItem)

        Private ReadOnly owner As Graph

        Friend Sub New(ByVal owner As Graph)
            Me.owner = owner
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As GraphItem)
            MyBase.InsertItem(index, item)
            item.Owner = owner
        End Sub
    End Class

    ''' <summary>
    ''' One bar of a Graph; a new Value or colour repaints the graph that holds it.
    ''' </summary>
    Public Class GraphItem
        Inherits Component

        Friend Owner As Graph
        Private _value As Single
        Private _barColor, _gradientTop, _gradientBottom As Color

        Public Property AxisLabel As String
        Public Property ShowValueOnTop As Boolean
        Public Property Tag As Object
        Public Property X As Single
        Public Property Y As Single

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public Property Value As Single
            Get
                Return _value
            End Get
            Set(ByVal value As Single)
                _value = value
                Repaint()
            End Set
        End Property

        Public Property BarColor As Color
            Get
                Return _barColor
            End Get
            Set(ByVal value As Color)
                _barColor = value
                Repaint()
            End Set
        End Property

        Public Property GradientTop As Color
            Get
                Return _gradientTop
            End Get
            Set(ByVal value As Color)
                _gradientTop = value
                Repaint()
            End Set
        End Property

        Public Property GradientBottom As Color
            Get
                Return _gradientBottom
            End Get
            Set(ByVal value As Color)
                _gradientBottom = value
                Repaint()
            End Set
        End Property

        Private Sub Repaint()
            If Owner IsNot Nothing Then Owner.Invalidate()
        End Sub
    End Class

    ''' <summary>
    ''' Lists ComboBoxExItem entries and draws each with its image from ImageList.
    ''' </summary>
    Public Class ComboBoxEx
        Inherits ComboBox

        Public Property ImageList As ImageList
        Public Property EnableMRU As Boolean
        Public Property Flags As AutoCompleteFlags
        Public Property MRUHive As MRUKeyHive
        Public Property MRUKey As String

        Protected Overrides Sub OnDrawItem(ByVal e As DrawItemEventArgs)
            e.DrawBackground()
            If e.Index >= 0 Then
                Dim x As Integer = e.Bounds.X
                Dim entry As ComboBoxExItem = TryCast(Items(e.Index), ComboBoxExItem)
                If entry IsNot Nothing AndAlso ImageList IsNot Nothing Then
                    x += entry.Indent * ImageList.ImageSize.Width
                    If entry.ImageIndex >= 0 AndAlso entry.ImageIndex < ImageList.Images.Count Then ImageList.Draw(e.Graphics, x, e.Bounds.Y, entry.ImageIndex)
                    x += ImageList.ImageSize.Width + 2
                End If
                TextRenderer.DrawText(e.Graphics, Items(e.Index).ToString(), e.Font, New Point(x, e.Bounds.Y), e.ForeColor)
            End If
            e.DrawFocusRectangle()
            MyBase.OnDrawItem(e)
        End Sub
    End Class

    Public Class ComboBoxExItem
        Public ReadOnly ImageIndex As Integer
        Public ReadOnly Text As String
        Public ReadOnly Indent As Integer

        Public Sub New(ByVal imageIndex As Integer, ByVal text As String, ByVal indent As Integer)
            Me.ImageIndex = imageIndex
            Me.Text = text
            Me.Indent = indent
        End Sub

        Public Overrides Function ToString() As String
            Return Text
        End Function
    End Class

End Namespace
