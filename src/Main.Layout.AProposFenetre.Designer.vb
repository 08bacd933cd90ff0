#Region "Espaces de noms"

#End Region

Partial Public Class Main
    Inherits Form

#Region "Méthodes privées"

#Region "Designer Windows Form"

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()

        Dim resources As New System.Resources.ResourceManager(GetType(Main))
        Me.Label112.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label112.Location = New System.Drawing.Point(16, 72)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(104, 16)
        Me.Label112.TabIndex = 13
        Me.Label112.Text = "Site de l'auteur :"
        Me.Label114.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label114.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label114.Location = New System.Drawing.Point(16, 56)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(56, 16)
        Me.Label114.TabIndex = 10
        Me.Label114.Text = "Version :"
        Me.Label115.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label115.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label115.Location = New System.Drawing.Point(72, 56)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(32, 16)
        Me.Label115.TabIndex = 11
        Me.Label115.Text = "1.2"
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Panel48.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel48.Controls.Add(Me.Label113)
        Me.Panel48.Location = New System.Drawing.Point(0, 328)
        Me.Panel48.Name = "Panel48"
        Me.Panel48.Size = New System.Drawing.Size(336, 48)
        Me.Panel48.TabIndex = 4
        Me.Label113.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label113.ForeColor = System.Drawing.Color.White
        Me.Label113.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label113.Location = New System.Drawing.Point(16, 8)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(304, 32)
        Me.Label113.TabIndex = 12
        Me.Label113.Text = "Copyright © 2005 Jean Exemple."
        Me.Label113.TextAlign = CType(System.Drawing.ContentAlignment.MiddleCenter, System.Drawing.ContentAlignment)
        Me.Panel47.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel47.Controls.Add(Me.XPictureBox5)
        Me.Panel47.Controls.Add(Me.Label109)
        Me.Panel47.Controls.Add(Me.XPictureBox4)
        Me.Panel47.Location = New System.Drawing.Point(0, 0)
        Me.Panel47.Name = "Panel47"
        Me.Panel47.Size = New System.Drawing.Size(336, 48)
        Me.Panel47.TabIndex = 3
        Me.XPictureBox5.Image = CType(resources.GetObject("XPictureBox5.Image"), System.Drawing.Bitmap)
        Me.XPictureBox5.ImageIndex = 0
        Me.XPictureBox5.ImageList = Nothing
        Me.XPictureBox5.Location = New System.Drawing.Point(296, 8)
        Me.XPictureBox5.Name = "XPictureBox5"
        Me.XPictureBox5.Size = New System.Drawing.Size(32, 32)
        Me.XPictureBox5.TabIndex = 1
        Me.XPictureBox5.Text = "XPictureBox5"
        Me.Label109.Font = New System.Drawing.Font("Comic Sans MS", 20.25!, System.Drawing.FontStyle.Bold)
        Me.Label109.ForeColor = System.Drawing.Color.White
        Me.Label109.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label109.Location = New System.Drawing.Point(40, 0)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(256, 48)
        Me.Label109.TabIndex = 2
        Me.Label109.Text = "StopClope"
        Me.Label109.TextAlign = CType(System.Drawing.ContentAlignment.MiddleCenter, System.Drawing.ContentAlignment)
        Me.XPictureBox4.Image = CType(resources.GetObject("XPictureBox4.Image"), System.Drawing.Bitmap)
        Me.XPictureBox4.ImageIndex = 0
        Me.XPictureBox4.ImageList = Nothing
        Me.XPictureBox4.Location = New System.Drawing.Point(8, 8)
        Me.XPictureBox4.Name = "XPictureBox4"
        Me.XPictureBox4.Size = New System.Drawing.Size(32, 32)
        Me.XPictureBox4.TabIndex = 0
        Me.XPictureBox4.Text = "XPictureBox4"
        Me.GraphItem1.AxisLabel = "fgggf"
        Me.GraphItem1.BarColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GraphItem1.GradientBottom = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GraphItem1.GradientTop = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GraphItem1.ShowValueOnTop = True
        Me.GraphItem1.Value = 5
        Me.GraphItem1.X = 10
        Me.GraphItem1.Y = 15
        Me.GraphItem2.AxisLabel = "eee"
        Me.GraphItem2.BarColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GraphItem2.GradientBottom = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GraphItem2.GradientTop = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GraphItem2.ShowValueOnTop = True
        Me.GraphItem2.Value = 10
        Me.GraphItem2.X = 20
        Me.GraphItem2.Y = 25
        Me.Label10.BackColor = System.Drawing.Color.White
        Me.Label10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label10.Location = New System.Drawing.Point(104, 264)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(96, 16)
        Me.Label10.TabIndex = 3
        Me.Label10.Text = "correspond à"
        Me.Label8.BackColor = System.Drawing.Color.White
        Me.Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label8.Location = New System.Drawing.Point(16, 264)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(80, 16)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "Un score de "
        Me.Timer.Enabled = True
        Me.Timer.Interval = 60000
        Me.NotifyIconEx1.Icon = CType(resources.GetObject("NotifyIconEx1.Icon"), System.Drawing.Icon)
        Me.NotifyIconEx1.Text = ""
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.ClientSize = New System.Drawing.Size(512, 390)
        Me.Controls.Add(Me.XpTaskPane1)
        Me.Controls.Add(Me.TC_main)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "Main"
        Me.Text = "StopClope v1.2"
        Me.XpTaskPane1.ResumeLayout(False)
        Me.TPG_configuration.ResumeLayout(False)
        Me.TPG_arreter.ResumeLayout(False)
        Me.TPG_situation.ResumeLayout(False)
        CType(Me.TC_main, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TC_main.ResumeLayout(False)
        Me.TP_situation.ResumeLayout(False)
        Me.TP_intro.ResumeLayout(False)
        Me.TP_objectifs.ResumeLayout(False)
        CType(Me.TC_objectifs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TC_objectifs.ResumeLayout(False)
        Me.TP_objEtapes.ResumeLayout(False)
        Me.TP_objEconomies.ResumeLayout(False)
        Me.TP_objDureeVie.ResumeLayout(False)
        Me.TP_testFagerstrom.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.TP_resFagerstrom.ResumeLayout(False)
        Me.TP_testHorn.ResumeLayout(False)
        Me.Panel27.ResumeLayout(False)
        Me.Panel26.ResumeLayout(False)
        Me.Panel25.ResumeLayout(False)
        Me.Panel24.ResumeLayout(False)
        Me.Panel23.ResumeLayout(False)
        Me.Panel22.ResumeLayout(False)
        Me.Panel21.ResumeLayout(False)
        Me.Panel20.ResumeLayout(False)
        Me.Panel19.ResumeLayout(False)
        Me.Panel18.ResumeLayout(False)
        Me.Panel17.ResumeLayout(False)
        Me.Panel16.ResumeLayout(False)
        Me.Panel15.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.TP_resHorn.ResumeLayout(False)
        Me.TP_testDemaria.ResumeLayout(False)
        Me.Panel46.ResumeLayout(False)
        Me.Panel45.ResumeLayout(False)
        Me.Panel44.ResumeLayout(False)
        Me.Panel43.ResumeLayout(False)
        Me.Panel42.ResumeLayout(False)
        Me.Panel41.ResumeLayout(False)
        Me.Panel40.ResumeLayout(False)
        Me.Panel39.ResumeLayout(False)
        Me.Panel38.ResumeLayout(False)
        Me.Panel37.ResumeLayout(False)
        Me.Panel36.ResumeLayout(False)
        Me.Panel35.ResumeLayout(False)
        Me.Panel34.ResumeLayout(False)
        Me.Panel33.ResumeLayout(False)
        Me.Panel32.ResumeLayout(False)
        Me.TP_resDemaria.ResumeLayout(False)
        Me.TP_raisons.ResumeLayout(False)
        Me.TP_infos.ResumeLayout(False)
        CType(Me.NUD_prix, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_nbCigParPaquet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_nbCigParJour, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TP_liens.ResumeLayout(False)
        Me.TP_aPropos.ResumeLayout(False)
        Me.Panel48.ResumeLayout(False)
        Me.Panel47.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub

#End Region

#End Region

End Class
