' Runs the Main form as the application's entry point; its constructor creates F_alerte, F_langue
' and the INI reader before the designer builds the controls.
Imports NETXP.Components
Imports NETXP.Library

Partial Public Class Main
    Inherits System.Windows.Forms.Form

    <STAThread()> _
    Public Shared Sub Main()
        Application.Run(New Main())
    End Sub

    Public Sub New()
        MyBase.New()
        Me.F_alerte = New F_alerte()
        Me.F_langue = New F_langue()
        ' The INI path is built from the executable's folder, not the current working directory.
        ficIni = New INIReader(Application.StartupPath & "\stopClope.ini")
        InitializeComponent()
    End Sub

#Region " Windows Form Designer generated code "

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on an explicit Dispose, not during finalization.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

#End Region

End Class
