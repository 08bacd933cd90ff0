' Stand-in for the tray icon of the NETXP library (NETXP.Components), which can't be had: only
' what StopClope uses, on Windows Forms' NotifyIcon.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace NETXP.Components

    Public Class NotifyIconEx
        Inherits Component

        Private ReadOnly trayIcon As New NotifyIcon()
        Private _text As String = ""

        Public Event DoubleClick As EventHandler

        Public Sub New()
            AddHandler trayIcon.DoubleClick, Sub(sender, e) RaiseEvent DoubleClick(Me, e)
        End Sub

        Public Property Icon As Icon
            Get
                Return trayIcon.Icon
            End Get
            Set(ByVal value As Icon)
                trayIcon.Icon = value
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return trayIcon.Visible
            End Get
            Set(ByVal value As Boolean)
                trayIcon.Visible = value
            End Set
        End Property

        ''' <summary>
        ''' Keeps the whole text; the tray shows the first 63 characters, all that NotifyIcon takes.
        ''' </summary>
        Public Property Text As String
            Get
                Return _text
            End Get
            Set(ByVal value As String)
                _text = value
                trayIcon.Text = If(value.Length > 63, value.Substring(0, 63), value)
            End Set
        End Property

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then trayIcon.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace
