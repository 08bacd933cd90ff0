Partial Class Main
    Inherits System.Windows.Forms.Form

    Friend WithEvents Panel48 As System.Windows.Forms.Panel
    Friend WithEvents LinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents NotifyIconEx1 As NETXP.Components.NotifyIconEx
    Friend WithEvents CB_lancerAuto As System.Windows.Forms.CheckBox
    Friend WithEvents PB_lienSoutenir As NETXP.Controls.XPictureBox
    Friend WithEvents CB_langue As NETXP.Controls.ComboBoxEx
    Friend WithEvents IL_langues As System.Windows.Forms.ImageList
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents L_soutenir As NETXP.Controls.TaskPane.XPLink
    Friend WithEvents CB_devise As System.Windows.Forms.ComboBox
End Class
