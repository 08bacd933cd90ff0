Partial Public Class Main
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Main))
        Me.XpTaskPane1 = New NETXP.Controls.TaskPane.XPTaskPane
        Me.TPG_configuration = New NETXP.Controls.TaskPane.XPTaskPaneGroup
        Me.L_aPropos = New NETXP.Controls.TaskPane.XPLink
        Me.L_liens = New NETXP.Controls.TaskPane.XPLink
        Me.L_infos = New NETXP.Controls.TaskPane.XPLink
        Me.TPG_arreter = New NETXP.Controls.TaskPane.XPTaskPaneGroup
        Me.L_horn = New NETXP.Controls.TaskPane.XPLink
        Me.L_fagerstrom = New NETXP.Controls.TaskPane.XPLink
        Me.L_demaria = New NETXP.Controls.TaskPane.XPLink
        Me.L_raisons = New NETXP.Controls.TaskPane.XPLink
        Me.TPG_situation = New NETXP.Controls.TaskPane.XPTaskPaneGroup
        Me.L_objectifs = New NETXP.Controls.TaskPane.XPLink
        Me.L_aujourdhui = New NETXP.Controls.TaskPane.XPLink
        Me.TC_main = New NETXP.Controls.Docking.TabControl
        Me.TP_situation = New NETXP.Controls.Docking.TabPage
        Me.L_soutenir = New NETXP.Controls.TaskPane.XPLink
        Me.L_nbDuree = New System.Windows.Forms.Label
        Me.XPictureBox3 = New NETXP.Controls.XPictureBox
        Me.L_nbEco = New System.Windows.Forms.Label
        Me.XPictureBox2 = New NETXP.Controls.XPictureBox
        Me.L_nbEtapes = New System.Windows.Forms.Label
        Me.XPictureBox1 = New NETXP.Controls.XPictureBox
        Me.L_eco = New System.Windows.Forms.Label
        Me.Label107 = New System.Windows.Forms.Label
        Me.L_decision = New System.Windows.Forms.Label
        Me.L_compteur = New System.Windows.Forms.Label
        Me.L_dateArret = New System.Windows.Forms.Label
        Me.TP_intro = New NETXP.Controls.Docking.TabPage
        Me.RAC_mesInfos = New NETXP.Controls.TaskPane.XPLink
        Me.Label89 = New System.Windows.Forms.Label
        Me.Label87 = New System.Windows.Forms.Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.TP_objectifs = New NETXP.Controls.Docking.TabPage
        Me.TC_objectifs = New NETXP.Controls.Docking.TabControl
        Me.TP_objEtapes = New NETXP.Controls.Docking.TabPage
        Me.PB_etapes_1 = New NETXP.Controls.XPictureBox
        Me.ImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.PB_etapes_12 = New NETXP.Controls.XPictureBox
        Me.PB_etapes_11 = New NETXP.Controls.XPictureBox
        Me.PB_etapes_10 = New NETXP.Controls.XPictureBox
        Me.PB_etapes_9 = New NETXP.Controls.XPictureBox
        Me.PB_etapes_8 = New NETXP.Controls.XPictureBox
        Me.PB_etapes_7 = New NETXP.Controls.XPictureBox
        Me.PB_etapes_6 = New NETXP.Controls.XPictureBox
        Me.PB_etapes_5 = New NETXP.Controls.XPictureBox
        Me.PB_etapes_4 = New NETXP.Controls.XPictureBox
        Me.PB_etapes_3 = New NETXP.Controls.XPictureBox
        Me.PB_etapes_2 = New NETXP.Controls.XPictureBox
        Me.Label99 = New System.Windows.Forms.Label
        Me.L_etape_12 = New System.Windows.Forms.Label
        Me.L_etape_11 = New System.Windows.Forms.Label
        Me.Label97 = New System.Windows.Forms.Label
        Me.L_etape_10 = New System.Windows.Forms.Label
        Me.Label95 = New System.Windows.Forms.Label
        Me.L_etape_9 = New System.Windows.Forms.Label
        Me.Label93 = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.L_etape_1 = New System.Windows.Forms.Label
        Me.L_etape_7 = New System.Windows.Forms.Label
        Me.L_etape_8 = New System.Windows.Forms.Label
        Me.Label90 = New System.Windows.Forms.Label
        Me.Label88 = New System.Windows.Forms.Label
        Me.Label86 = New System.Windows.Forms.Label
        Me.L_etape_6 = New System.Windows.Forms.Label
        Me.Label84 = New System.Windows.Forms.Label
        Me.L_etape_5 = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.L_etape_4 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.L_etape_3 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.L_etape_2 = New System.Windows.Forms.Label
        Me.TP_objEconomies = New NETXP.Controls.Docking.TabPage
        Me.PB_eco_10 = New NETXP.Controls.XPictureBox
        Me.PB_eco_9 = New NETXP.Controls.XPictureBox
        Me.PB_eco_8 = New NETXP.Controls.XPictureBox
        Me.PB_eco_7 = New NETXP.Controls.XPictureBox
        Me.PB_eco_6 = New NETXP.Controls.XPictureBox
        Me.PB_eco_5 = New NETXP.Controls.XPictureBox
        Me.PB_eco_4 = New NETXP.Controls.XPictureBox
        Me.PB_eco_3 = New NETXP.Controls.XPictureBox
        Me.PB_eco_2 = New NETXP.Controls.XPictureBox
        Me.PB_eco_1 = New NETXP.Controls.XPictureBox
        Me.L_somme_10 = New System.Windows.Forms.Label
        Me.L_eco_10 = New System.Windows.Forms.Label
        Me.L_somme_9 = New System.Windows.Forms.Label
        Me.L_eco_9 = New System.Windows.Forms.Label
        Me.L_somme_8 = New System.Windows.Forms.Label
        Me.L_eco_8 = New System.Windows.Forms.Label
        Me.L_somme_7 = New System.Windows.Forms.Label
        Me.L_eco_7 = New System.Windows.Forms.Label
        Me.L_somme_6 = New System.Windows.Forms.Label
        Me.L_eco_6 = New System.Windows.Forms.Label
        Me.L_somme_5 = New System.Windows.Forms.Label
        Me.L_eco_5 = New System.Windows.Forms.Label
        Me.L_somme_4 = New System.Windows.Forms.Label
        Me.L_eco_4 = New System.Windows.Forms.Label
        Me.L_somme_3 = New System.Windows.Forms.Label
        Me.L_eco_3 = New System.Windows.Forms.Label
        Me.L_somme_2 = New System.Windows.Forms.Label
        Me.L_somme_1 = New System.Windows.Forms.Label
        Me.L_eco_2 = New System.Windows.Forms.Label
        Me.L_eco_1 = New System.Windows.Forms.Label
        Me.TP_objDureeVie = New NETXP.Controls.Docking.TabPage
        Me.PB_duree_17 = New NETXP.Controls.XPictureBox
        Me.L_duree_17 = New System.Windows.Forms.Label
        Me.PB_duree_16 = New NETXP.Controls.XPictureBox
        Me.PB_duree_15 = New NETXP.Controls.XPictureBox
        Me.PB_duree_14 = New NETXP.Controls.XPictureBox
        Me.PB_duree_13 = New NETXP.Controls.XPictureBox
        Me.PB_duree_12 = New NETXP.Controls.XPictureBox
        Me.PB_duree_11 = New NETXP.Controls.XPictureBox
        Me.PB_duree_10 = New NETXP.Controls.XPictureBox
        Me.PB_duree_9 = New NETXP.Controls.XPictureBox
        Me.PB_duree_8 = New NETXP.Controls.XPictureBox
        Me.PB_duree_7 = New NETXP.Controls.XPictureBox
        Me.PB_duree_6 = New NETXP.Controls.XPictureBox
        Me.PB_duree_5 = New NETXP.Controls.XPictureBox
        Me.PB_duree_4 = New NETXP.Controls.XPictureBox
        Me.PB_duree_3 = New NETXP.Controls.XPictureBox
        Me.PB_duree_2 = New NETXP.Controls.XPictureBox
        Me.PB_duree_1 = New NETXP.Controls.XPictureBox
        Me.L_duree_16 = New System.Windows.Forms.Label
        Me.L_duree_15 = New System.Windows.Forms.Label
        Me.L_duree_14 = New System.Windows.Forms.Label
        Me.L_duree_13 = New System.Windows.Forms.Label
        Me.L_duree_12 = New System.Windows.Forms.Label
        Me.L_duree_11 = New System.Windows.Forms.Label
        Me.L_duree_10 = New System.Windows.Forms.Label
        Me.L_duree_9 = New System.Windows.Forms.Label
        Me.L_duree_8 = New System.Windows.Forms.Label
        Me.L_duree_7 = New System.Windows.Forms.Label
        Me.L_duree_6 = New System.Windows.Forms.Label
        Me.L_duree_5 = New System.Windows.Forms.Label
        Me.L_duree_4 = New System.Windows.Forms.Label
        Me.L_duree_3 = New System.Windows.Forms.Label
        Me.L_duree_2 = New System.Windows.Forms.Label
        Me.L_duree_1 = New System.Windows.Forms.Label
        Me.TP_testFagerstrom = New NETXP.Controls.Docking.TabPage
        Me.Label48 = New System.Windows.Forms.Label
        Me.B_calcFagerstrom = New NETXP.Controls.XPButton
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.F_Q6_1 = New System.Windows.Forms.RadioButton
        Me.F_Q6_2 = New System.Windows.Forms.RadioButton
        Me.Label7 = New System.Windows.Forms.Label
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.F_Q5_1 = New System.Windows.Forms.RadioButton
        Me.F_Q5_2 = New System.Windows.Forms.RadioButton
        Me.Label6 = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.F_Q4_4 = New System.Windows.Forms.RadioButton
        Me.F_Q4_3 = New System.Windows.Forms.RadioButton
        Me.F_Q4_1 = New System.Windows.Forms.RadioButton
        Me.F_Q4_2 = New System.Windows.Forms.RadioButton
        Me.Label5 = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.F_Q3_1 = New System.Windows.Forms.RadioButton
        Me.F_Q3_2 = New System.Windows.Forms.RadioButton
        Me.Label4 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.F_Q2_1 = New System.Windows.Forms.RadioButton
        Me.F_Q2_2 = New System.Windows.Forms.RadioButton
        Me.Label3 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.F_Q1_4 = New System.Windows.Forms.RadioButton
        Me.F_Q1_3 = New System.Windows.Forms.RadioButton
        Me.F_Q1_1 = New System.Windows.Forms.RadioButton
        Me.F_Q1_2 = New System.Windows.Forms.RadioButton
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.TP_resFagerstrom = New NETXP.Controls.Docking.TabPage
        Me.resFagerstrom = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.scoreFagerstrom = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.G_fagerstrom = New NETXP.Controls.Graph
        Me.GI_fagerstrom = New NETXP.Controls.GraphItem(Me.components)
        Me.TP_testHorn = New NETXP.Controls.Docking.TabPage
        Me.Label49 = New System.Windows.Forms.Label
        Me.B_calcHorn = New NETXP.Controls.XPButton
        Me.Panel27 = New System.Windows.Forms.Panel
        Me.H_Q18_5 = New System.Windows.Forms.RadioButton
        Me.H_Q18_4 = New System.Windows.Forms.RadioButton
        Me.H_Q18_2 = New System.Windows.Forms.RadioButton
        Me.H_Q18_3 = New System.Windows.Forms.RadioButton
        Me.H_Q18_1 = New System.Windows.Forms.RadioButton
        Me.Label35 = New System.Windows.Forms.Label
        Me.Panel26 = New System.Windows.Forms.Panel
        Me.H_Q17_5 = New System.Windows.Forms.RadioButton
        Me.H_Q17_4 = New System.Windows.Forms.RadioButton
        Me.H_Q17_2 = New System.Windows.Forms.RadioButton
        Me.H_Q17_3 = New System.Windows.Forms.RadioButton
        Me.H_Q17_1 = New System.Windows.Forms.RadioButton
        Me.Label34 = New System.Windows.Forms.Label
        Me.Panel25 = New System.Windows.Forms.Panel
        Me.H_Q16_5 = New System.Windows.Forms.RadioButton
        Me.H_Q16_4 = New System.Windows.Forms.RadioButton
        Me.H_Q16_2 = New System.Windows.Forms.RadioButton
        Me.H_Q16_3 = New System.Windows.Forms.RadioButton
        Me.H_Q16_1 = New System.Windows.Forms.RadioButton
        Me.Label33 = New System.Windows.Forms.Label
        Me.Panel24 = New System.Windows.Forms.Panel
        Me.H_Q15_5 = New System.Windows.Forms.RadioButton
        Me.H_Q15_4 = New System.Windows.Forms.RadioButton
        Me.H_Q15_2 = New System.Windows.Forms.RadioButton
        Me.H_Q15_3 = New System.Windows.Forms.RadioButton
        Me.H_Q15_1 = New System.Windows.Forms.RadioButton
        Me.Label32 = New System.Windows.Forms.Label
        Me.Panel23 = New System.Windows.Forms.Panel
        Me.H_Q14_5 = New System.Windows.Forms.RadioButton
        Me.H_Q14_4 = New System.Windows.Forms.RadioButton
        Me.H_Q14_2 = New System.Windows.Forms.RadioButton
        Me.H_Q14_3 = New System.Windows.Forms.RadioButton
        Me.H_Q14_1 = New System.Windows.Forms.RadioButton
        Me.Label31 = New System.Windows.Forms.Label
        Me.Panel22 = New System.Windows.Forms.Panel
        Me.H_Q13_5 = New System.Windows.Forms.RadioButton
        Me.H_Q13_4 = New System.Windows.Forms.RadioButton
        Me.H_Q13_2 = New System.Windows.Forms.RadioButton
        Me.H_Q13_3 = New System.Windows.Forms.RadioButton
        Me.H_Q13_1 = New System.Windows.Forms.RadioButton
        Me.Label30 = New System.Windows.Forms.Label
        Me.Panel21 = New System.Windows.Forms.Panel
        Me.H_Q12_5 = New System.Windows.Forms.RadioButton
        Me.H_Q12_4 = New System.Windows.Forms.RadioButton
        Me.H_Q12_2 = New System.Windows.Forms.RadioButton
        Me.H_Q12_3 = New System.Windows.Forms.RadioButton
        Me.H_Q12_1 = New System.Windows.Forms.RadioButton
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Panel20 = New System.Windows.Forms.Panel
        Me.H_Q1_5 = New System.Windows.Forms.RadioButton
        Me.H_Q1_4 = New System.Windows.Forms.RadioButton
        Me.H_Q1_2 = New System.Windows.Forms.RadioButton
        Me.H_Q1_3 = New System.Windows.Forms.RadioButton
        Me.H_Q1_1 = New System.Windows.Forms.RadioButton
        Me.Label26 = New System.Windows.Forms.Label
        Me.Panel19 = New System.Windows.Forms.Panel
        Me.H_Q2_5 = New System.Windows.Forms.RadioButton
        Me.H_Q2_4 = New System.Windows.Forms.RadioButton
        Me.H_Q2_2 = New System.Windows.Forms.RadioButton
        Me.H_Q2_3 = New System.Windows.Forms.RadioButton
        Me.H_Q2_1 = New System.Windows.Forms.RadioButton
        Me.Label25 = New System.Windows.Forms.Label
        Me.Panel18 = New System.Windows.Forms.Panel
        Me.H_Q3_5 = New System.Windows.Forms.RadioButton
        Me.H_Q3_4 = New System.Windows.Forms.RadioButton
        Me.H_Q3_2 = New System.Windows.Forms.RadioButton
        Me.H_Q3_3 = New System.Windows.Forms.RadioButton
        Me.H_Q3_1 = New System.Windows.Forms.RadioButton
        Me.Label24 = New System.Windows.Forms.Label
        Me.Panel17 = New System.Windows.Forms.Panel
        Me.H_Q11_5 = New System.Windows.Forms.RadioButton
        Me.H_Q11_4 = New System.Windows.Forms.RadioButton
        Me.H_Q11_2 = New System.Windows.Forms.RadioButton
        Me.H_Q11_3 = New System.Windows.Forms.RadioButton
        Me.H_Q11_1 = New System.Windows.Forms.RadioButton
        Me.Label23 = New System.Windows.Forms.Label
        Me.Panel16 = New System.Windows.Forms.Panel
        Me.H_Q10_5 = New System.Windows.Forms.RadioButton
        Me.H_Q10_4 = New System.Windows.Forms.RadioButton
        Me.H_Q10_2 = New System.Windows.Forms.RadioButton
        Me.H_Q10_3 = New System.Windows.Forms.RadioButton
        Me.H_Q10_1 = New System.Windows.Forms.RadioButton
        Me.Label22 = New System.Windows.Forms.Label
        Me.Panel15 = New System.Windows.Forms.Panel
        Me.H_Q9_5 = New System.Windows.Forms.RadioButton
        Me.H_Q9_4 = New System.Windows.Forms.RadioButton
        Me.H_Q9_2 = New System.Windows.Forms.RadioButton
        Me.H_Q9_3 = New System.Windows.Forms.RadioButton
        Me.H_Q9_1 = New System.Windows.Forms.RadioButton
        Me.Label21 = New System.Windows.Forms.Label
        Me.Panel14 = New System.Windows.Forms.Panel
        Me.H_Q8_5 = New System.Windows.Forms.RadioButton
        Me.H_Q8_4 = New System.Windows.Forms.RadioButton
        Me.H_Q8_2 = New System.Windows.Forms.RadioButton
        Me.H_Q8_3 = New System.Windows.Forms.RadioButton
        Me.H_Q8_1 = New System.Windows.Forms.RadioButton
        Me.Label20 = New System.Windows.Forms.Label
        Me.Panel13 = New System.Windows.Forms.Panel
        Me.H_Q7_5 = New System.Windows.Forms.RadioButton
        Me.H_Q7_4 = New System.Windows.Forms.RadioButton
        Me.H_Q7_2 = New System.Windows.Forms.RadioButton
        Me.H_Q7_3 = New System.Windows.Forms.RadioButton
        Me.H_Q7_1 = New System.Windows.Forms.RadioButton
        Me.Label19 = New System.Windows.Forms.Label
        Me.Panel12 = New System.Windows.Forms.Panel
        Me.H_Q6_5 = New System.Windows.Forms.RadioButton
        Me.H_Q6_4 = New System.Windows.Forms.RadioButton
        Me.H_Q6_2 = New System.Windows.Forms.RadioButton
        Me.H_Q6_3 = New System.Windows.Forms.RadioButton
        Me.H_Q6_1 = New System.Windows.Forms.RadioButton
        Me.Label18 = New System.Windows.Forms.Label
        Me.Panel11 = New System.Windows.Forms.Panel
        Me.H_Q5_5 = New System.Windows.Forms.RadioButton
        Me.H_Q5_4 = New System.Windows.Forms.RadioButton
        Me.H_Q5_2 = New System.Windows.Forms.RadioButton
        Me.H_Q5_3 = New System.Windows.Forms.RadioButton
        Me.H_Q5_1 = New System.Windows.Forms.RadioButton
        Me.Label17 = New System.Windows.Forms.Label
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.H_Q4_5 = New System.Windows.Forms.RadioButton
        Me.H_Q4_4 = New System.Windows.Forms.RadioButton
        Me.H_Q4_2 = New System.Windows.Forms.RadioButton
        Me.H_Q4_3 = New System.Windows.Forms.RadioButton
        Me.H_Q4_1 = New System.Windows.Forms.RadioButton
        Me.Label16 = New System.Windows.Forms.Label
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.Label15 = New System.Windows.Forms.Label
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.Label14 = New System.Windows.Forms.Label
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.TP_resHorn = New NETXP.Controls.Docking.TabPage
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Graph1 = New NETXP.Controls.Graph
        Me.GI_H_stimulation = New NETXP.Controls.GraphItem(Me.components)
        Me.GI_H_plaisir = New NETXP.Controls.GraphItem(Me.components)
        Me.GI_H_relaxation = New NETXP.Controls.GraphItem(Me.components)
        Me.GI_H_anxiete = New NETXP.Controls.GraphItem(Me.components)
        Me.GI_H_besoin = New NETXP.Controls.GraphItem(Me.components)
        Me.GI_H_habitude = New NETXP.Controls.GraphItem(Me.components)
        Me.TP_testDemaria = New NETXP.Controls.Docking.TabPage
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.Panel46 = New System.Windows.Forms.Panel
        Me.D_Q1_3 = New System.Windows.Forms.RadioButton
        Me.D_Q1_2 = New System.Windows.Forms.RadioButton
        Me.D_Q1_1 = New System.Windows.Forms.RadioButton
        Me.Label70 = New System.Windows.Forms.Label
        Me.Panel45 = New System.Windows.Forms.Panel
        Me.D_Q2_2 = New System.Windows.Forms.RadioButton
        Me.D_Q2_1 = New System.Windows.Forms.RadioButton
        Me.Label69 = New System.Windows.Forms.Label
        Me.Panel44 = New System.Windows.Forms.Panel
        Me.D_Q3_2 = New System.Windows.Forms.RadioButton
        Me.D_Q3_1 = New System.Windows.Forms.RadioButton
        Me.Label68 = New System.Windows.Forms.Label
        Me.Panel43 = New System.Windows.Forms.Panel
        Me.D_Q4_2 = New System.Windows.Forms.RadioButton
        Me.D_Q4_1 = New System.Windows.Forms.RadioButton
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Panel42 = New System.Windows.Forms.Panel
        Me.D_Q15_2 = New System.Windows.Forms.RadioButton
        Me.D_Q15_1 = New System.Windows.Forms.RadioButton
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Panel41 = New System.Windows.Forms.Panel
        Me.D_Q14_2 = New System.Windows.Forms.RadioButton
        Me.D_Q14_1 = New System.Windows.Forms.RadioButton
        Me.Label63 = New System.Windows.Forms.Label
        Me.Panel40 = New System.Windows.Forms.Panel
        Me.D_Q13_2 = New System.Windows.Forms.RadioButton
        Me.D_Q13_1 = New System.Windows.Forms.RadioButton
        Me.Label62 = New System.Windows.Forms.Label
        Me.Panel39 = New System.Windows.Forms.Panel
        Me.D_Q12_2 = New System.Windows.Forms.RadioButton
        Me.D_Q12_1 = New System.Windows.Forms.RadioButton
        Me.Label61 = New System.Windows.Forms.Label
        Me.Panel38 = New System.Windows.Forms.Panel
        Me.D_Q11_2 = New System.Windows.Forms.RadioButton
        Me.D_Q11_1 = New System.Windows.Forms.RadioButton
        Me.Label60 = New System.Windows.Forms.Label
        Me.Panel37 = New System.Windows.Forms.Panel
        Me.D_Q10_2 = New System.Windows.Forms.RadioButton
        Me.D_Q10_1 = New System.Windows.Forms.RadioButton
        Me.Label59 = New System.Windows.Forms.Label
        Me.Panel36 = New System.Windows.Forms.Panel
        Me.D_Q9_2 = New System.Windows.Forms.RadioButton
        Me.D_Q9_1 = New System.Windows.Forms.RadioButton
        Me.Label58 = New System.Windows.Forms.Label
        Me.Panel35 = New System.Windows.Forms.Panel
        Me.D_Q8_2 = New System.Windows.Forms.RadioButton
        Me.D_Q8_1 = New System.Windows.Forms.RadioButton
        Me.Label57 = New System.Windows.Forms.Label
        Me.Panel34 = New System.Windows.Forms.Panel
        Me.D_Q7_2 = New System.Windows.Forms.RadioButton
        Me.D_Q7_1 = New System.Windows.Forms.RadioButton
        Me.Label56 = New System.Windows.Forms.Label
        Me.Panel33 = New System.Windows.Forms.Panel
        Me.D_Q6_2 = New System.Windows.Forms.RadioButton
        Me.D_Q6_1 = New System.Windows.Forms.RadioButton
        Me.Label55 = New System.Windows.Forms.Label
        Me.Panel32 = New System.Windows.Forms.Panel
        Me.D_Q5_2 = New System.Windows.Forms.RadioButton
        Me.D_Q5_1 = New System.Windows.Forms.RadioButton
        Me.Label54 = New System.Windows.Forms.Label
        Me.Panel31 = New System.Windows.Forms.Panel
        Me.Label53 = New System.Windows.Forms.Label
        Me.Panel30 = New System.Windows.Forms.Panel
        Me.Label52 = New System.Windows.Forms.Label
        Me.Panel29 = New System.Windows.Forms.Panel
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Panel28 = New System.Windows.Forms.Panel
        Me.B_calcDemaria = New NETXP.Controls.XPButton
        Me.TP_resDemaria = New NETXP.Controls.Docking.TabPage
        Me.resDemaria = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.scoreDemaria = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.Graph2 = New NETXP.Controls.Graph
        Me.GI_demaria = New NETXP.Controls.GraphItem(Me.components)
        Me.TP_raisons = New NETXP.Controls.Docking.TabPage
        Me.B_raisonBas = New NETXP.Controls.XPButton
        Me.B_raisonHaut = New NETXP.Controls.XPButton
        Me.Label73 = New System.Windows.Forms.Label
        Me.B_supRaison = New NETXP.Controls.XPButton
        Me.B_ajoutRaison = New NETXP.Controls.XPButton
        Me.TB_raisons = New System.Windows.Forms.TextBox
        Me.LB_raisons = New System.Windows.Forms.ListBox
        Me.TP_infos = New NETXP.Controls.Docking.TabPage
        Me.Label117 = New System.Windows.Forms.Label
        Me.Label116 = New System.Windows.Forms.Label
        Me.CB_devise = New System.Windows.Forms.ComboBox
        Me.CB_langue = New NETXP.Controls.ComboBoxEx
        Me.IL_langues = New System.Windows.Forms.ImageList(Me.components)
        Me.CB_lancerAuto = New System.Windows.Forms.CheckBox
        Me.DTP_heure = New System.Windows.Forms.DateTimePicker
        Me.NUD_prix = New System.Windows.Forms.NumericUpDown
        Me.NUD_nbCigParPaquet = New System.Windows.Forms.NumericUpDown
        Me.NUD_nbCigParJour = New System.Windows.Forms.NumericUpDown
        Me.DTP_date = New System.Windows.Forms.DateTimePicker
        Me.TB_prenom = New System.Windows.Forms.TextBox
        Me.B_validerInfos = New NETXP.Controls.XPButton
        Me.Label106 = New System.Windows.Forms.Label
        Me.Label98 = New System.Windows.Forms.Label
        Me.Label105 = New System.Windows.Forms.Label
        Me.Label104 = New System.Windows.Forms.Label
        Me.Label103 = New System.Windows.Forms.Label
        Me.Label102 = New System.Windows.Forms.Label
        Me.Label101 = New System.Windows.Forms.Label
        Me.Label100 = New System.Windows.Forms.Label
        Me.Label92 = New System.Windows.Forms.Label
        Me.Label96 = New System.Windows.Forms.Label
        Me.Label94 = New System.Windows.Forms.Label
        Me.Label91 = New System.Windows.Forms.Label
        Me.TP_liens = New NETXP.Controls.Docking.TabPage
        Me.PB_lienSoutenir = New NETXP.Controls.XPictureBox
        Me.ImageListLiens = New System.Windows.Forms.ImageList(Me.components)
        Me.PB_lienJAR = New NETXP.Controls.XPictureBox
        Me.PB_lienDOC = New NETXP.Controls.XPictureBox
        Me.PB_lienHEU = New NETXP.Controls.XPictureBox
        Me.PB_lienTIS = New NETXP.Controls.XPictureBox
        Me.Label108 = New System.Windows.Forms.Label
        Me.TP_aPropos = New NETXP.Controls.Docking.TabPage
        Me.LinkLabel = New System.Windows.Forms.LinkLabel
        Me.Label110 = New System.Windows.Forms.Label
        Me.Label111 = New System.Windows.Forms.Label
        Me.Label112 = New System.Windows.Forms.Label
        Me.Label114 = New System.Windows.Forms.Label
        Me.Label115 = New System.Windows.Forms.Label
        Me.Panel48 = New System.Windows.Forms.Panel
        Me.Label113 = New System.Windows.Forms.Label
        Me.Panel47 = New System.Windows.Forms.Panel
        Me.XPictureBox5 = New NETXP.Controls.XPictureBox
        Me.Label109 = New System.Windows.Forms.Label
        Me.XPictureBox4 = New NETXP.Controls.XPictureBox
        Me.GraphItem1 = New NETXP.Controls.GraphItem(Me.components)
        Me.GraphItem2 = New NETXP.Controls.GraphItem(Me.components)
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Timer = New System.Windows.Forms.Timer(Me.components)
        Me.NotifyIconEx1 = New NETXP.Components.NotifyIconEx
        Me.XpTaskPane1.SuspendLayout()
        Me.TPG_configuration.SuspendLayout()
        Me.TPG_arreter.SuspendLayout()
        Me.TPG_situation.SuspendLayout()
        CType(Me.TC_main, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TC_main.SuspendLayout()
        Me.TP_situation.SuspendLayout()
        Me.TP_intro.SuspendLayout()
        Me.TP_objectifs.SuspendLayout()
        CType(Me.TC_objectifs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TC_objectifs.SuspendLayout()
        Me.TP_objEtapes.SuspendLayout()
        Me.TP_objEconomies.SuspendLayout()
        Me.TP_objDureeVie.SuspendLayout()
        Me.TP_testFagerstrom.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TP_resFagerstrom.SuspendLayout()
        Me.TP_testHorn.SuspendLayout()
        Me.Panel27.SuspendLayout()
        Me.Panel26.SuspendLayout()
        Me.Panel25.SuspendLayout()
        Me.Panel24.SuspendLayout()
        Me.Panel23.SuspendLayout()
        Me.Panel22.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.TP_resHorn.SuspendLayout()
        Me.TP_testDemaria.SuspendLayout()
        Me.Panel46.SuspendLayout()
        Me.Panel45.SuspendLayout()
        Me.Panel44.SuspendLayout()
        Me.Panel43.SuspendLayout()
        Me.Panel42.SuspendLayout()
        Me.Panel41.SuspendLayout()
        Me.Panel40.SuspendLayout()
        Me.Panel39.SuspendLayout()
        Me.Panel38.SuspendLayout()
        Me.Panel37.SuspendLayout()
        Me.Panel36.SuspendLayout()
        Me.Panel35.SuspendLayout()
        Me.Panel34.SuspendLayout()
        Me.Panel33.SuspendLayout()
        Me.Panel32.SuspendLayout()
        Me.TP_resDemaria.SuspendLayout()
        Me.TP_raisons.SuspendLayout()
        Me.TP_infos.SuspendLayout()
        CType(Me.NUD_prix, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_nbCigParPaquet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_nbCigParJour, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TP_liens.SuspendLayout()
        Me.TP_aPropos.SuspendLayout()
        Me.Panel48.SuspendLayout()
        Me.Panel47.SuspendLayout()
        Me.SuspendLayout()
        '
        'XpTaskPane1
        '
        Me.XpTaskPane1.AutoScroll = True
        Me.XpTaskPane1.Controls.Add(Me.TPG_configuration)
        Me.XpTaskPane1.Controls.Add(Me.TPG_arreter)
        Me.XpTaskPane1.Controls.Add(Me.TPG_situation)
        Me.XpTaskPane1.Location = New System.Drawing.Point(0, 0)
        Me.XpTaskPane1.Name = "XpTaskPane1"
        Me.XpTaskPane1.Size = New System.Drawing.Size(160, 392)
        Me.XpTaskPane1.TabIndex = 0
        Me.XpTaskPane1.Text = "XpTaskPane1"
        '
        'TPG_configuration
        '
        Me.TPG_configuration.Controls.Add(Me.L_aPropos)
        Me.TPG_configuration.Controls.Add(Me.L_liens)
        Me.TPG_configuration.Controls.Add(Me.L_infos)
        Me.TPG_configuration.Image = CType(resources.GetObject("TPG_configuration.Image"), System.Drawing.Image)
        Me.TPG_configuration.Location = New System.Drawing.Point(8, 264)
        Me.TPG_configuration.Name = "TPG_configuration"
        Me.TPG_configuration.Size = New System.Drawing.Size(144, 120)
        Me.TPG_configuration.TabIndex = 2
        Me.TPG_configuration.Text = "Divers"
        '
        'L_aPropos
        '
        Me.L_aPropos.BackColor = System.Drawing.Color.Transparent
        Me.L_aPropos.Cursor = System.Windows.Forms.Cursors.Hand
        Me.L_aPropos.HotForeColor = System.Drawing.SystemColors.HotTrack
        Me.L_aPropos.Image = CType(resources.GetObject("L_aPropos.Image"), System.Drawing.Image)
        Me.L_aPropos.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.L_aPropos.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.L_aPropos.Location = New System.Drawing.Point(8, 88)
        Me.L_aPropos.Name = "L_aPropos"
        Me.L_aPropos.Size = New System.Drawing.Size(120, 24)
        Me.L_aPropos.TabIndex = 3
        Me.L_aPropos.Text = "A propos"
        Me.L_aPropos.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L_liens
        '
        Me.L_liens.BackColor = System.Drawing.Color.Transparent
        Me.L_liens.Cursor = System.Windows.Forms.Cursors.Hand
        Me.L_liens.HotForeColor = System.Drawing.SystemColors.HotTrack
        Me.L_liens.Image = CType(resources.GetObject("L_liens.Image"), System.Drawing.Image)
        Me.L_liens.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.L_liens.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.L_liens.Location = New System.Drawing.Point(8, 64)
        Me.L_liens.Name = "L_liens"
        Me.L_liens.Size = New System.Drawing.Size(120, 24)
        Me.L_liens.TabIndex = 2
        Me.L_liens.Text = "Liens utiles"
        Me.L_liens.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L_infos
        '
        Me.L_infos.BackColor = System.Drawing.Color.Transparent
        Me.L_infos.Cursor = System.Windows.Forms.Cursors.Hand
        Me.L_infos.HotForeColor = System.Drawing.SystemColors.HotTrack
        Me.L_infos.Image = CType(resources.GetObject("L_infos.Image"), System.Drawing.Image)
        Me.L_infos.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.L_infos.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.L_infos.Location = New System.Drawing.Point(8, 40)
        Me.L_infos.Name = "L_infos"
        Me.L_infos.Size = New System.Drawing.Size(120, 24)
        Me.L_infos.TabIndex = 0
        Me.L_infos.Text = "Mes informations"
        Me.L_infos.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TPG_arreter
        '
        Me.TPG_arreter.Controls.Add(Me.L_horn)
        Me.TPG_arreter.Controls.Add(Me.L_fagerstrom)
        Me.TPG_arreter.Controls.Add(Me.L_demaria)
        Me.TPG_arreter.Controls.Add(Me.L_raisons)
        Me.TPG_arreter.Image = CType(resources.GetObject("TPG_arreter.Image"), System.Drawing.Image)
        Me.TPG_arreter.Location = New System.Drawing.Point(8, 112)
        Me.TPG_arreter.Name = "TPG_arreter"
        Me.TPG_arreter.Size = New System.Drawing.Size(144, 144)
        Me.TPG_arreter.TabIndex = 1
        Me.TPG_arreter.Text = "Arrêter"
        '
        'L_horn
        '
        Me.L_horn.BackColor = System.Drawing.Color.Transparent
        Me.L_horn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.L_horn.HotForeColor = System.Drawing.SystemColors.HotTrack
        Me.L_horn.Image = CType(resources.GetObject("L_horn.Image"), System.Drawing.Image)
        Me.L_horn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.L_horn.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.L_horn.Location = New System.Drawing.Point(8, 64)
        Me.L_horn.Name = "L_horn"
        Me.L_horn.Size = New System.Drawing.Size(112, 24)
        Me.L_horn.TabIndex = 1
        Me.L_horn.Text = "Test de Horn"
        Me.L_horn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L_fagerstrom
        '
        Me.L_fagerstrom.BackColor = System.Drawing.Color.Transparent
        Me.L_fagerstrom.Cursor = System.Windows.Forms.Cursors.Hand
        Me.L_fagerstrom.HotForeColor = System.Drawing.SystemColors.HotTrack
        Me.L_fagerstrom.Image = CType(resources.GetObject("L_fagerstrom.Image"), System.Drawing.Image)
        Me.L_fagerstrom.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.L_fagerstrom.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.L_fagerstrom.Location = New System.Drawing.Point(8, 40)
        Me.L_fagerstrom.Name = "L_fagerstrom"
        Me.L_fagerstrom.Size = New System.Drawing.Size(128, 24)
        Me.L_fagerstrom.TabIndex = 0
        Me.L_fagerstrom.Text = "Test de Fagerstrom"
        Me.L_fagerstrom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L_demaria
        '
        Me.L_demaria.BackColor = System.Drawing.Color.Transparent
        Me.L_demaria.Cursor = System.Windows.Forms.Cursors.Hand
        Me.L_demaria.HotForeColor = System.Drawing.SystemColors.HotTrack
        Me.L_demaria.Image = CType(resources.GetObject("L_demaria.Image"), System.Drawing.Image)
        Me.L_demaria.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.L_demaria.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.L_demaria.Location = New System.Drawing.Point(8, 88)
        Me.L_demaria.Name = "L_demaria"
        Me.L_demaria.Size = New System.Drawing.Size(112, 24)
        Me.L_demaria.TabIndex = 0
        Me.L_demaria.Text = "Test de Demaria"
        Me.L_demaria.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L_raisons
        '
        Me.L_raisons.BackColor = System.Drawing.Color.Transparent
        Me.L_raisons.Cursor = System.Windows.Forms.Cursors.Hand
        Me.L_raisons.HotForeColor = System.Drawing.SystemColors.HotTrack
        Me.L_raisons.Image = CType(resources.GetObject("L_raisons.Image"), System.Drawing.Image)
        Me.L_raisons.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.L_raisons.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.L_raisons.Location = New System.Drawing.Point(8, 112)
        Me.L_raisons.Name = "L_raisons"
        Me.L_raisons.Size = New System.Drawing.Size(136, 24)
        Me.L_raisons.TabIndex = 1
        Me.L_raisons.Text = "Mes raisons d'arrêter"
        Me.L_raisons.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TPG_situation
        '
        Me.TPG_situation.Controls.Add(Me.L_objectifs)
        Me.TPG_situation.Controls.Add(Me.L_aujourdhui)
        Me.TPG_situation.Image = CType(resources.GetObject("TPG_situation.Image"), System.Drawing.Image)
        Me.TPG_situation.Location = New System.Drawing.Point(8, 8)
        Me.TPG_situation.Name = "TPG_situation"
        Me.TPG_situation.Size = New System.Drawing.Size(144, 96)
        Me.TPG_situation.SpecialTasks = True
        Me.TPG_situation.TabIndex = 0
        Me.TPG_situation.Text = "Situation"
        '
        'L_objectifs
        '
        Me.L_objectifs.BackColor = System.Drawing.Color.Transparent
        Me.L_objectifs.Cursor = System.Windows.Forms.Cursors.Hand
        Me.L_objectifs.HotForeColor = System.Drawing.SystemColors.HotTrack
        Me.L_objectifs.Image = CType(resources.GetObject("L_objectifs.Image"), System.Drawing.Image)
        Me.L_objectifs.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.L_objectifs.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.L_objectifs.Location = New System.Drawing.Point(8, 64)
        Me.L_objectifs.Name = "L_objectifs"
        Me.L_objectifs.Size = New System.Drawing.Size(112, 24)
        Me.L_objectifs.TabIndex = 1
        Me.L_objectifs.Text = "Objectifs"
        Me.L_objectifs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L_aujourdhui
        '
        Me.L_aujourdhui.BackColor = System.Drawing.Color.Transparent
        Me.L_aujourdhui.Cursor = System.Windows.Forms.Cursors.Hand
        Me.L_aujourdhui.HotForeColor = System.Drawing.SystemColors.HotTrack
        Me.L_aujourdhui.Image = CType(resources.GetObject("L_aujourdhui.Image"), System.Drawing.Image)
        Me.L_aujourdhui.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.L_aujourdhui.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.L_aujourdhui.Location = New System.Drawing.Point(8, 40)
        Me.L_aujourdhui.Name = "L_aujourdhui"
        Me.L_aujourdhui.Size = New System.Drawing.Size(104, 24)
        Me.L_aujourdhui.TabIndex = 0
        Me.L_aujourdhui.Text = "Aujourd'hui"
        Me.L_aujourdhui.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TC_main
        '
        Me.TC_main.BackColor = System.Drawing.Color.White
        Me.TC_main.BoldSelectedPage = False
        Me.TC_main.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TC_main.HideTabsMode = NETXP.Controls.Docking.HideTabsModes.HideAlways
        Me.TC_main.Location = New System.Drawing.Point(168, 8)
        Me.TC_main.Name = "TC_main"
        Me.TC_main.PixelArea = True
        Me.TC_main.PixelBorder = False
        Me.TC_main.PositionTop = False
        Me.TC_main.ShowArrows = False
        Me.TC_main.ShowClose = False
        Me.TC_main.ShrinkPagesToFit = True
        Me.TC_main.Size = New System.Drawing.Size(336, 376)
        Me.TC_main.TabIndex = 1
        Me.TC_main.TabPages.AddRange(New NETXP.Controls.Docking.TabPage() {Me.TP_situation, Me.TP_intro, Me.TP_objectifs, Me.TP_testFagerstrom, Me.TP_resFagerstrom, Me.TP_testHorn, Me.TP_resHorn, Me.TP_testDemaria, Me.TP_resDemaria, Me.TP_raisons, Me.TP_infos, Me.TP_liens, Me.TP_aPropos})
        '
        'TP_situation
        '
        Me.TP_situation.Controls.Add(Me.L_soutenir)
        Me.TP_situation.Controls.Add(Me.L_nbDuree)
        Me.TP_situation.Controls.Add(Me.XPictureBox3)
        Me.TP_situation.Controls.Add(Me.L_nbEco)
        Me.TP_situation.Controls.Add(Me.XPictureBox2)
        Me.TP_situation.Controls.Add(Me.L_nbEtapes)
        Me.TP_situation.Controls.Add(Me.XPictureBox1)
        Me.TP_situation.Controls.Add(Me.L_eco)
        Me.TP_situation.Controls.Add(Me.Label107)
        Me.TP_situation.Controls.Add(Me.L_decision)
        Me.TP_situation.Controls.Add(Me.L_compteur)
        Me.TP_situation.Controls.Add(Me.L_dateArret)
        Me.TP_situation.Location = New System.Drawing.Point(0, 0)
        Me.TP_situation.Name = "TP_situation"
        Me.TP_situation.Size = New System.Drawing.Size(336, 376)
        Me.TP_situation.TabIndex = 11
        Me.TP_situation.Title = "situation"
        Me.TP_situation.ToolTipText = "situation"
        '
        'L_soutenir
        '
        Me.L_soutenir.BackColor = System.Drawing.Color.Transparent
        Me.L_soutenir.Cursor = System.Windows.Forms.Cursors.Hand
        Me.L_soutenir.HotForeColor = System.Drawing.SystemColors.HotTrack
        Me.L_soutenir.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.L_soutenir.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.L_soutenir.Location = New System.Drawing.Point(8, 352)
        Me.L_soutenir.Name = "L_soutenir"
        Me.L_soutenir.Size = New System.Drawing.Size(320, 16)
        Me.L_soutenir.TabIndex = 14
        Me.L_soutenir.Text = "StopClope vous a aidé à arrêter de fumer, soutenez le projet !"
        Me.L_soutenir.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_nbDuree
        '
        Me.L_nbDuree.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.L_nbDuree.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.L_nbDuree.Location = New System.Drawing.Point(272, 328)
        Me.L_nbDuree.Name = "L_nbDuree"
        Me.L_nbDuree.Size = New System.Drawing.Size(64, 24)
        Me.L_nbDuree.TabIndex = 13
        Me.L_nbDuree.Text = "XX/XX"
        Me.L_nbDuree.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'XPictureBox3
        '
        Me.XPictureBox3.Image = CType(resources.GetObject("XPictureBox3.Image"), System.Drawing.Bitmap)
        Me.XPictureBox3.ImageIndex = 0
        Me.XPictureBox3.ImageList = Nothing
        Me.XPictureBox3.Location = New System.Drawing.Point(240, 328)
        Me.XPictureBox3.Name = "XPictureBox3"
        Me.XPictureBox3.Size = New System.Drawing.Size(24, 24)
        Me.XPictureBox3.TabIndex = 12
        Me.XPictureBox3.Text = "XPictureBox3"
        '
        'L_nbEco
        '
        Me.L_nbEco.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.L_nbEco.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.L_nbEco.Location = New System.Drawing.Point(160, 328)
        Me.L_nbEco.Name = "L_nbEco"
        Me.L_nbEco.Size = New System.Drawing.Size(64, 24)
        Me.L_nbEco.TabIndex = 11
        Me.L_nbEco.Text = "XX/XX"
        Me.L_nbEco.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'XPictureBox2
        '
        Me.XPictureBox2.Image = CType(resources.GetObject("XPictureBox2.Image"), System.Drawing.Bitmap)
        Me.XPictureBox2.ImageIndex = 0
        Me.XPictureBox2.ImageList = Nothing
        Me.XPictureBox2.Location = New System.Drawing.Point(128, 328)
        Me.XPictureBox2.Name = "XPictureBox2"
        Me.XPictureBox2.Size = New System.Drawing.Size(24, 24)
        Me.XPictureBox2.TabIndex = 10
        Me.XPictureBox2.Text = "XPictureBox2"
        '
        'L_nbEtapes
        '
        Me.L_nbEtapes.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.L_nbEtapes.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.L_nbEtapes.Location = New System.Drawing.Point(48, 328)
        Me.L_nbEtapes.Name = "L_nbEtapes"
        Me.L_nbEtapes.Size = New System.Drawing.Size(64, 24)
        Me.L_nbEtapes.TabIndex = 9
        Me.L_nbEtapes.Text = "XX/XX"
        Me.L_nbEtapes.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'XPictureBox1
        '
        Me.XPictureBox1.Image = CType(resources.GetObject("XPictureBox1.Image"), System.Drawing.Bitmap)
        Me.XPictureBox1.ImageIndex = 0
        Me.XPictureBox1.ImageList = Nothing
        Me.XPictureBox1.Location = New System.Drawing.Point(16, 328)
        Me.XPictureBox1.Name = "XPictureBox1"
        Me.XPictureBox1.Size = New System.Drawing.Size(24, 24)
        Me.XPictureBox1.TabIndex = 8
        Me.XPictureBox1.Text = "XPictureBox1"
        '
        'L_eco
        '
        Me.L_eco.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.L_eco.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.L_eco.Location = New System.Drawing.Point(0, 184)
        Me.L_eco.Name = "L_eco"
        Me.L_eco.Size = New System.Drawing.Size(336, 64)
        Me.L_eco.TabIndex = 7
        Me.L_eco.Text = "J'ai déjà économisé "
        Me.L_eco.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label107
        '
        Me.Label107.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Label107.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label107.Location = New System.Drawing.Point(0, 296)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(336, 16)
        Me.Label107.TabIndex = 6
        Me.Label107.Text = "Objectifs atteints :"
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_decision
        '
        Me.L_decision.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold)
        Me.L_decision.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.L_decision.Location = New System.Drawing.Point(0, 32)
        Me.L_decision.Name = "L_decision"
        Me.L_decision.Size = New System.Drawing.Size(336, 24)
        Me.L_decision.TabIndex = 5
        Me.L_decision.Text = "J'ai arrêté de fumer le"
        Me.L_decision.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_compteur
        '
        Me.L_compteur.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.L_compteur.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
        Me.InitializeComponentPart8()
    End Sub

End Class
