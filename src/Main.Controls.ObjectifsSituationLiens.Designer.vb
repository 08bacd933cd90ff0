Partial Public Class Main
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Friend WithEvents L_eco_5 As System.Windows.Forms.Label
    Friend WithEvents L_somme_4 As System.Windows.Forms.Label
    Friend WithEvents L_eco_4 As System.Windows.Forms.Label
    Friend WithEvents L_somme_3 As System.Windows.Forms.Label
    Friend WithEvents L_eco_3 As System.Windows.Forms.Label
    Friend WithEvents L_somme_2 As System.Windows.Forms.Label
    Friend WithEvents L_somme_1 As System.Windows.Forms.Label
    Friend WithEvents L_eco_2 As System.Windows.Forms.Label
    Friend WithEvents L_eco_1 As System.Windows.Forms.Label
    Friend WithEvents TP_objDureeVie As NETXP.Controls.Docking.TabPage
    Friend WithEvents PB_duree_17 As NETXP.Controls.XPictureBox
    Friend WithEvents L_duree_17 As System.Windows.Forms.Label
    Friend WithEvents PB_duree_16 As NETXP.Controls.XPictureBox
    Friend WithEvents PB_duree_15 As NETXP.Controls.XPictureBox
    Friend WithEvents PB_duree_14 As NETXP.Controls.XPictureBox
    Friend WithEvents PB_duree_13 As NETXP.Controls.XPictureBox
    Friend WithEvents PB_duree_12 As NETXP.Controls.XPictureBox
    Friend WithEvents PB_duree_11 As NETXP.Controls.XPictureBox
    Friend WithEvents PB_duree_10 As NETXP.Controls.XPictureBox
    Friend WithEvents PB_duree_9 As NETXP.Controls.XPictureBox
    Friend WithEvents PB_duree_8 As NETXP.Controls.XPictureBox
    Friend WithEvents PB_duree_7 As NETXP.Controls.XPictureBox
    Friend WithEvents PB_duree_6 As NETXP.Controls.XPictureBox
    Friend WithEvents PB_duree_5 As NETXP.Controls.XPictureBox
    Friend WithEvents PB_duree_4 As NETXP.Controls.XPictureBox
    Friend WithEvents PB_duree_3 As NETXP.Controls.XPictureBox
    Friend WithEvents PB_duree_2 As NETXP.Controls.XPictureBox
    Friend WithEvents PB_duree_1 As NETXP.Controls.XPictureBox
    Friend WithEvents L_duree_16 As System.Windows.Forms.Label
    Friend WithEvents L_duree_15 As System.Windows.Forms.Label
    Friend WithEvents L_duree_14 As System.Windows.Forms.Label
    Friend WithEvents L_duree_13 As System.Windows.Forms.Label
    Friend WithEvents L_duree_12 As System.Windows.Forms.Label
    Friend WithEvents L_duree_11 As System.Windows.Forms.Label
    Friend WithEvents L_duree_10 As System.Windows.Forms.Label
    Friend WithEvents L_duree_9 As System.Windows.Forms.Label
    Friend WithEvents L_duree_8 As System.Windows.Forms.Label
    Friend WithEvents L_duree_7 As System.Windows.Forms.Label
    Friend WithEvents L_duree_6 As System.Windows.Forms.Label
    Friend WithEvents L_duree_5 As System.Windows.Forms.Label
    Friend WithEvents L_duree_4 As System.Windows.Forms.Label
    Friend WithEvents L_duree_3 As System.Windows.Forms.Label
    Friend WithEvents L_duree_2 As System.Windows.Forms.Label
    Friend WithEvents L_duree_1 As System.Windows.Forms.Label
    Friend WithEvents DTP_date As System.Windows.Forms.DateTimePicker
    Friend WithEvents DTP_heure As System.Windows.Forms.DateTimePicker
    Friend WithEvents B_validerInfos As NETXP.Controls.XPButton
    Friend WithEvents Timer As System.Windows.Forms.Timer
    Friend WithEvents L_dateArret As System.Windows.Forms.Label
    Friend WithEvents L_compteur As System.Windows.Forms.Label
    Friend WithEvents L_decision As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents L_eco As System.Windows.Forms.Label
    Friend WithEvents XPictureBox1 As NETXP.Controls.XPictureBox
    Friend WithEvents L_nbEtapes As System.Windows.Forms.Label
    Friend WithEvents XPictureBox2 As NETXP.Controls.XPictureBox
    Friend WithEvents XPictureBox3 As NETXP.Controls.XPictureBox
    Friend WithEvents L_nbEco As System.Windows.Forms.Label
    Friend WithEvents L_nbDuree As System.Windows.Forms.Label
    Friend WithEvents TP_liens As NETXP.Controls.Docking.TabPage
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents PB_lienJAR As NETXP.Controls.XPictureBox
    Friend WithEvents PB_lienDOC As NETXP.Controls.XPictureBox
    Friend WithEvents PB_lienHEU As NETXP.Controls.XPictureBox
    Friend WithEvents PB_lienTIS As NETXP.Controls.XPictureBox
    Friend WithEvents ImageListLiens As System.Windows.Forms.ImageList
    Friend WithEvents TP_aPropos As NETXP.Controls.Docking.TabPage
    Friend WithEvents XPictureBox4 As NETXP.Controls.XPictureBox
    Friend WithEvents XPictureBox5 As NETXP.Controls.XPictureBox
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Panel47 As System.Windows.Forms.Panel

#End Region

End Class
