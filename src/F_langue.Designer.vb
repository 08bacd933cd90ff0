<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_langue
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requis par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CB_langues As NETXP.Controls.ComboBoxEx
    Friend WithEvents IL_drapeaux As System.Windows.Forms.ImageList
    Friend WithEvents B_OK As NETXP.Controls.XPButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CB_devise As System.Windows.Forms.ComboBox

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(F_langue))
        Me.Label1 = New System.Windows.Forms.Label
        Me.CB_langues = New NETXP.Controls.ComboBoxEx
        Me.IL_drapeaux = New System.Windows.Forms.ImageList(Me.components)
        Me.B_OK = New NETXP.Controls.XPButton
        Me.Label2 = New System.Windows.Forms.Label
        Me.CB_devise = New System.Windows.Forms.ComboBox
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(264, 24)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Langue / Language :"
        '
        'CB_langues
        '
        Me.CB_langues.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.CB_langues.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_langues.EnableMRU = False
        Me.CB_langues.Flags = NETXP.Controls.AutoCompleteFlags.AutoCompleteNone
        Me.CB_langues.ImageList = Me.IL_drapeaux
        Me.CB_langues.Items.AddRange(New NETXP.Controls.ComboBoxExItem() {New NETXP.Controls.ComboBoxExItem(0, "Français (FR)", 0)})
        Me.CB_langues.Location = New System.Drawing.Point(8, 32)
        Me.CB_langues.MRUHive = NETXP.Controls.MRUKeyHive.LocalMachine
        Me.CB_langues.MRUKey = ""
        Me.CB_langues.Name = "CB_langues"
        Me.CB_langues.Size = New System.Drawing.Size(144, 21)
        Me.CB_langues.TabIndex = 1
        '
        'IL_drapeaux
        '
        Me.IL_drapeaux.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.IL_drapeaux.ImageSize = New System.Drawing.Size(16, 16)
        Me.IL_drapeaux.ImageStream = CType(resources.GetObject("IL_drapeaux.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.IL_drapeaux.TransparentColor = System.Drawing.Color.Transparent
        '
        'B_OK
        '
        Me.B_OK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_OK.Image = CType(resources.GetObject("B_OK.Image"), System.Drawing.Image)
        Me.B_OK.Location = New System.Drawing.Point(32, 120)
        Me.B_OK.Name = "B_OK"
        Me.B_OK.Size = New System.Drawing.Size(96, 24)
        Me.B_OK.TabIndex = 2
        Me.B_OK.Text = "&OK"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(264, 24)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Devise / Currency :"
        '
        'CB_devise
        '
        Me.CB_devise.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_devise.Items.AddRange(New Object() {"Euro (€)", "Franc Suisse (CHF)", "Dollar Canadien (CAD)"})
        Me.CB_devise.Location = New System.Drawing.Point(8, 88)
        Me.CB_devise.Name = "CB_devise"
        Me.CB_devise.Size = New System.Drawing.Size(144, 21)
        Me.CB_devise.TabIndex = 5
        '
        'F_langue
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.ClientSize = New System.Drawing.Size(162, 160)
        Me.Controls.Add(Me.CB_devise)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.B_OK)
        Me.Controls.Add(Me.CB_langues)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "F_langue"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "StopClope v1.2"
        Me.ResumeLayout(False)

    End Sub

End Class
