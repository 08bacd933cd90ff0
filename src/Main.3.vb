Imports NETXP.Controls.Bars
Imports NETXP.Controls.Docking
Imports Microsoft.VisualBasic
Imports System.Security.Cryptography



Partial Public Class Main
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

End Class
