Imports VB = Microsoft.VisualBasic
Imports System.Resources
Imports System.Globalization
Imports System.Threading
Imports NETXP.Library
Imports NETXP.Win32
Imports NETXP.Controls
Imports NETXP.Controls.TaskPane
Imports NETXP.Controls.Docking
Imports NETXP.Components
Imports NETXP.Controls.Bars
Imports NETXP.Graphics
Imports Microsoft.VisualBasic
Imports System.Security.Cryptography
Imports System.Data.SqlClient
Imports System.Drawing.Printing

Partial Public Class Main
    Inherits System.Windows.Forms.Form

#Region " Composants générés par le Concepteur Windows Form "

    ''' <summary>
    ''' The L_etape_ labels are not declared in numeric order. This stretch holds 8, 6, 5, 4, 3 and
    ''' 2, and 7, 1, 12, 11, 9 and 10 come further down. Code that matches a label to its step has
    ''' to use the number at the end of the name, not the label's place in this list.
    ''' </summary>
    Friend WithEvents L_etape_8 As System.Windows.Forms.Label
    ''' <summary>
    ''' Each Friend field can be read and replaced by any code in the same assembly. Because each is
    ''' WithEvents, assigning a different control to the field moves every Handles-bound handler in
    ''' this class off the old object and onto the new one. Assigning Nothing detaches those
    ''' handlers.
    ''' </summary>
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents L_etape_6 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents L_etape_5 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents L_etape_4 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents L_etape_3 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents L_etape_2 As System.Windows.Forms.Label
    ''' <summary>
    ''' The full name NETXP.Controls.Docking.TabPage is written out, so this declaration does not
    ''' depend on which TabPage the file's Imports would otherwise resolve to.
    ''' </summary>
    Friend WithEvents TP_objEconomies As NETXP.Controls.Docking.TabPage
    Friend WithEvents Label100 As System.Windows.Forms.Label
    ''' <summary>
    ''' The PB_eco_ picture boxes are declared from 10 down to 1. As with the step labels, only the
    ''' number at the end of the name tells which entry a box belongs to.
    ''' </summary>
    Friend WithEvents PB_eco_10 As NETXP.Controls.XPictureBox
    Friend WithEvents PB_eco_9 As NETXP.Controls.XPictureBox
    Friend WithEvents PB_eco_8 As NETXP.Controls.XPictureBox
    Friend WithEvents PB_eco_7 As NETXP.Controls.XPictureBox
    Friend WithEvents PB_eco_6 As NETXP.Controls.XPictureBox
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents PB_eco_5 As NETXP.Controls.XPictureBox
    Friend WithEvents PB_eco_4 As NETXP.Controls.XPictureBox
    Friend WithEvents PB_eco_3 As NETXP.Controls.XPictureBox
    Friend WithEvents PB_eco_2 As NETXP.Controls.XPictureBox
    ''' <summary>
    ''' PB_eco_, L_eco_ and L_somme_ come as triples numbered 1 through 10, and every number has all
    ''' three controls.
    ''' </summary>
    Friend WithEvents PB_eco_1 As NETXP.Controls.XPictureBox
    ''' <summary>
    ''' L_somme_ and L_eco_ alternate downward from 10, with unrelated numbered Labels mixed in. A
    ''' loop that builds their names from a counter finds them regardless of this order. Code that
    ''' relies on their position in this list does not.
    ''' </summary>
    Friend WithEvents L_somme_10 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents L_eco_10 As System.Windows.Forms.Label
    Friend WithEvents L_somme_9 As System.Windows.Forms.Label
    Friend WithEvents L_eco_9 As System.Windows.Forms.Label
    Friend WithEvents L_somme_8 As System.Windows.Forms.Label
    Friend WithEvents L_eco_8 As System.Windows.Forms.Label
    Friend WithEvents L_somme_7 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents L_eco_7 As System.Windows.Forms.Label
    Friend WithEvents L_somme_6 As System.Windows.Forms.Label
    Friend WithEvents L_eco_6 As System.Windows.Forms.Label
    Friend WithEvents L_somme_5 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    ''' <summary>
    ''' TB_prenom is the only TextBox declared in this region. Its TextChanged event fires when the
    ''' user types and also when code assigns Text. A handler bound through WithEvents therefore
    ''' runs during any programmatic fill too.
    ''' </summary>
    Friend WithEvents TB_prenom As System.Windows.Forms.TextBox
    Friend WithEvents Label91 As System.Windows.Forms.Label
    ''' <summary>
    ''' ValueChanged is raised only when Value actually changes, whether the user or code changes
    ''' it. Restoring a saved count into this control can run the same handler as a user edit.
    ''' Assigning the value it already holds raises nothing.
    ''' </summary>
    Friend WithEvents NUD_nbCigParJour As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' TP_infos is a NETXP docking TabPage, like the TP_test and TP_res pages. Its WithEvents field
    ''' lets a handler react to that page directly rather than through the TabControl that holds it.
    ''' </summary>
    Friend WithEvents TP_infos As NETXP.Controls.Docking.TabPage
    ''' <summary>
    ''' NumericUpDown.Value is Decimal and stays within Minimum..Maximum, so amounts computed from
    ''' NUD_prix, NUD_nbCigParJour and NUD_nbCigParPaquet stay exact until converted to Double. If
    ''' this control's Minimum allows 0, a Decimal division by its Value throws
    ''' DivideByZeroException.
    ''' </summary>
    Friend WithEvents NUD_nbCigParPaquet As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents XpTaskPane1 As NETXP.Controls.TaskPane.XPTaskPane
    Friend WithEvents TPG_arreter As NETXP.Controls.TaskPane.XPTaskPaneGroup
    Friend WithEvents TPG_situation As NETXP.Controls.TaskPane.XPTaskPaneGroup
    ''' <summary>
    ''' TC_main and TC_objectifs have the same type. A handler shared between them has to compare
    ''' the sender with a field to know which control raised the event.
    ''' </summary>
    Friend WithEvents TC_main As NETXP.Controls.Docking.TabControl
    Friend WithEvents TPG_configuration As NETXP.Controls.TaskPane.XPTaskPaneGroup
    ''' <summary>
    ''' Assigning NumericUpDown.Value outside Minimum..Maximum throws ArgumentOutOfRangeException. A
    ''' price read back from storage has to fit this control's range before it is assigned.
    ''' </summary>
    Friend WithEvents NUD_prix As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' The L_ prefix covers both these XPLink fields and the L_etape_, L_eco_ and L_somme_ Labels.
    ''' The declared type, not the prefix, tells a clickable task-pane link from a display label.
    ''' </summary>
    Friend WithEvents L_aujourdhui As NETXP.Controls.TaskPane.XPLink
    Friend WithEvents L_fagerstrom As NETXP.Controls.TaskPane.XPLink
    Friend WithEvents L_horn As NETXP.Controls.TaskPane.XPLink
    Friend WithEvents L_raisons As NETXP.Controls.TaskPane.XPLink
    Friend WithEvents L_infos As NETXP.Controls.TaskPane.XPLink
    ''' <summary>
    ''' Test and result pages come as separate TabPage fields for Fagerstrom, Horn and Demaria:
    ''' TP_testFagerstrom/TP_resFagerstrom, TP_testHorn/TP_resHorn and TP_testDemaria/TP_resDemaria.
    ''' Each page can be selected or shown on its own.
    ''' </summary>
    Friend WithEvents TP_testFagerstrom As NETXP.Controls.Docking.TabPage
    ''' <summary>
    ''' The F_Q, H_Q and D_Q names read as prefix, question number, then option number. Radio
    ''' buttons exclude each other only among siblings of one parent control. So the options of one
    ''' question have to share a parent that holds no other question's options. Declared here: F
    ''' questions 1 to 6 with 4, 2, 2, 4, 2, 2 options (16 buttons). H questions 1 to 18 with 5 each
    ''' (90 buttons). D questions 1 to 15 with 2 each except D_Q1 with 3 (31 buttons).
    ''' </summary>
    Friend WithEvents F_Q1_2 As System.Windows.Forms.RadioButton
    Friend WithEvents F_Q1_1 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' The PanelN fields carry bare numbers, and their numbering runs on across the questionnaires.
    ''' A declaration does not tie PanelN to question N. Each RadioButton's parent, which decides
    ''' the exclusive group, is set through Controls.Add or Parent.
    ''' </summary>
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents F_Q1_3 As System.Windows.Forms.RadioButton
    Friend WithEvents F_Q1_4 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' L_aPropos sits among the Fagerstrom buttons in this list, but it is an XPLink like the other
    ''' task-pane links. Its place in the list implies no grouping.
    ''' </summary>
    Friend WithEvents L_aPropos As NETXP.Controls.TaskPane.XPLink
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents F_Q2_1 As System.Windows.Forms.RadioButton
    Friend WithEvents F_Q2_2 As System.Windows.Forms.RadioButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents F_Q3_1 As System.Windows.Forms.RadioButton
    Friend WithEvents F_Q3_2 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents L_liens As NETXP.Controls.TaskPane.XPLink
    Friend WithEvents F_Q4_4 As System.Windows.Forms.RadioButton
    Friend WithEvents F_Q4_3 As System.Windows.Forms.RadioButton
    Friend WithEvents F_Q4_1 As System.Windows.Forms.RadioButton
    Friend WithEvents F_Q4_2 As System.Windows.Forms.RadioButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents F_Q5_1 As System.Windows.Forms.RadioButton
    Friend WithEvents F_Q5_2 As System.Windows.Forms.RadioButton
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents F_Q6_1 As System.Windows.Forms.RadioButton
    Friend WithEvents F_Q6_2 As System.Windows.Forms.RadioButton
    Friend WithEvents TC_objectifs As NETXP.Controls.Docking.TabControl
    Friend WithEvents Label7 As System.Windows.Forms.Label
    ''' <summary>
    ''' B_calcFagerstrom is WithEvents, so a Click handler can be attached with a Handles clause.
    ''' Selecting a radio option raises CheckedChanged, not this button's Click.
    ''' </summary>
    Friend WithEvents B_calcFagerstrom As NETXP.Controls.XPButton
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TP_resFagerstrom As NETXP.Controls.Docking.TabPage
    ''' <summary>
    ''' G_fagerstrom and Graph1 are both NETXP.Controls.Graph. Only their field names tell the
    ''' Fagerstrom chart apart from the other one, so code that writes chart data has to pick the
    ''' right field.
    ''' </summary>
    Friend WithEvents G_fagerstrom As NETXP.Controls.Graph
    Friend WithEvents Label9 As System.Windows.Forms.Label
    ''' <summary>
    ''' scoreFagerstrom and resFagerstrom drop the L_ prefix that other display labels use. They are
    ''' plain Labels, so any numeric score has to be turned into a string before it is shown.
    ''' Decimal formatting then follows the culture used for that conversion.
    ''' </summary>
    Friend WithEvents scoreFagerstrom As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents resFagerstrom As System.Windows.Forms.Label
    Friend WithEvents TP_testHorn As NETXP.Controls.Docking.TabPage
    Friend WithEvents TP_objEtapes As NETXP.Controls.Docking.TabPage
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Within each H question the buttons are listed as options 5, 4, 2, 3, 1, and an unrelated
    ''' PB_etapes_ field sometimes splits the run. Code that gathers one question's answers has to
    ''' address each button by its name.
    ''' </summary>
    Friend WithEvents H_Q4_5 As System.Windows.Forms.RadioButton
    Friend WithEvents H_Q4_4 As System.Windows.Forms.RadioButton
    Friend WithEvents H_Q4_2 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' PB_etapes_ and L_etape_ are declared with suffixes 1 through 12 and no gaps, one picture box
    ''' and one label per number. A new step needs both controls with the next number for the pairs
    ''' to stay aligned.
    ''' </summary>
    Friend WithEvents PB_etapes_1 As NETXP.Controls.XPictureBox
    Friend WithEvents H_Q4_3 As System.Windows.Forms.RadioButton
    Friend WithEvents H_Q4_1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    ''' <summary>
    ''' When the selection moves within one question, CheckedChanged is raised on the button being
    ''' cleared as well as on the button being set. A handler shared by a question's buttons has to
    ''' test Checked, or it counts each change twice.
    ''' </summary>
    Friend WithEvents H_Q5_5 As System.Windows.Forms.RadioButton
    Friend WithEvents H_Q5_4 As System.Windows.Forms.RadioButton
    Friend WithEvents H_Q5_2 As System.Windows.Forms.RadioButton
    Friend WithEvents H_Q5_3 As System.Windows.Forms.RadioButton
    Friend WithEvents H_Q5_1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    ''' <summary>
    ''' PB_etapes_12 sits between H_Q5 and H_Q6 buttons. Its placement says nothing about its parent
    ''' or position on screen, which are set when the control is added and laid out.
    ''' </summary>
    Friend WithEvents PB_etapes_12 As NETXP.Controls.XPictureBox
    Friend WithEvents H_Q6_5 As System.Windows.Forms.RadioButton
    Friend WithEvents H_Q6_4 As System.Windows.Forms.RadioButton
    Friend WithEvents H_Q6_2 As System.Windows.Forms.RadioButton
    Friend WithEvents L_etape_7 As System.Windows.Forms.Label
    Friend WithEvents PB_etapes_11 As NETXP.Controls.XPictureBox
    Friend WithEvents PB_etapes_10 As NETXP.Controls.XPictureBox
    Friend WithEvents PB_etapes_9 As NETXP.Controls.XPictureBox
    Friend WithEvents PB_etapes_8 As NETXP.Controls.XPictureBox
    Friend WithEvents PB_etapes_7 As NETXP.Controls.XPictureBox
    Friend WithEvents PB_etapes_6 As NETXP.Controls.XPictureBox
    Friend WithEvents PB_etapes_5 As NETXP.Controls.XPictureBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Panel24 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Every RadioButton starts with Checked False unless it is set elsewhere. A question whose
    ''' buttons are all unchecked has no answer, and a total built from the Checked flags has to
    ''' allow for that case.
    ''' </summary>
    Friend WithEvents H_Q15_5 As System.Windows.Forms.RadioButton
    Friend WithEvents H_Q15_4 As System.Windows.Forms.RadioButton
    Friend WithEvents H_Q15_2 As System.Windows.Forms.RadioButton
    Friend WithEvents H_Q15_3 As System.Windows.Forms.RadioButton
    Friend WithEvents PB_etapes_4 As NETXP.Controls.XPictureBox
    Friend WithEvents H_Q15_1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Panel25 As System.Windows.Forms.Panel
    Friend WithEvents H_Q16_5 As System.Windows.Forms.RadioButton
    Friend WithEvents H_Q16_4 As System.Windows.Forms.RadioButton
    Friend WithEvents H_Q16_2 As System.Windows.Forms.RadioButton
    Friend WithEvents H_Q16_3 As System.Windows.Forms.RadioButton
    Friend WithEvents H_Q16_1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Panel26 As System.Windows.Forms.Panel
    Friend WithEvents H_Q17_5 As System.Windows.Forms.RadioButton
    Friend WithEvents PB_etapes_3 As NETXP.Controls.XPictureBox
    Friend WithEvents H_Q17_4 As System.Windows.Forms.RadioButton
    Friend WithEvents H_Q17_2 As System.Windows.Forms.RadioButton
    Friend WithEvents H_Q17_3 As System.Windows.Forms.RadioButton
    Friend WithEvents H_Q17_1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Panel27 As System.Windows.Forms.Panel
    Friend WithEvents H_Q18_5 As System.Windows.Forms.RadioButton
    Friend WithEvents H_Q18_4 As System.Windows.Forms.RadioButton
    Friend WithEvents H_Q18_2 As System.Windows.Forms.RadioButton
    Friend WithEvents H_Q18_3 As System.Windows.Forms.RadioButton
    Friend WithEvents H_Q18_1 As System.Windows.Forms.RadioButton
    Friend WithEvents PB_etapes_2 As NETXP.Controls.XPictureBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    ''' <summary>
    ''' B_calcHorn is WithEvents, so its Click handler is bound through a Handles clause.
    ''' Reassigning the field to another button moves that handler onto the new button.
    ''' </summary>
    Friend WithEvents B_calcHorn As NETXP.Controls.XPButton
    Friend WithEvents TP_resHorn As NETXP.Controls.Docking.TabPage
    Friend WithEvents Graph1 As NETXP.Controls.Graph
    ''' <summary>
    ''' Six GraphItem fields carry the GI_H_ prefix, one per named item. Each is held in its own
    ''' field, so code can read or change a single item by name without indexing into a collection.
    ''' </summary>
    Friend WithEvents GI_H_plaisir As NETXP.Controls.GraphItem
    Friend WithEvents GI_H_relaxation As NETXP.Controls.GraphItem
    Friend WithEvents GI_H_anxiete As NETXP.Controls.GraphItem
    Friend WithEvents GI_H_besoin As NETXP.Controls.GraphItem
    Friend WithEvents GI_H_habitude As NETXP.Controls.GraphItem
    Friend WithEvents GI_H_stimulation As NETXP.Controls.GraphItem
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents L_etape_1 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents L_etape_12 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    ''' <summary>
    ''' TP_testDemaria and TP_resDemaria hold the D_Q questions and their outcome. These are
    ''' separate pages, so showing the outcome means selecting the second page.
    ''' </summary>
    Friend WithEvents TP_testDemaria As NETXP.Controls.Docking.TabPage
    Friend WithEvents TP_resDemaria As NETXP.Controls.Docking.TabPage
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Panel28 As System.Windows.Forms.Panel
    Friend WithEvents L_etape_11 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Panel29 As System.Windows.Forms.Panel
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Panel30 As System.Windows.Forms.Panel
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents L_etape_9 As System.Windows.Forms.Label
    Friend WithEvents Panel31 As System.Windows.Forms.Panel
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Panel32 As System.Windows.Forms.Panel
    Friend WithEvents Label97 As System.Windows.Forms.Label
    ''' <summary>
    ''' The D questions list option 2 before option 1. With two options and a shared parent, at most
    ''' one of the pair is Checked. The answer is read from whichever one is Checked, or none if
    ''' neither is.
    ''' </summary>
    Friend WithEvents D_Q5_2 As System.Windows.Forms.RadioButton
    Friend WithEvents D_Q5_1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Panel33 As System.Windows.Forms.Panel
    Friend WithEvents D_Q6_2 As System.Windows.Forms.RadioButton
    Friend WithEvents D_Q6_1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Panel34 As System.Windows.Forms.Panel
    Friend WithEvents D_Q7_2 As System.Windows.Forms.RadioButton
    Friend WithEvents D_Q7_1 As System.Windows.Forms.RadioButton
    Friend WithEvents L_etape_10 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Panel35 As System.Windows.Forms.Panel
    Friend WithEvents D_Q8_2 As System.Windows.Forms.RadioButton
    Friend WithEvents D_Q8_1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Panel36 As System.Windows.Forms.Panel
    ''' <summary>
    ''' D_Q9_2 follows the same two-option pattern. A field named D_Q9_1 would complete the pair.
    ''' </summary>
    Friend WithEvents D_Q9_2 As System.Windows.Forms.RadioButton
    Friend WithEvents Label95 As System.Windows.Forms.Label
#End Region

    ''' <summary>
    ''' components has no initializer and is Nothing until assigned, so any Dispose call through it
    ''' has to check for Nothing first.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' RM is Nothing until a ResourceManager is assigned; a GetString call through it before then
    ''' throws NullReferenceException.
    ''' </summary>
    Dim RM As System.Resources.ResourceManager

    ''' <summary>
    ''' FrenchCulture is Nothing until assigned. ResourceManager.GetString given Nothing as the
    ''' culture falls back to the current UI culture rather than failing.
    ''' </summary>
    Dim FrenchCulture As CultureInfo
    ''' <summary>
    ''' F_alerte is both the field name and its type name. Inside this class a bare F_alerte in an
    ''' expression binds to the field, which stays Nothing until an instance is assigned, so reading
    ''' a member through it before then throws NullReferenceException.
    ''' </summary>
    Dim F_alerte As F_alerte
    ''' <summary>
    ''' Same field-and-type name pattern as F_alerte, with the same rule: the field is Nothing until
    ''' an instance is assigned.
    ''' </summary>
    Dim F_langue As F_langue

    ''' <summary>
    ''' ficIni is Nothing until an INIReader is assigned, so every read through it has to come after
    ''' that assignment.
    ''' </summary>
    Dim ficIni As INIReader

End Class
