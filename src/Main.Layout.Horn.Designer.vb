Imports System.Data.OleDb

Imports System.Drawing.Printing
Imports System.Resources

Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ' *************************************************************
    ' *              Initialisation des composants                *
    ' *              composants génerés par l'IDE                 *
    ' *************************************************************

#Region " Component Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
        Me.H_Q2_3.Location = New System.Drawing.Point(128, 0)
        Me.H_Q2_3.Name = "H_Q2_3"
        Me.H_Q2_3.Size = New System.Drawing.Size(64, 24)
        Me.H_Q2_3.TabIndex = 6
        Me.H_Q2_3.Text = "Moyen"
        Me.H_Q2_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.H_Q2_1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.H_Q2_1.Location = New System.Drawing.Point(0, 0)
        Me.H_Q2_1.Name = "H_Q2_1"
        Me.H_Q2_1.Size = New System.Drawing.Size(72, 24)
        Me.H_Q2_1.TabIndex = 2
        Me.H_Q2_1.Text = "Toujours"
        Me.Label25.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label25.Location = New System.Drawing.Point(8, 224)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(304, 16)
        Me.Label25.TabIndex = 30
        Me.Label25.Text = "Tirer sur une cigarette est relaxant"
        Me.Panel18.Controls.Add(Me.H_Q3_5)
        Me.Panel18.Controls.Add(Me.H_Q3_4)
        Me.Panel18.Controls.Add(Me.H_Q3_2)
        Me.Panel18.Controls.Add(Me.H_Q3_3)
        Me.Panel18.Controls.Add(Me.H_Q3_1)
        Me.Panel18.Location = New System.Drawing.Point(8, 240)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(304, 32)
        Me.Panel18.TabIndex = 29
        Me.H_Q3_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.H_Q3_5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.H_Q3_5.Location = New System.Drawing.Point(240, 0)
        Me.H_Q3_5.Name = "H_Q3_5"
        Me.H_Q3_5.Size = New System.Drawing.Size(64, 24)
        Me.H_Q3_5.TabIndex = 4
        Me.H_Q3_5.Text = "Jamais"
        Me.H_Q3_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.H_Q3_4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.H_Q3_4.Location = New System.Drawing.Point(184, 0)
        Me.H_Q3_4.Name = "H_Q3_4"
        Me.H_Q3_4.Size = New System.Drawing.Size(64, 24)
        Me.H_Q3_4.TabIndex = 5
        Me.H_Q3_4.Text = "Parfois"
        Me.H_Q3_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.H_Q3_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.H_Q3_2.Location = New System.Drawing.Point(64, 0)
        Me.H_Q3_2.Name = "H_Q3_2"
        Me.H_Q3_2.Size = New System.Drawing.Size(64, 24)
        Me.H_Q3_2.TabIndex = 3
        Me.H_Q3_2.Text = "Souvent"
        Me.H_Q3_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.H_Q3_3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.H_Q3_3.Location = New System.Drawing.Point(128, 0)
        Me.H_Q3_3.Name = "H_Q3_3"
        Me.H_Q3_3.Size = New System.Drawing.Size(64, 24)
        Me.H_Q3_3.TabIndex = 6
        Me.H_Q3_3.Text = "Moyen"
        Me.H_Q3_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.H_Q3_1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.H_Q3_1.Location = New System.Drawing.Point(0, 0)
        Me.H_Q3_1.Name = "H_Q3_1"
        Me.H_Q3_1.Size = New System.Drawing.Size(72, 24)
        Me.H_Q3_1.TabIndex = 2
        Me.H_Q3_1.Text = "Toujours"
        Me.Label24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label24.Location = New System.Drawing.Point(8, 296)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(304, 16)
        Me.Label24.TabIndex = 28
        Me.Label24.Text = "J'allume une cigarette quand je suis soucieux"
        Me.Panel17.Controls.Add(Me.H_Q11_5)
        Me.Panel17.Controls.Add(Me.H_Q11_4)
        Me.Panel17.Controls.Add(Me.H_Q11_2)
        Me.Panel17.Controls.Add(Me.H_Q11_3)
        Me.Panel17.Controls.Add(Me.H_Q11_1)
        Me.Panel17.Location = New System.Drawing.Point(8, 816)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(304, 32)
        Me.Panel17.TabIndex = 27
        Me.H_Q11_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.H_Q11_5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.H_Q11_5.Location = New System.Drawing.Point(240, 0)
        Me.H_Q11_5.Name = "H_Q11_5"
        Me.H_Q11_5.Size = New System.Drawing.Size(64, 24)
        Me.H_Q11_5.TabIndex = 4
        Me.H_Q11_5.Text = "Jamais"
        Me.H_Q11_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.H_Q11_4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.H_Q11_4.Location = New System.Drawing.Point(184, 0)
        Me.H_Q11_4.Name = "H_Q11_4"
        Me.H_Q11_4.Size = New System.Drawing.Size(64, 24)
        Me.H_Q11_4.TabIndex = 5
        Me.H_Q11_4.Text = "Parfois"
        Me.H_Q11_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.H_Q11_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.H_Q11_2.Location = New System.Drawing.Point(64, 0)
        Me.H_Q11_2.Name = "H_Q11_2"
        Me.H_Q11_2.Size = New System.Drawing.Size(64, 24)
        Me.H_Q11_2.TabIndex = 3
        Me.H_Q11_2.Text = "Souvent"
        Me.H_Q11_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.H_Q11_3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.H_Q11_3.Location = New System.Drawing.Point(128, 0)
        Me.H_Q11_3.Name = "H_Q11_3"
        Me.H_Q11_3.Size = New System.Drawing.Size(64, 24)
        Me.H_Q11_3.TabIndex = 6
        Me.H_Q11_3.Text = "Moyen"
        Me.H_Q11_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.H_Q11_1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.H_Q11_1.Location = New System.Drawing.Point(0, 0)
        Me.H_Q11_1.Name = "H_Q11_1"
        Me.H_Q11_1.Size = New System.Drawing.Size(72, 24)
        Me.H_Q11_1.TabIndex = 2
        Me.H_Q11_1.Text = "Toujours"
        Me.Label23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label23.Location = New System.Drawing.Point(8, 800)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(304, 16)
        Me.Label23.TabIndex = 26
        Me.Label23.Text = "Je ne suis pas dans le coup quand je ne fume pas"
        Me.Panel16.Controls.Add(Me.H_Q10_5)
        Me.Panel16.Controls.Add(Me.H_Q10_4)
        Me.Panel16.Controls.Add(Me.H_Q10_2)
        Me.Panel16.Controls.Add(Me.H_Q10_3)
        Me.Panel16.Controls.Add(Me.H_Q10_1)
        Me.Panel16.Location = New System.Drawing.Point(8, 744)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(304, 32)
        Me.Panel16.TabIndex = 25
        Me.H_Q10_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.H_Q10_5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.H_Q10_5.Location = New System.Drawing.Point(240, 0)
        Me.H_Q10_5.Name = "H_Q10_5"
        Me.H_Q10_5.Size = New System.Drawing.Size(64, 24)
        Me.H_Q10_5.TabIndex = 4
        Me.H_Q10_5.Text = "Jamais"
        Me.H_Q10_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.H_Q10_4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.H_Q10_4.Location = New System.Drawing.Point(184, 0)
        Me.H_Q10_4.Name = "H_Q10_4"
        Me.H_Q10_4.Size = New System.Drawing.Size(64, 24)
        Me.H_Q10_4.TabIndex = 5
        Me.H_Q10_4.Text = "Parfois"
        Me.H_Q10_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.H_Q10_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.H_Q10_2.Location = New System.Drawing.Point(64, 0)
        Me.H_Q10_2.Name = "H_Q10_2"
        Me.H_Q10_2.Size = New System.Drawing.Size(64, 24)
        Me.H_Q10_2.TabIndex = 3
        Me.H_Q10_2.Text = "Souvent"
        Me.H_Q10_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.H_Q10_3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.H_Q10_3.Location = New System.Drawing.Point(128, 0)
        Me.H_Q10_3.Name = "H_Q10_3"
        Me.H_Q10_3.Size = New System.Drawing.Size(64, 24)
        Me.H_Q10_3.TabIndex = 6
        Me.H_Q10_3.Text = "Moyen"
        Me.H_Q10_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.H_Q10_1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.H_Q10_1.Location = New System.Drawing.Point(0, 0)
        Me.H_Q10_1.Name = "H_Q10_1"
        Me.H_Q10_1.Size = New System.Drawing.Size(72, 24)
        Me.H_Q10_1.TabIndex = 2
        Me.H_Q10_1.Text = "Toujours"
        Me.Label22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label22.Location = New System.Drawing.Point(8, 728)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(304, 16)
        Me.Label22.TabIndex = 24
        Me.Label22.Text = "Je fume quand je suis mal à l'aise"
        Me.Panel15.Controls.Add(Me.H_Q9_5)
        Me.Panel15.Controls.Add(Me.H_Q9_4)
        Me.Panel15.Controls.Add(Me.H_Q9_2)
        Me.Panel15.Controls.Add(Me.H_Q9_3)
        Me.Panel15.Controls.Add(Me.H_Q9_1)
        Me.Panel15.Location = New System.Drawing.Point(8, 672)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(304, 32)
        Me.Panel15.TabIndex = 23
        Me.H_Q9_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.H_Q9_5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.H_Q9_5.Location = New System.Drawing.Point(240, 0)
        Me.H_Q9_5.Name = "H_Q9_5"
        Me.H_Q9_5.Size = New System.Drawing.Size(64, 24)
        Me.H_Q9_5.TabIndex = 4
        Me.H_Q9_5.Text = "Jamais"
        Me.H_Q9_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.H_Q9_4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.H_Q9_4.Location = New System.Drawing.Point(184, 0)
        Me.H_Q9_4.Name = "H_Q9_4"
        Me.H_Q9_4.Size = New System.Drawing.Size(64, 24)
        Me.H_Q9_4.TabIndex = 5
        Me.H_Q9_4.Text = "Parfois"
        Me.H_Q9_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.H_Q9_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.H_Q9_2.Location = New System.Drawing.Point(64, 0)
        Me.H_Q9_2.Name = "H_Q9_2"
        Me.H_Q9_2.Size = New System.Drawing.Size(64, 24)
        Me.H_Q9_2.TabIndex = 3
        Me.H_Q9_2.Text = "Souvent"
        Me.H_Q9_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.H_Q9_3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.H_Q9_3.Location = New System.Drawing.Point(128, 0)
        Me.H_Q9_3.Name = "H_Q9_3"
        Me.H_Q9_3.Size = New System.Drawing.Size(64, 24)
        Me.H_Q9_3.TabIndex = 6
        Me.H_Q9_3.Text = "Moyen"
        Me.H_Q9_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.H_Q9_1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.H_Q9_1.Location = New System.Drawing.Point(0, 0)
        Me.H_Q9_1.Name = "H_Q9_1"
        Me.H_Q9_1.Size = New System.Drawing.Size(72, 24)
        Me.H_Q9_1.TabIndex = 2
        Me.H_Q9_1.Text = "Toujours"
        Me.Label21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label21.Location = New System.Drawing.Point(8, 656)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(304, 16)
        Me.Label21.TabIndex = 22
        Me.Label21.Text = "Il y a quantité de plaisirs dans l'acte de fumer"
        Me.Panel14.Controls.Add(Me.H_Q8_5)
        Me.Panel14.Controls.Add(Me.H_Q8_4)
        Me.Panel14.Controls.Add(Me.H_Q8_2)
        Me.Panel14.Controls.Add(Me.H_Q8_3)
        Me.Panel14.Controls.Add(Me.H_Q8_1)
        Me.Panel14.Location = New System.Drawing.Point(8, 600)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(304, 32)
        Me.Panel14.TabIndex = 21
        Me.H_Q8_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.H_Q8_5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.H_Q8_5.Location = New System.Drawing.Point(240, 0)
        Me.H_Q8_5.Name = "H_Q8_5"
        Me.H_Q8_5.Size = New System.Drawing.Size(64, 24)
        Me.H_Q8_5.TabIndex = 4
        Me.H_Q8_5.Text = "Jamais"
        Me.H_Q8_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.H_Q8_4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.H_Q8_4.Location = New System.Drawing.Point(184, 0)
        Me.H_Q8_4.Name = "H_Q8_4"
        Me.H_Q8_4.Size = New System.Drawing.Size(64, 24)
        Me.H_Q8_4.TabIndex = 5
        Me.H_Q8_4.Text = "Parfois"
        Me.H_Q8_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.H_Q8_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.H_Q8_2.Location = New System.Drawing.Point(64, 0)
        Me.H_Q8_2.Name = "H_Q8_2"
        Me.H_Q8_2.Size = New System.Drawing.Size(64, 24)
        Me.H_Q8_2.TabIndex = 3
        Me.H_Q8_2.Text = "Souvent"
        Me.H_Q8_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.H_Q8_3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.H_Q8_3.Location = New System.Drawing.Point(128, 0)
        Me.H_Q8_3.Name = "H_Q8_3"
        Me.H_Q8_3.Size = New System.Drawing.Size(64, 24)
        Me.H_Q8_3.TabIndex = 6
        Me.H_Q8_3.Text = "Moyen"
        Me.H_Q8_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.H_Q8_1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.H_Q8_1.Location = New System.Drawing.Point(0, 0)
        Me.H_Q8_1.Name = "H_Q8_1"
        Me.H_Q8_1.Size = New System.Drawing.Size(72, 24)
        Me.H_Q8_1.TabIndex = 2
        Me.H_Q8_1.Text = "Toujours"
        Me.Label20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label20.Location = New System.Drawing.Point(8, 584)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(304, 16)
        Me.Label20.TabIndex = 20
        Me.Label20.Text = "Le plaisir c'est d'abord manipuler ma cigarette"
        Me.Panel13.Controls.Add(Me.H_Q7_5)
        Me.Panel13.Controls.Add(Me.H_Q7_4)
        Me.Panel13.Controls.Add(Me.H_Q7_2)
        Me.Panel13.Controls.Add(Me.H_Q7_3)
        Me.Panel13.Controls.Add(Me.H_Q7_1)
        Me.Panel13.Location = New System.Drawing.Point(8, 528)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(304, 32)
        Me.Panel13.TabIndex = 19
        Me.H_Q7_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.H_Q7_5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.H_Q7_5.Location = New System.Drawing.Point(240, 0)
        Me.H_Q7_5.Name = "H_Q7_5"
        Me.H_Q7_5.Size = New System.Drawing.Size(64, 24)
        Me.H_Q7_5.TabIndex = 4
        Me.H_Q7_5.Text = "Jamais"
        Me.H_Q7_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.H_Q7_4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.H_Q7_4.Location = New System.Drawing.Point(184, 0)
        Me.H_Q7_4.Name = "H_Q7_4"
        Me.H_Q7_4.Size = New System.Drawing.Size(64, 24)
        Me.H_Q7_4.TabIndex = 5
        Me.H_Q7_4.Text = "Parfois"
        Me.H_Q7_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.H_Q7_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.H_Q7_2.Location = New System.Drawing.Point(64, 0)
        Me.H_Q7_2.Name = "H_Q7_2"
        Me.H_Q7_2.Size = New System.Drawing.Size(64, 24)
        Me.H_Q7_2.TabIndex = 3
        Me.H_Q7_2.Text = "Souvent"
        Me.H_Q7_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.H_Q7_3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.H_Q7_3.Location = New System.Drawing.Point(128, 0)
        Me.H_Q7_3.Name = "H_Q7_3"
        Me.H_Q7_3.Size = New System.Drawing.Size(64, 24)
        Me.H_Q7_3.TabIndex = 6
        Me.H_Q7_3.Text = "Moyen"
        Me.H_Q7_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.H_Q7_1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.H_Q7_1.Location = New System.Drawing.Point(0, 0)
        Me.H_Q7_1.Name = "H_Q7_1"
        Me.H_Q7_1.Size = New System.Drawing.Size(72, 24)
        Me.H_Q7_1.TabIndex = 2
        Me.H_Q7_1.Text = "Toujours"
        Me.Label19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label19.Location = New System.Drawing.Point(8, 512)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(304, 16)
        Me.Label19.TabIndex = 18
        Me.Label19.Text = "Je fume pour me donner du courage"
        Me.Panel12.Controls.Add(Me.H_Q6_5)
        Me.Panel12.Controls.Add(Me.H_Q6_4)
        Me.Panel12.Controls.Add(Me.H_Q6_2)
        Me.Panel12.Controls.Add(Me.H_Q6_3)
        Me.Panel12.Controls.Add(Me.H_Q6_1)
        Me.Panel12.Location = New System.Drawing.Point(8, 456)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(304, 32)
        Me.Panel12.TabIndex = 17
        Me.H_Q6_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.H_Q6_5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.H_Q6_5.Location = New System.Drawing.Point(240, 0)
        Me.H_Q6_5.Name = "H_Q6_5"
        Me.H_Q6_5.Size = New System.Drawing.Size(64, 24)
        Me.H_Q6_5.TabIndex = 4
        Me.H_Q6_5.Text = "Jamais"
        Me.H_Q6_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.H_Q6_4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.H_Q6_4.Location = New System.Drawing.Point(184, 0)
        Me.H_Q6_4.Name = "H_Q6_4"
        Me.H_Q6_4.Size = New System.Drawing.Size(64, 24)
        Me.H_Q6_4.TabIndex = 5
        Me.H_Q6_4.Text = "Parfois"
        Me.H_Q6_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.H_Q6_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.H_Q6_2.Location = New System.Drawing.Point(64, 0)
        Me.H_Q6_2.Name = "H_Q6_2"
        Me.H_Q6_2.Size = New System.Drawing.Size(64, 24)
        Me.H_Q6_2.TabIndex = 3
        Me.H_Q6_2.Text = "Souvent"
        Me.H_Q6_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.H_Q6_3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.H_Q6_3.Location = New System.Drawing.Point(128, 0)
        Me.H_Q6_3.Name = "H_Q6_3"
        Me.H_Q6_3.Size = New System.Drawing.Size(64, 24)
        Me.H_Q6_3.TabIndex = 6
        Me.H_Q6_3.Text = "Moyen"
        Me.H_Q6_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.H_Q6_1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.H_Q6_1.Location = New System.Drawing.Point(0, 0)
        Me.H_Q6_1.Name = "H_Q6_1"
        Me.H_Q6_1.Size = New System.Drawing.Size(72, 24)
        Me.H_Q6_1.TabIndex = 2
        Me.H_Q6_1.Text = "Toujours"
        Me.Label18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label18.Location = New System.Drawing.Point(8, 440)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(304, 16)
        Me.Label18.TabIndex = 16
        Me.Label18.Text = "Je fume avec automatisme"
        Me.Panel11.Controls.Add(Me.H_Q5_5)
        Me.Panel11.Controls.Add(Me.H_Q5_4)
        Me.Panel11.Controls.Add(Me.H_Q5_2)
        Me.Panel11.Controls.Add(Me.H_Q5_3)
        Me.Panel11.Controls.Add(Me.H_Q5_1)
        Me.Panel11.Location = New System.Drawing.Point(8, 384)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(304, 32)
        Me.Panel11.TabIndex = 15
        Me.H_Q5_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.H_Q5_5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.H_Q5_5.Location = New System.Drawing.Point(240, 0)
        Me.H_Q5_5.Name = "H_Q5_5"
        Me.H_Q5_5.Size = New System.Drawing.Size(64, 24)
        Me.H_Q5_5.TabIndex = 4
        Me.H_Q5_5.Text = "Jamais"
        Me.H_Q5_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.H_Q5_4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.H_Q5_4.Location = New System.Drawing.Point(184, 0)
        Me.H_Q5_4.Name = "H_Q5_4"
        Me.H_Q5_4.Size = New System.Drawing.Size(64, 24)
        Me.H_Q5_4.TabIndex = 5
        Me.H_Q5_4.Text = "Parfois"
        Me.H_Q5_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.H_Q5_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.H_Q5_2.Location = New System.Drawing.Point(64, 0)
        Me.H_Q5_2.Name = "H_Q5_2"
        Me.H_Q5_2.Size = New System.Drawing.Size(64, 24)
        Me.H_Q5_2.TabIndex = 3
        Me.H_Q5_2.Text = "Souvent"
        Me.H_Q5_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.H_Q5_3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.H_Q5_3.Location = New System.Drawing.Point(128, 0)
        Me.H_Q5_3.Name = "H_Q5_3"
        Me.H_Q5_3.Size = New System.Drawing.Size(64, 24)
        Me.H_Q5_3.TabIndex = 6
        Me.H_Q5_3.Text = "Moyen"
        Me.H_Q5_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.H_Q5_1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.H_Q5_1.Location = New System.Drawing.Point(0, 0)
        Me.H_Q5_1.Name = "H_Q5_1"
        Me.H_Q5_1.Size = New System.Drawing.Size(72, 24)
        Me.H_Q5_1.TabIndex = 2
        Me.H_Q5_1.Text = "Toujours"
        Me.Label17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label17.Location = New System.Drawing.Point(8, 368)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(304, 16)
        Me.Label17.TabIndex = 14
        Me.Label17.Text = "Quand je n'ai plus de cigarettes je cours en acheter"
        Me.Panel10.Controls.Add(Me.H_Q4_5)
        Me.Panel10.Controls.Add(Me.H_Q4_4)
        Me.Panel10.Controls.Add(Me.H_Q4_2)
        Me.Panel10.Controls.Add(Me.H_Q4_3)
        Me.Panel10.Controls.Add(Me.H_Q4_1)
        Me.Panel10.Location = New System.Drawing.Point(8, 312)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(304, 32)
        Me.Panel10.TabIndex = 13
        Me.H_Q4_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.H_Q4_5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.H_Q4_5.Location = New System.Drawing.Point(240, 0)
        Me.H_Q4_5.Name = "H_Q4_5"
        Me.H_Q4_5.Size = New System.Drawing.Size(64, 24)
        Me.H_Q4_5.TabIndex = 4
        Me.H_Q4_5.Text = "Jamais"
        Me.H_Q4_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.H_Q4_4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.H_Q4_4.Location = New System.Drawing.Point(184, 0)
        Me.H_Q4_4.Name = "H_Q4_4"
        Me.H_Q4_4.Size = New System.Drawing.Size(64, 24)
        Me.H_Q4_4.TabIndex = 5
        Me.H_Q4_4.Text = "Parfois"
        Me.H_Q4_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.H_Q4_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.H_Q4_2.Location = New System.Drawing.Point(64, 0)
        Me.H_Q4_2.Name = "H_Q4_2"
        Me.H_Q4_2.Size = New System.Drawing.Size(64, 24)
        Me.H_Q4_2.TabIndex = 3
        Me.H_Q4_2.Text = "Souvent"
        Me.H_Q4_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.H_Q4_3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.H_Q4_3.Location = New System.Drawing.Point(128, 0)
        Me.H_Q4_3.Name = "H_Q4_3"
        Me.H_Q4_3.Size = New System.Drawing.Size(64, 24)
        Me.H_Q4_3.TabIndex = 6
        Me.H_Q4_3.Text = "Moyen"
        Me.H_Q4_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.H_Q4_1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.H_Q4_1.Location = New System.Drawing.Point(0, 0)
        Me.H_Q4_1.Name = "H_Q4_1"
        Me.H_Q4_1.Size = New System.Drawing.Size(72, 24)
        Me.H_Q4_1.TabIndex = 2
        Me.H_Q4_1.Text = "Toujours"
        Me.Label16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label16.Location = New System.Drawing.Point(8, -39)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(304, 39)
        Me.Label16.TabIndex = 12
        Me.Label16.Text = "J'allume une cigarette quand je suis soucieux"
        Me.Panel9.Location = New System.Drawing.Point(8, -87)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(304, 87)
        Me.Panel9.TabIndex = 11
        Me.Label15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label15.Location = New System.Drawing.Point(8, -103)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(304, 88)
        Me.Label15.TabIndex = 10
        Me.Label15.Text = "Tirer sur une cigarette est relaxant"
        Me.Panel8.Location = New System.Drawing.Point(8, -151)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(304, 104)
        Me.Panel8.TabIndex = 9
        Me.Label14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label14.Location = New System.Drawing.Point(8, -167)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(304, 88)
        Me.Label14.TabIndex = 8
        Me.Label14.Text = "Je prends plaisir à fumer et tenir ma cigarette"
        Me.Panel7.Location = New System.Drawing.Point(8, -215)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(304, 104)
        Me.Panel7.TabIndex = 7
        Me.Label11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label11.Location = New System.Drawing.Point(8, -231)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(304, 88)
        Me.Label11.TabIndex = 6
        Me.Label11.Text = "Je fume pour me donner un coup de fouet"
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label13.Location = New System.Drawing.Point(8, -303)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(304, 128)
        Me.Label13.TabIndex = 5
        Me.Label13.Text = "Ce test vous permet de décrire votre tabagisme et à déterminer les différents facteurs qui vous poussent à fumer :"
        Me.TP_resHorn.Controls.Add(Me.Label42)
        Me.TP_resHorn.Controls.Add(Me.Label43)
        Me.TP_resHorn.Controls.Add(Me.Label44)
        Me.TP_resHorn.Controls.Add(Me.Label45)
        Me.TP_resHorn.Controls.Add(Me.Label46)
        Me.TP_resHorn.Controls.Add(Me.Label47)
        Me.TP_resHorn.Controls.Add(Me.Label40)
        Me.TP_resHorn.Controls.Add(Me.Label41)
        Me.TP_resHorn.Controls.Add(Me.Label38)
        Me.TP_resHorn.Controls.Add(Me.Label39)
        Me.TP_resHorn.Controls.Add(Me.Label37)
        Me.TP_resHorn.Controls.Add(Me.Label36)
        Me.TP_resHorn.Controls.Add(Me.Graph1)
        Me.TP_resHorn.Location = New System.Drawing.Point(0, 0)
        Me.TP_resHorn.Name = "TP_resHorn"
        Me.TP_resHorn.Size = New System.Drawing.Size(336, 376)
        Me.TP_resHorn.TabIndex = 6
        Me.TP_resHorn.Title = "resHorn"
        Me.TP_resHorn.ToolTipText = "resHorn"
        Me.Label42.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label42.Location = New System.Drawing.Point(192, 360)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(96, 16)
        Me.Label42.TabIndex = 13
        Me.Label42.Text = "Habitude acquise"
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label43.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label43.Location = New System.Drawing.Point(176, 360)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(24, 16)
        Me.Label43.TabIndex = 12
        Me.Label43.Text = "F :"
        Me.Label44.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label44.Location = New System.Drawing.Point(192, 344)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(96, 16)
        Me.Label44.TabIndex = 11
        Me.Label44.Text = "Besoin absolu"
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label45.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label45.Location = New System.Drawing.Point(176, 344)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(24, 16)
        Me.Label45.TabIndex = 10
        Me.Label45.Text = "E :"
        Me.Label46.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label46.Location = New System.Drawing.Point(192, 328)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(96, 16)
        Me.Label46.TabIndex = 9
        Me.Label46.Text = "Anxiété / Soutient"
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label47.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label47.Location = New System.Drawing.Point(176, 328)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(24, 16)
        Me.Label47.TabIndex = 8
        Me.Label47.Text = "D :"
        Me.Label40.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label40.Location = New System.Drawing.Point(64, 360)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(96, 16)
        Me.Label40.TabIndex = 7
        Me.Label40.Text = "Relaxation"
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label41.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label41.Location = New System.Drawing.Point(48, 360)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(24, 16)
        Me.Label41.TabIndex = 6
        Me.Label41.Text = "C :"
        Me.Label38.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label38.Location = New System.Drawing.Point(64, 344)
        Me.Label38.Name = "Label38"
    End Sub

#End Region

End Class
