Imports System.Data.SqlClient
Imports NETXP.Graphics
Imports NETXP.Controls.TaskPane
Imports System.Drawing.Printing

Partial Public Class Main
    Inherits System.Windows.Forms.Form

End Class
