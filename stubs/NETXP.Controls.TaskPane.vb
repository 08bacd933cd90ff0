' Stand-in for the task pane of the NETXP control library (NETXP.Controls.TaskPane), which can't
' be had: only what StopClope's forms use, built on Windows Forms' Panel and Label.
Imports System.Drawing
Imports System.Windows.Forms

Namespace NETXP.Controls.TaskPane

    ''' <summary>
    ''' Holds the groups where the designer places them, one under another.
    ''' </summary>
    Public Class XPTaskPane
        Inherits Panel

        Public Sub New()
            BackColor = Color.LightSteelBlue
        End Sub
    End Class

    ''' <summary>
    ''' A group draws its Image and Text in a header band above its links.
    ''' </summary>
    Public Class XPTaskPaneGroup
        Inherits Panel

        Private _image As Image

        Public Property SpecialTasks As Boolean

        Public Sub New()
            BackColor = Color.White
        End Sub

        Public Property Image As Image
            Get
                Return _image
            End Get
            Set(ByVal value As Image)
                _image = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            MyBase.OnTextChanged(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            e.Graphics.FillRectangle(SystemBrushes.ActiveCaption, 0, 0, Width, 32)
            If _image IsNot Nothing Then e.Graphics.DrawImage(_image, 4, 4, 24, 24)
            Using headerFont As New Font(Font, FontStyle.Bold)
                TextRenderer.DrawText(e.Graphics, Text, headerFont, New Rectangle(32, 0, Width - 32, 32), SystemColors.ActiveCaptionText, TextFormatFlags.VerticalCenter)
            End Using
        End Sub
    End Class

    ''' <summary>
    ''' A clickable text link that takes HotForeColor while the pointer is over it.
    ''' </summary>
    Public Class XPLink
        Inherits Label

        Private restColor As Color

        Public Property HotForeColor As Color = SystemColors.HotTrack

        Protected Overrides Sub OnMouseEnter(ByVal e As EventArgs)
            restColor = ForeColor
            ForeColor = HotForeColor
            MyBase.OnMouseEnter(e)
        End Sub

        Protected Overrides Sub OnMouseLeave(ByVal e As EventArgs)
            ForeColor = restColor
            MyBase.OnMouseLeave(e)
        End Sub
    End Class

End Namespace
