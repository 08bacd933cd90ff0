<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_alerte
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

    Friend WithEvents L_msg As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents B_fermer As NETXP.Controls.XPButton
    Friend WithEvents XPictureBox1 As NETXP.Controls.XPictureBox

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(F_alerte))
        Me.L_msg = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.B_fermer = New NETXP.Controls.XPButton
        Me.XPictureBox1 = New NETXP.Controls.XPictureBox
        Me.SuspendLayout()
        '
        'L_msg
        '
        Me.L_msg.AccessibleDescription = resources.GetString("L_msg.AccessibleDescription")
        Me.L_msg.AccessibleName = resources.GetString("L_msg.AccessibleName")
        Me.L_msg.Anchor = CType(resources.GetObject("L_msg.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.L_msg.AutoSize = CType(resources.GetObject("L_msg.AutoSize"), Boolean)
        Me.L_msg.Dock = CType(resources.GetObject("L_msg.Dock"), System.Windows.Forms.DockStyle)
        Me.L_msg.Enabled = CType(resources.GetObject("L_msg.Enabled"), Boolean)
        Me.L_msg.Font = CType(resources.GetObject("L_msg.Font"), System.Drawing.Font)
        Me.L_msg.Image = CType(resources.GetObject("L_msg.Image"), System.Drawing.Image)
        Me.L_msg.ImageAlign = CType(resources.GetObject("L_msg.ImageAlign"), System.Drawing.ContentAlignment)
        Me.L_msg.ImageIndex = CType(resources.GetObject("L_msg.ImageIndex"), Integer)
        Me.L_msg.ImeMode = CType(resources.GetObject("L_msg.ImeMode"), System.Windows.Forms.ImeMode)
        Me.L_msg.Location = CType(resources.GetObject("L_msg.Location"), System.Drawing.Point)
        Me.L_msg.Name = "L_msg"
        Me.L_msg.RightToLeft = CType(resources.GetObject("L_msg.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.L_msg.Size = CType(resources.GetObject("L_msg.Size"), System.Drawing.Size)
        Me.L_msg.TabIndex = CType(resources.GetObject("L_msg.TabIndex"), Integer)
        Me.L_msg.Text = resources.GetString("L_msg.Text")
        Me.L_msg.TextAlign = CType(resources.GetObject("L_msg.TextAlign"), System.Drawing.ContentAlignment)
        Me.L_msg.Visible = CType(resources.GetObject("L_msg.Visible"), Boolean)
        '
        'Label1
        '
        Me.Label1.AccessibleDescription = resources.GetString("Label1.AccessibleDescription")
        Me.Label1.AccessibleName = resources.GetString("Label1.AccessibleName")
        Me.Label1.Anchor = CType(resources.GetObject("Label1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = CType(resources.GetObject("Label1.AutoSize"), Boolean)
        Me.Label1.Dock = CType(resources.GetObject("Label1.Dock"), System.Windows.Forms.DockStyle)
        Me.Label1.Enabled = CType(resources.GetObject("Label1.Enabled"), Boolean)
        Me.Label1.Font = CType(resources.GetObject("Label1.Font"), System.Drawing.Font)
        Me.Label1.Image = CType(resources.GetObject("Label1.Image"), System.Drawing.Image)
        Me.Label1.ImageAlign = CType(resources.GetObject("Label1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label1.ImageIndex = CType(resources.GetObject("Label1.ImageIndex"), Integer)
        Me.Label1.ImeMode = CType(resources.GetObject("Label1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label1.Location = CType(resources.GetObject("Label1.Location"), System.Drawing.Point)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = CType(resources.GetObject("Label1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label1.Size = CType(resources.GetObject("Label1.Size"), System.Drawing.Size)
        Me.Label1.TabIndex = CType(resources.GetObject("Label1.TabIndex"), Integer)
        Me.Label1.Text = resources.GetString("Label1.Text")
        Me.Label1.TextAlign = CType(resources.GetObject("Label1.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label1.Visible = CType(resources.GetObject("Label1.Visible"), Boolean)
        '
        'B_fermer
        '
        Me.B_fermer.AccessibleDescription = resources.GetString("B_fermer.AccessibleDescription")
        Me.B_fermer.AccessibleName = resources.GetString("B_fermer.AccessibleName")
        Me.B_fermer.Anchor = CType(resources.GetObject("B_fermer.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.B_fermer.BackgroundImage = CType(resources.GetObject("B_fermer.BackgroundImage"), System.Drawing.Image)
        Me.B_fermer.Dock = CType(resources.GetObject("B_fermer.Dock"), System.Windows.Forms.DockStyle)
        Me.B_fermer.Enabled = CType(resources.GetObject("B_fermer.Enabled"), Boolean)
        Me.B_fermer.FlatStyle = CType(resources.GetObject("B_fermer.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.B_fermer.Font = CType(resources.GetObject("B_fermer.Font"), System.Drawing.Font)
        Me.B_fermer.Image = CType(resources.GetObject("B_fermer.Image"), System.Drawing.Image)
        Me.B_fermer.ImageAlign = CType(resources.GetObject("B_fermer.ImageAlign"), System.Drawing.ContentAlignment)
        Me.B_fermer.ImageIndex = CType(resources.GetObject("B_fermer.ImageIndex"), Integer)
        Me.B_fermer.ImeMode = CType(resources.GetObject("B_fermer.ImeMode"), System.Windows.Forms.ImeMode)
        Me.B_fermer.Location = CType(resources.GetObject("B_fermer.Location"), System.Drawing.Point)
        Me.B_fermer.Name = "B_fermer"
        Me.B_fermer.RightToLeft = CType(resources.GetObject("B_fermer.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.B_fermer.Size = CType(resources.GetObject("B_fermer.Size"), System.Drawing.Size)
        Me.B_fermer.TabIndex = CType(resources.GetObject("B_fermer.TabIndex"), Integer)
        Me.B_fermer.Text = resources.GetString("B_fermer.Text")
        Me.B_fermer.TextAlign = CType(resources.GetObject("B_fermer.TextAlign"), System.Drawing.ContentAlignment)
        Me.B_fermer.Visible = CType(resources.GetObject("B_fermer.Visible"), Boolean)
        '
        'XPictureBox1
        '
        Me.XPictureBox1.AccessibleDescription = resources.GetString("XPictureBox1.AccessibleDescription")
        Me.XPictureBox1.AccessibleName = resources.GetString("XPictureBox1.AccessibleName")
        Me.XPictureBox1.Anchor = CType(resources.GetObject("XPictureBox1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.XPictureBox1.BackgroundImage = CType(resources.GetObject("XPictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.XPictureBox1.Dock = CType(resources.GetObject("XPictureBox1.Dock"), System.Windows.Forms.DockStyle)
        Me.XPictureBox1.Enabled = CType(resources.GetObject("XPictureBox1.Enabled"), Boolean)
        Me.XPictureBox1.Font = CType(resources.GetObject("XPictureBox1.Font"), System.Drawing.Font)
        Me.XPictureBox1.Image = CType(resources.GetObject("XPictureBox1.Image"), System.Drawing.Bitmap)
        Me.XPictureBox1.ImageIndex = 0
        Me.XPictureBox1.ImageList = Nothing
        Me.XPictureBox1.ImeMode = CType(resources.GetObject("XPictureBox1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.XPictureBox1.Location = CType(resources.GetObject("XPictureBox1.Location"), System.Drawing.Point)
        Me.XPictureBox1.Name = "XPictureBox1"
        Me.XPictureBox1.RightToLeft = CType(resources.GetObject("XPictureBox1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.XPictureBox1.Size = CType(resources.GetObject("XPictureBox1.Size"), System.Drawing.Size)
        Me.XPictureBox1.TabIndex = CType(resources.GetObject("XPictureBox1.TabIndex"), Integer)
        Me.XPictureBox1.Text = resources.GetString("XPictureBox1.Text")
        Me.XPictureBox1.Visible = CType(resources.GetObject("XPictureBox1.Visible"), Boolean)
        '
        'F_alerte
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.XPictureBox1)
        Me.Controls.Add(Me.B_fermer)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.L_msg)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximizeBox = False
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimizeBox = False
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "F_alerte"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.ResumeLayout(False)

    End Sub

End Class
