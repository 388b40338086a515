Partial Class Principal
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Me.Label82.Size = New System.Drawing.Size(16, 16)
        Me.Label82.TabIndex = 24
        Me.Label82.Text = ">"
        '
        'ZVN_P1
        '
        Me.ZVN_P1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZVN_P1.Location = New System.Drawing.Point(301, 11)
        Me.ZVN_P1.Name = "ZVN_P1"
        Me.ZVN_P1.Size = New System.Drawing.Size(56, 22)
        Me.ZVN_P1.TabIndex = 7
        Me.ZVN_P1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(286, 10)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(16, 24)
        Me.Label84.TabIndex = 22
        Me.Label84.Text = ","
        '
        'YVN_P1
        '
        Me.YVN_P1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YVN_P1.Location = New System.Drawing.Point(225, 12)
        Me.YVN_P1.Name = "YVN_P1"
        Me.YVN_P1.Size = New System.Drawing.Size(56, 22)
        Me.YVN_P1.TabIndex = 6
        Me.YVN_P1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.Location = New System.Drawing.Point(207, 9)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(16, 24)
        Me.Label85.TabIndex = 20
        Me.Label85.Text = ","
        '
        'XVN_P1
        '
        Me.XVN_P1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XVN_P1.Location = New System.Drawing.Point(149, 12)
        Me.XVN_P1.Name = "XVN_P1"
        Me.XVN_P1.Size = New System.Drawing.Size(56, 22)
        Me.XVN_P1.TabIndex = 5
        Me.XVN_P1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.Location = New System.Drawing.Point(116, 14)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(28, 16)
        Me.Label86.TabIndex = 18
        Me.Label86.Text = "= <"
        '
        'GrupoTresPuntosPlano
        '
        Me.GrupoTresPuntosPlano.Controls.Add(Me.Label124)
        Me.GrupoTresPuntosPlano.Controls.Add(Me.EtiquetaP3_P1)
        Me.GrupoTresPuntosPlano.Controls.Add(Me.Label127)
        Me.GrupoTresPuntosPlano.Controls.Add(Me.ZP3_P1)
        Me.GrupoTresPuntosPlano.Controls.Add(Me.Label128)
        Me.GrupoTresPuntosPlano.Controls.Add(Me.YP3_P1)
        Me.GrupoTresPuntosPlano.Controls.Add(Me.Label129)
        Me.GrupoTresPuntosPlano.Controls.Add(Me.XP3_P1)
        Me.GrupoTresPuntosPlano.Controls.Add(Me.Label130)
        Me.GrupoTresPuntosPlano.Controls.Add(Me.Label111)
        Me.GrupoTresPuntosPlano.Controls.Add(Me.EtiquetaP2_P1)
        Me.GrupoTresPuntosPlano.Controls.Add(Me.Label112)
        Me.GrupoTresPuntosPlano.Controls.Add(Me.ZP2_P1)
        Me.GrupoTresPuntosPlano.Controls.Add(Me.Label113)
        Me.GrupoTresPuntosPlano.Controls.Add(Me.YP2_P1)
        Me.GrupoTresPuntosPlano.Controls.Add(Me.Label122)
        Me.GrupoTresPuntosPlano.Controls.Add(Me.XP2_P1)
        Me.GrupoTresPuntosPlano.Controls.Add(Me.Label123)
        Me.GrupoTresPuntosPlano.Controls.Add(Me.Label89)
        Me.GrupoTresPuntosPlano.Controls.Add(Me.EtiquetaP1_P1)
        Me.GrupoTresPuntosPlano.Controls.Add(Me.Label95)
        Me.GrupoTresPuntosPlano.Controls.Add(Me.ZP1_P1)
        Me.GrupoTresPuntosPlano.Controls.Add(Me.Label108)
        Me.GrupoTresPuntosPlano.Controls.Add(Me.YP1_P1)
        Me.GrupoTresPuntosPlano.Controls.Add(Me.Label109)
        Me.GrupoTresPuntosPlano.Controls.Add(Me.XP1_P1)
        Me.GrupoTresPuntosPlano.Controls.Add(Me.Label110)
        Me.GrupoTresPuntosPlano.Enabled = False
        Me.GrupoTresPuntosPlano.Location = New System.Drawing.Point(8, 188)
        Me.GrupoTresPuntosPlano.Name = "GrupoTresPuntosPlano"
        Me.GrupoTresPuntosPlano.Size = New System.Drawing.Size(392, 94)
        Me.GrupoTresPuntosPlano.TabIndex = 85
        Me.GrupoTresPuntosPlano.TabStop = False
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Location = New System.Drawing.Point(10, 68)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(48, 13)
        Me.Label124.TabIndex = 88
        Me.Label124.Text = "PUNTO:"
        '
        'EtiquetaP3_P1
        '
        Me.EtiquetaP3_P1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiquetaP3_P1.Location = New System.Drawing.Point(84, 63)
        Me.EtiquetaP3_P1.Name = "EtiquetaP3_P1"
        Me.EtiquetaP3_P1.Size = New System.Drawing.Size(27, 22)
        Me.EtiquetaP3_P1.TabIndex = 87
        Me.EtiquetaP3_P1.Text = "R"
        Me.EtiquetaP3_P1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label127.Location = New System.Drawing.Point(363, 66)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(13, 16)
        Me.Label127.TabIndex = 86
        Me.Label127.Text = ")"
        '
        'ZP3_P1
        '
        Me.ZP3_P1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZP3_P1.Location = New System.Drawing.Point(300, 63)
        Me.ZP3_P1.Name = "ZP3_P1"
        Me.ZP3_P1.Size = New System.Drawing.Size(56, 22)
        Me.ZP3_P1.TabIndex = 19
        Me.ZP3_P1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label128.Location = New System.Drawing.Point(285, 62)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(16, 24)
        Me.Label128.TabIndex = 84
        Me.Label128.Text = ","
        '
        'YP3_P1
        '
        Me.YP3_P1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YP3_P1.Location = New System.Drawing.Point(224, 64)
        Me.YP3_P1.Name = "YP3_P1"
        Me.YP3_P1.Size = New System.Drawing.Size(56, 22)
        Me.YP3_P1.TabIndex = 18
        Me.YP3_P1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label129.Location = New System.Drawing.Point(206, 61)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(16, 24)
        Me.Label129.TabIndex = 82
        Me.Label129.Text = ","
        '
        'XP3_P1
        '
        Me.XP3_P1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XP3_P1.Location = New System.Drawing.Point(148, 64)
        Me.XP3_P1.Name = "XP3_P1"
        Me.XP3_P1.Size = New System.Drawing.Size(55, 22)
        Me.XP3_P1.TabIndex = 17
        Me.XP3_P1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label130.Location = New System.Drawing.Point(127, 65)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(13, 16)
        Me.Label130.TabIndex = 80
        Me.Label130.Text = "("
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Location = New System.Drawing.Point(10, 42)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(48, 13)
        Me.Label111.TabIndex = 79
        Me.Label111.Text = "PUNTO:"
        '
        'EtiquetaP2_P1
        '
        Me.EtiquetaP2_P1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiquetaP2_P1.Location = New System.Drawing.Point(84, 37)
        Me.EtiquetaP2_P1.Name = "EtiquetaP2_P1"
        Me.EtiquetaP2_P1.Size = New System.Drawing.Size(27, 22)
        Me.EtiquetaP2_P1.TabIndex = 78
        Me.EtiquetaP2_P1.Text = "Q"
        Me.EtiquetaP2_P1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.Location = New System.Drawing.Point(363, 40)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(13, 16)
        Me.Label112.TabIndex = 77
        Me.Label112.Text = ")"
        '
        'ZP2_P1
        '
        Me.ZP2_P1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZP2_P1.Location = New System.Drawing.Point(300, 37)
        Me.ZP2_P1.Name = "ZP2_P1"
        Me.ZP2_P1.Size = New System.Drawing.Size(56, 22)
        Me.ZP2_P1.TabIndex = 16
        Me.ZP2_P1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.Location = New System.Drawing.Point(285, 36)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(16, 24)
        Me.Label113.TabIndex = 75
        Me.Label113.Text = ","
        '
        'YP2_P1
        '
        Me.YP2_P1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YP2_P1.Location = New System.Drawing.Point(224, 38)
        Me.YP2_P1.Name = "YP2_P1"
        Me.YP2_P1.Size = New System.Drawing.Size(56, 22)
        Me.YP2_P1.TabIndex = 15
        Me.YP2_P1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label122.Location = New System.Drawing.Point(206, 35)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(16, 24)
        Me.Label122.TabIndex = 73
        Me.Label122.Text = ","
        '
        'XP2_P1
        '
        Me.XP2_P1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XP2_P1.Location = New System.Drawing.Point(148, 38)
        Me.XP2_P1.Name = "XP2_P1"
        Me.XP2_P1.Size = New System.Drawing.Size(55, 22)
        Me.XP2_P1.TabIndex = 14
        Me.XP2_P1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.Location = New System.Drawing.Point(127, 39)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(13, 16)
        Me.Label123.TabIndex = 71
        Me.Label123.Text = "("
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(10, 16)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(48, 13)
        Me.Label89.TabIndex = 70
        Me.Label89.Text = "PUNTO:"
        '
        'EtiquetaP1_P1
        '
        Me.EtiquetaP1_P1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiquetaP1_P1.Location = New System.Drawing.Point(84, 11)
        Me.EtiquetaP1_P1.Name = "EtiquetaP1_P1"
        Me.EtiquetaP1_P1.Size = New System.Drawing.Size(27, 22)
        Me.EtiquetaP1_P1.TabIndex = 69
        Me.EtiquetaP1_P1.Text = "P"
        Me.EtiquetaP1_P1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.Location = New System.Drawing.Point(363, 14)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(13, 16)
        Me.Label95.TabIndex = 68
        Me.Label95.Text = ")"
        '
        'ZP1_P1
        '
        Me.ZP1_P1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZP1_P1.Location = New System.Drawing.Point(300, 11)
        Me.ZP1_P1.Name = "ZP1_P1"
        Me.ZP1_P1.Size = New System.Drawing.Size(56, 22)
        Me.ZP1_P1.TabIndex = 13
        Me.ZP1_P1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.Location = New System.Drawing.Point(285, 10)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(16, 24)
        Me.Label108.TabIndex = 66
        Me.Label108.Text = ","
        '
        'YP1_P1
        '
        Me.YP1_P1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YP1_P1.Location = New System.Drawing.Point(224, 12)
        Me.YP1_P1.Name = "YP1_P1"
        Me.YP1_P1.Size = New System.Drawing.Size(56, 22)
        Me.YP1_P1.TabIndex = 12
        Me.YP1_P1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.Location = New System.Drawing.Point(206, 9)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(16, 24)
        Me.Label109.TabIndex = 64
        Me.Label109.Text = ","
        '
        'XP1_P1
        '
        Me.XP1_P1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XP1_P1.Location = New System.Drawing.Point(148, 12)
        Me.XP1_P1.Name = "XP1_P1"
        Me.XP1_P1.Size = New System.Drawing.Size(55, 22)
        Me.XP1_P1.TabIndex = 11
        Me.XP1_P1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.Location = New System.Drawing.Point(127, 13)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(13, 16)
        Me.Label110.TabIndex = 62
        Me.Label110.Text = "("
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.GroupBox22)
        Me.TabPage9.Controls.Add(Me.GroupBox18)
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(429, 445)
        Me.TabPage9.TabIndex = 8
        Me.TabPage9.Text = "PLANO-2"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.AgregaLugar_P2)
        Me.GroupBox22.Controls.Add(Me.OpcionUtilizarYZ_P2)
        Me.GroupBox22.Controls.Add(Me.OpcionUtilizarXZ_P2)
        Me.GroupBox22.Controls.Add(Me.OpcionUtilizarXY_P2)
        Me.GroupBox22.Controls.Add(Me.Zfin_P2)
        Me.GroupBox22.Controls.Add(Me.Zini_P2)
        Me.GroupBox22.Controls.Add(Me.Label213)
        Me.GroupBox22.Controls.Add(Me.Yfin_P2)
        Me.GroupBox22.Controls.Add(Me.Yini_P2)
        Me.GroupBox22.Controls.Add(Me.Label214)
        Me.GroupBox22.Controls.Add(Me.NPuntosIntervalos_P2)
        Me.GroupBox22.Controls.Add(Me.Label215)
        Me.GroupBox22.Controls.Add(Me.Xfin_P2)
        Me.GroupBox22.Controls.Add(Me.Xini_P2)
        Me.GroupBox22.Controls.Add(Me.Label216)
        Me.GroupBox22.Controls.Add(Me.Label217)
        Me.GroupBox22.Location = New System.Drawing.Point(3, 316)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(423, 129)
        Me.GroupBox22.TabIndex = 3
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "DATOS GRAFICO"
        '
        'AgregaLugar_P2
        '
        Me.AgregaLugar_P2.Enabled = False
        Me.AgregaLugar_P2.Location = New System.Drawing.Point(331, 47)
        Me.AgregaLugar_P2.Name = "AgregaLugar_P2"
        Me.AgregaLugar_P2.Size = New System.Drawing.Size(77, 37)
        Me.AgregaLugar_P2.TabIndex = 11
        Me.AgregaLugar_P2.Text = "AGREGAR LUGAR"
        Me.AgregaLugar_P2.UseVisualStyleBackColor = True
        '
        'OpcionUtilizarYZ_P2
        '
        Me.OpcionUtilizarYZ_P2.AutoSize = True
        Me.OpcionUtilizarYZ_P2.Location = New System.Drawing.Point(11, 90)
        Me.OpcionUtilizarYZ_P2.Name = "OpcionUtilizarYZ_P2"
        Me.OpcionUtilizarYZ_P2.Size = New System.Drawing.Size(136, 17)
        Me.OpcionUtilizarYZ_P2.TabIndex = 41
        Me.OpcionUtilizarYZ_P2.Text = "USAR INTERVALO YZ"
        Me.OpcionUtilizarYZ_P2.UseVisualStyleBackColor = True
        '
        'OpcionUtilizarXZ_P2
        '
        Me.OpcionUtilizarXZ_P2.AutoSize = True
        Me.OpcionUtilizarXZ_P2.Location = New System.Drawing.Point(11, 67)
        Me.OpcionUtilizarXZ_P2.Name = "OpcionUtilizarXZ_P2"
        Me.OpcionUtilizarXZ_P2.Size = New System.Drawing.Size(136, 17)
        Me.OpcionUtilizarXZ_P2.TabIndex = 40
        Me.OpcionUtilizarXZ_P2.Text = "USAR INTERVALO XZ"
        Me.OpcionUtilizarXZ_P2.UseVisualStyleBackColor = True
        '
        'OpcionUtilizarXY_P2
        '
        Me.OpcionUtilizarXY_P2.AutoSize = True
        Me.OpcionUtilizarXY_P2.Checked = True
        Me.OpcionUtilizarXY_P2.Location = New System.Drawing.Point(11, 43)
        Me.OpcionUtilizarXY_P2.Name = "OpcionUtilizarXY_P2"
        Me.OpcionUtilizarXY_P2.Size = New System.Drawing.Size(136, 17)
        Me.OpcionUtilizarXY_P2.TabIndex = 39
        Me.OpcionUtilizarXY_P2.TabStop = True
        Me.OpcionUtilizarXY_P2.Text = "USAR INTERVALO XY"
        Me.OpcionUtilizarXY_P2.UseVisualStyleBackColor = True
        '
        'Zfin_P2
        '
        Me.Zfin_P2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Zfin_P2.Location = New System.Drawing.Point(267, 64)
        Me.Zfin_P2.Name = "Zfin_P2"
        Me.Zfin_P2.Size = New System.Drawing.Size(40, 22)
        Me.Zfin_P2.TabIndex = 38
        Me.Zfin_P2.Text = "2"
        Me.Zfin_P2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Zini_P2
        '
        Me.Zini_P2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Zini_P2.Location = New System.Drawing.Point(171, 64)
        Me.Zini_P2.Name = "Zini_P2"
        Me.Zini_P2.Size = New System.Drawing.Size(40, 22)
        Me.Zini_P2.TabIndex = 37
        Me.Zini_P2.Text = "-2"
        Me.Zini_P2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label213
        '
        Me.Label213.AutoSize = True
        Me.Label213.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label213.Location = New System.Drawing.Point(215, 60)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(56, 24)
        Me.Label213.TabIndex = 36
        Me.Label213.Text = "≤ z ≤"
        '
        'Yfin_P2
        '
        Me.Yfin_P2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Yfin_P2.Location = New System.Drawing.Point(267, 40)
        Me.Yfin_P2.Name = "Yfin_P2"
        Me.Yfin_P2.Size = New System.Drawing.Size(40, 22)
        Me.Yfin_P2.TabIndex = 35
        Me.Yfin_P2.Text = "2"
        Me.Yfin_P2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Yini_P2
        '
        Me.Yini_P2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Yini_P2.Location = New System.Drawing.Point(171, 40)
        Me.Yini_P2.Name = "Yini_P2"
        Me.Yini_P2.Size = New System.Drawing.Size(40, 22)
        Me.Yini_P2.TabIndex = 34
        Me.Yini_P2.Text = "-2"
        Me.Yini_P2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label214
        '
        Me.Label214.AutoSize = True
        Me.Label214.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label214.Location = New System.Drawing.Point(215, 36)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(56, 24)
        Me.Label214.TabIndex = 33
        Me.Label214.Text = "≤ y ≤"
        '
        'NPuntosIntervalos_P2
        '
        Me.NPuntosIntervalos_P2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NPuntosIntervalos_P2.Location = New System.Drawing.Point(171, 95)
        Me.NPuntosIntervalos_P2.Name = "NPuntosIntervalos_P2"
        Me.NPuntosIntervalos_P2.Size = New System.Drawing.Size(40, 22)
        Me.NPuntosIntervalos_P2.TabIndex = 32
        Me.NPuntosIntervalos_P2.Text = "5"
        Me.NPuntosIntervalos_P2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label215
        '
        Me.Label215.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label215.Location = New System.Drawing.Point(213, 92)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(108, 40)
        Me.Label215.TabIndex = 31
        Me.Label215.Text = "PUNTOS POR INTERVALO"
        '
        'Xfin_P2
        '
        Me.Xfin_P2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Xfin_P2.Location = New System.Drawing.Point(267, 16)
        Me.Xfin_P2.Name = "Xfin_P2"
        Me.Xfin_P2.Size = New System.Drawing.Size(40, 22)
        Me.Xfin_P2.TabIndex = 29
        Me.Xfin_P2.Text = "2"
        Me.Xfin_P2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Xini_P2
        '
        Me.Xini_P2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Xini_P2.Location = New System.Drawing.Point(171, 16)
        Me.Xini_P2.Name = "Xini_P2"
        Me.Xini_P2.Size = New System.Drawing.Size(40, 22)
        Me.Xini_P2.TabIndex = 28
        Me.Xini_P2.Text = "-2"
        Me.Xini_P2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label216
        '
        Me.Label216.AutoSize = True
        Me.Label216.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label216.Location = New System.Drawing.Point(215, 12)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(57, 24)
        Me.Label216.TabIndex = 27
        Me.Label216.Text = "≤ x ≤"
        '
        'Label217
        '
        Me.Label217.AutoSize = True
        Me.Label217.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label217.Location = New System.Drawing.Point(6, 19)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(161, 16)
        Me.Label217.TabIndex = 26
        Me.Label217.Text = "EVALUAR PLANO EN:"
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.Label190)
        Me.GroupBox18.Controls.Add(Me.Label188)
        Me.GroupBox18.Controls.Add(Me.Label180)
        Me.GroupBox18.Controls.Add(Me.EtiquetaPlano_P2)
        Me.GroupBox18.Controls.Add(Me.Label189)
        Me.GroupBox18.Controls.Add(Me.Label181)
        Me.GroupBox18.Controls.Add(Me.Label182)
        Me.GroupBox18.Controls.Add(Me.Label183)
        Me.GroupBox18.Controls.Add(Me.Label184)
        Me.GroupBox18.Controls.Add(Me.Label185)
        Me.GroupBox18.Controls.Add(Me.Label186)
        Me.GroupBox18.Controls.Add(Me.D_P2)
        Me.GroupBox18.Controls.Add(Me.C_P2)
        Me.GroupBox18.Controls.Add(Me.B_P2)
        Me.GroupBox18.Controls.Add(Me.A_P2)
        Me.GroupBox18.Controls.Add(Me.Label187)
        Me.GroupBox18.Controls.Add(Me.Label219)
        Me.GroupBox18.Controls.Add(Me.DistanciaPuntoPlano)
        Me.GroupBox18.Controls.Add(Me.EtiquetaPunto_P2)
        Me.GroupBox18.Controls.Add(Me.Label220)
        Me.GroupBox18.Controls.Add(Me.ZP_P2)
        Me.GroupBox18.Controls.Add(Me.Label221)
        Me.GroupBox18.Controls.Add(Me.YP_P2)
        Me.GroupBox18.Controls.Add(Me.Label222)
        Me.GroupBox18.Controls.Add(Me.XP_P2)
        Me.GroupBox18.Controls.Add(Me.Label223)
        Me.GroupBox18.Controls.Add(Me.CalculaDistanciaPuntoPlano)
        Me.GroupBox18.Controls.Add(Me.Label178)
        Me.GroupBox18.Controls.Add(Me.Label179)
        Me.GroupBox18.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(423, 311)
        Me.GroupBox18.TabIndex = 2
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "DATOS NUMERICOS"
        '
        'Label190
        '
        Me.Label190.AutoSize = True
        Me.Label190.Location = New System.Drawing.Point(161, 236)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(63, 13)
        Me.Label190.TabIndex = 109
        Me.Label190.Text = "UNIDADES"
        '
        'Label188
        '
        Me.Label188.AutoSize = True
        Me.Label188.Location = New System.Drawing.Point(15, 236)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(70, 13)
        Me.Label188.TabIndex = 108
        Me.Label188.Text = "DISTANCIA="
        '
        'Label180
        '
        Me.Label180.AutoSize = True
        Me.Label180.Location = New System.Drawing.Point(305, 92)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(15, 13)
        Me.Label180.TabIndex = 107
        Me.Label180.Text = "D"
        '
        'EtiquetaPlano_P2
        '
        Me.EtiquetaPlano_P2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiquetaPlano_P2.Location = New System.Drawing.Point(58, 35)
        Me.EtiquetaPlano_P2.Name = "EtiquetaPlano_P2"
        Me.EtiquetaPlano_P2.Size = New System.Drawing.Size(39, 22)
        Me.EtiquetaPlano_P2.TabIndex = 9
        Me.EtiquetaPlano_P2.Text = "PL1"
        Me.EtiquetaPlano_P2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label189
        '
        Me.Label189.AutoSize = True
        Me.Label189.Location = New System.Drawing.Point(12, 41)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(46, 13)
        Me.Label189.TabIndex = 60
        Me.Label189.Text = "PLANO:"
        '
        'Label181
        '
        Me.Label181.AutoSize = True
        Me.Label181.Location = New System.Drawing.Point(209, 92)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(14, 13)
        Me.Label181.TabIndex = 106
        Me.Label181.Text = "C"
        '
        'Label182
        '
        Me.Label182.AutoSize = True
        Me.Label182.Location = New System.Drawing.Point(114, 91)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(14, 13)
        Me.Label182.TabIndex = 105
        Me.Label182.Text = "B"
        '
        'Label183
        '
        Me.Label183.AutoSize = True
        Me.Label183.Location = New System.Drawing.Point(26, 91)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(14, 13)
        Me.Label183.TabIndex = 104
        Me.Label183.Text = "A"
        '
        'Label184
        '
        Me.Label184.AutoSize = True
        Me.Label184.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label184.Location = New System.Drawing.Point(344, 68)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(39, 24)
        Me.Label184.TabIndex = 103
        Me.Label184.Text = "= 0"
        '
        'Label185
        '
        Me.Label185.AutoSize = True
        Me.Label185.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label185.Location = New System.Drawing.Point(248, 66)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(38, 24)
        Me.Label185.TabIndex = 102
        Me.Label185.Text = "z +"
        '
        'Label186
        '
        Me.Label186.AutoSize = True
        Me.Label186.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label186.Location = New System.Drawing.Point(58, 66)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(39, 24)
        Me.Label186.TabIndex = 101
        Me.Label186.Text = "x +"
        '
        'D_P2
        '
        Me.D_P2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D_P2.Location = New System.Drawing.Point(292, 68)
        Me.D_P2.Name = "D_P2"
        Me.D_P2.Size = New System.Drawing.Size(40, 22)
        Me.D_P2.TabIndex = 4
        Me.D_P2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'C_P2
        '
        Me.C_P2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C_P2.Location = New System.Drawing.Point(197, 68)
        Me.C_P2.Name = "C_P2"
        Me.C_P2.Size = New System.Drawing.Size(40, 22)
        Me.C_P2.TabIndex = 3
        Me.C_P2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'B_P2
        '
        Me.B_P2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_P2.Location = New System.Drawing.Point(101, 66)
        Me.B_P2.Name = "B_P2"
        Me.B_P2.Size = New System.Drawing.Size(40, 22)
        Me.B_P2.TabIndex = 2
        Me.B_P2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'A_P2
        '
        Me.A_P2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_P2.Location = New System.Drawing.Point(12, 67)
        Me.A_P2.Name = "A_P2"
        Me.A_P2.Size = New System.Drawing.Size(40, 22)
        Me.A_P2.TabIndex = 1
        Me.A_P2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label187
        '
        Me.Label187.AutoSize = True
        Me.Label187.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label187.Location = New System.Drawing.Point(151, 67)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(38, 24)
        Me.Label187.TabIndex = 98
        Me.Label187.Text = "y +"
        '
        'Label219
        '
        Me.Label219.AutoSize = True
        Me.Label219.Location = New System.Drawing.Point(9, 124)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(48, 13)
        Me.Label219.TabIndex = 95
        Me.Label219.Text = "PUNTO:"
        '
        'DistanciaPuntoPlano
        '
        Me.DistanciaPuntoPlano.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DistanciaPuntoPlano.Location = New System.Drawing.Point(91, 231)
        Me.DistanciaPuntoPlano.Name = "DistanciaPuntoPlano"
        Me.DistanciaPuntoPlano.Size = New System.Drawing.Size(64, 22)
        Me.DistanciaPuntoPlano.TabIndex = 25
        Me.DistanciaPuntoPlano.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EtiquetaPunto_P2
        '
        Me.EtiquetaPunto_P2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiquetaPunto_P2.Location = New System.Drawing.Point(58, 115)
        Me.EtiquetaPunto_P2.Name = "EtiquetaPunto_P2"
        Me.EtiquetaPunto_P2.Size = New System.Drawing.Size(37, 22)
        Me.EtiquetaPunto_P2.TabIndex = 10
        Me.EtiquetaPunto_P2.Text = "A"
        Me.EtiquetaPunto_P2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label220
        '
        Me.Label220.AutoSize = True
        Me.Label220.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label220.Location = New System.Drawing.Point(249, 148)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(13, 16)
        Me.Label220.TabIndex = 93
        Me.Label220.Text = ")"
        '
        'ZP_P2
        '
        Me.ZP_P2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZP_P2.Location = New System.Drawing.Point(186, 145)
        Me.ZP_P2.Name = "ZP_P2"
        Me.ZP_P2.Size = New System.Drawing.Size(56, 22)
        Me.ZP_P2.TabIndex = 7
        Me.ZP_P2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label221
        '
        Me.Label221.AutoSize = True
        Me.Label221.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label221.Location = New System.Drawing.Point(171, 144)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(16, 24)
        Me.Label221.TabIndex = 91
        Me.Label221.Text = ","
        '
        'YP_P2
        '
        Me.YP_P2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YP_P2.Location = New System.Drawing.Point(110, 146)
        Me.YP_P2.Name = "YP_P2"
        Me.YP_P2.Size = New System.Drawing.Size(56, 22)
        Me.YP_P2.TabIndex = 6
        Me.YP_P2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label222
        '
        Me.Label222.AutoSize = True
        Me.Label222.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label222.Location = New System.Drawing.Point(92, 143)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(16, 24)
        Me.Label222.TabIndex = 89
        Me.Label222.Text = ","
        '
        'XP_P2
        '
        Me.XP_P2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XP_P2.Location = New System.Drawing.Point(34, 146)
        Me.XP_P2.Name = "XP_P2"
        Me.XP_P2.Size = New System.Drawing.Size(55, 22)
        Me.XP_P2.TabIndex = 5
        Me.XP_P2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label223
        '
        Me.Label223.AutoSize = True
        Me.Label223.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label223.Location = New System.Drawing.Point(13, 147)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(13, 16)
        Me.Label223.TabIndex = 87
        Me.Label223.Text = "("
        '
        'CalculaDistanciaPuntoPlano
        '
        Me.CalculaDistanciaPuntoPlano.Location = New System.Drawing.Point(13, 193)
        Me.CalculaDistanciaPuntoPlano.Name = "CalculaDistanciaPuntoPlano"
        Me.CalculaDistanciaPuntoPlano.Size = New System.Drawing.Size(76, 25)
        Me.CalculaDistanciaPuntoPlano.TabIndex = 8
        Me.CalculaDistanciaPuntoPlano.Text = "CALCULAR"
        Me.CalculaDistanciaPuntoPlano.UseVisualStyleBackColor = True
        '
        'Label178
        '
        Me.Label178.AutoSize = True
        Me.Label178.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label178.Location = New System.Drawing.Point(5, 16)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(290, 16)
        Me.Label178.TabIndex = 1
        Me.Label178.Text = "DISTANCIA DE UN PUNTO A UN PLANO"
        '
        'Label179
        '
        Me.Label179.AutoSize = True
        Me.Label179.Location = New System.Drawing.Point(17, 28)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(0, 13)
        Me.Label179.TabIndex = 0
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.GroupBox20)
        Me.TabPage10.Controls.Add(Me.GroupBox19)
        Me.TabPage10.Location = New System.Drawing.Point(4, 22)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Size = New System.Drawing.Size(429, 445)
        Me.TabPage10.TabIndex = 9
        Me.TabPage10.Text = "PLANO-3"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.AgregarLugares_P3)
        Me.GroupBox20.Controls.Add(Me.OpcionUtilizarYZ_P3)
        Me.GroupBox20.Controls.Add(Me.OpcionUtilizarXZ_P3)
        Me.GroupBox20.Controls.Add(Me.OpcionUtilizarXY_P3)
        Me.GroupBox20.Controls.Add(Me.Zfin_P3)
        Me.GroupBox20.Controls.Add(Me.Zini_P3)
        Me.GroupBox20.Controls.Add(Me.Label192)
        Me.GroupBox20.Controls.Add(Me.Yfin_P3)
        Me.GroupBox20.Controls.Add(Me.Yini_P3)
        Me.GroupBox20.Controls.Add(Me.Label225)
        Me.GroupBox20.Controls.Add(Me.Npuntos_P3)
        Me.GroupBox20.Controls.Add(Me.Label226)
        Me.GroupBox20.Controls.Add(Me.Xfin_P3)
        Me.GroupBox20.Controls.Add(Me.Xini_P3)
        Me.GroupBox20.Controls.Add(Me.Label227)
        Me.GroupBox20.Controls.Add(Me.Label228)
        Me.GroupBox20.Location = New System.Drawing.Point(2, 315)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(426, 129)
        Me.GroupBox20.TabIndex = 4
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "DATOS GRAFICO"
        '
        'AgregarLugares_P3
        '
        Me.AgregarLugares_P3.Enabled = False
        Me.AgregarLugares_P3.Location = New System.Drawing.Point(331, 47)
        Me.AgregarLugares_P3.Name = "AgregarLugares_P3"
        Me.AgregarLugares_P3.Size = New System.Drawing.Size(77, 37)
        Me.AgregarLugares_P3.TabIndex = 12
        Me.AgregarLugares_P3.Text = "AGREGAR LUGAR"
        Me.AgregarLugares_P3.UseVisualStyleBackColor = True
        '
        'OpcionUtilizarYZ_P3
        '
        Me.OpcionUtilizarYZ_P3.AutoSize = True
        Me.OpcionUtilizarYZ_P3.Location = New System.Drawing.Point(11, 90)
        Me.OpcionUtilizarYZ_P3.Name = "OpcionUtilizarYZ_P3"
        Me.OpcionUtilizarYZ_P3.Size = New System.Drawing.Size(136, 17)
        Me.OpcionUtilizarYZ_P3.TabIndex = 41
        Me.OpcionUtilizarYZ_P3.Text = "USAR INTERVALO YZ"
        Me.OpcionUtilizarYZ_P3.UseVisualStyleBackColor = True
        '
        'OpcionUtilizarXZ_P3
        '
        Me.OpcionUtilizarXZ_P3.AutoSize = True
        Me.OpcionUtilizarXZ_P3.Location = New System.Drawing.Point(11, 67)
        Me.OpcionUtilizarXZ_P3.Name = "OpcionUtilizarXZ_P3"
        Me.OpcionUtilizarXZ_P3.Size = New System.Drawing.Size(136, 17)
        Me.OpcionUtilizarXZ_P3.TabIndex = 40
        Me.OpcionUtilizarXZ_P3.Text = "USAR INTERVALO XZ"
        Me.OpcionUtilizarXZ_P3.UseVisualStyleBackColor = True
        '
        'OpcionUtilizarXY_P3
        '
        Me.OpcionUtilizarXY_P3.AutoSize = True
        Me.OpcionUtilizarXY_P3.Checked = True
        Me.OpcionUtilizarXY_P3.Location = New System.Drawing.Point(11, 43)
        Me.OpcionUtilizarXY_P3.Name = "OpcionUtilizarXY_P3"
        Me.OpcionUtilizarXY_P3.Size = New System.Drawing.Size(136, 17)
        Me.OpcionUtilizarXY_P3.TabIndex = 39
        Me.OpcionUtilizarXY_P3.TabStop = True
        Me.OpcionUtilizarXY_P3.Text = "USAR INTERVALO XY"
        Me.OpcionUtilizarXY_P3.UseVisualStyleBackColor = True
        '
        'Zfin_P3
        '
        Me.Zfin_P3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Zfin_P3.Location = New System.Drawing.Point(267, 64)
        Me.Zfin_P3.Name = "Zfin_P3"
        Me.Zfin_P3.Size = New System.Drawing.Size(40, 22)
        Me.Zfin_P3.TabIndex = 38
        Me.Zfin_P3.Text = "2"
        Me.Zfin_P3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Zini_P3
        '
        Me.Zini_P3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Zini_P3.Location = New System.Drawing.Point(171, 64)
        Me.Zini_P3.Name = "Zini_P3"
        Me.Zini_P3.Size = New System.Drawing.Size(40, 22)
        Me.Zini_P3.TabIndex = 37
        Me.Zini_P3.Text = "-2"
        Me.Zini_P3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label192
        '
        Me.Label192.AutoSize = True
        Me.Label192.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label192.Location = New System.Drawing.Point(215, 60)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(56, 24)
        Me.Label192.TabIndex = 36
        Me.Label192.Text = "≤ z ≤"
        '
        'Yfin_P3
        '
        Me.Yfin_P3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Yfin_P3.Location = New System.Drawing.Point(267, 40)
        Me.Yfin_P3.Name = "Yfin_P3"
        Me.Yfin_P3.Size = New System.Drawing.Size(40, 22)
        Me.Yfin_P3.TabIndex = 35
        Me.Yfin_P3.Text = "2"
        Me.Yfin_P3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Yini_P3
        '
        Me.Yini_P3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Yini_P3.Location = New System.Drawing.Point(171, 40)
        Me.Yini_P3.Name = "Yini_P3"
        Me.Yini_P3.Size = New System.Drawing.Size(40, 22)
        Me.Yini_P3.TabIndex = 34
        Me.Yini_P3.Text = "-2"
        Me.Yini_P3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label225
        '
        Me.Label225.AutoSize = True
        Me.Label225.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label225.Location = New System.Drawing.Point(215, 36)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(56, 24)
        Me.Label225.TabIndex = 33
        Me.Label225.Text = "≤ y ≤"
        '
        'Npuntos_P3
        '
        Me.Npuntos_P3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Npuntos_P3.Location = New System.Drawing.Point(171, 95)
        Me.Npuntos_P3.Name = "Npuntos_P3"
        Me.Npuntos_P3.Size = New System.Drawing.Size(40, 22)
        Me.Npuntos_P3.TabIndex = 32
        Me.Npuntos_P3.Text = "5"
        Me.Npuntos_P3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label226
        '
        Me.Label226.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label226.Location = New System.Drawing.Point(213, 92)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(108, 40)
        Me.Label226.TabIndex = 31
        Me.Label226.Text = "PUNTOS POR INTERVALO"
        '
        'Xfin_P3
        '
        Me.Xfin_P3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Xfin_P3.Location = New System.Drawing.Point(267, 16)
        Me.Xfin_P3.Name = "Xfin_P3"
        Me.Xfin_P3.Size = New System.Drawing.Size(40, 22)
        Me.Xfin_P3.TabIndex = 29
        Me.Xfin_P3.Text = "2"
        Me.Xfin_P3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Xini_P3
        '
        Me.Xini_P3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Xini_P3.Location = New System.Drawing.Point(171, 16)
        Me.Xini_P3.Name = "Xini_P3"
        Me.Xini_P3.Size = New System.Drawing.Size(40, 22)
        Me.Xini_P3.TabIndex = 28
        Me.Xini_P3.Text = "-2"
        Me.Xini_P3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label227
        '
        Me.Label227.AutoSize = True
        Me.Label227.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label227.Location = New System.Drawing.Point(215, 12)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(57, 24)
        Me.Label227.TabIndex = 27
        Me.Label227.Text = "≤ x ≤"
        '
        'Label228
        '
        Me.Label228.AutoSize = True
        Me.Label228.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label228.Location = New System.Drawing.Point(6, 19)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(161, 16)
        Me.Label228.TabIndex = 26
        Me.Label228.Text = "EVALUAR PLANO EN:"
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.Comentario_P3)
        Me.GroupBox19.Controls.Add(Me.EtiquetaRecta_P3)
        Me.GroupBox19.Controls.Add(Me.VdZ_P3)
        Me.GroupBox19.Controls.Add(Me.VdY_P3)
        Me.GroupBox19.Controls.Add(Me.VdX_P3)
        Me.GroupBox19.Controls.Add(Me.Label191)
        Me.GroupBox19.Controls.Add(Me.Label209)
        Me.GroupBox19.Controls.Add(Me.Label210)
        Me.GroupBox19.Controls.Add(Me.PcZ_P3)
        Me.GroupBox19.Controls.Add(Me.PcY_P3)
        Me.GroupBox19.Controls.Add(Me.PcX_P3)
        Me.GroupBox19.Controls.Add(Me.Label211)
        Me.GroupBox19.Controls.Add(Me.Label212)
        Me.GroupBox19.Controls.Add(Me.Label218)
        Me.GroupBox19.Controls.Add(Me.Label224)
        Me.GroupBox19.Controls.Add(Me.Label193)
        Me.GroupBox19.Controls.Add(Me.EtiquetaPlano_P3)
        Me.GroupBox19.Controls.Add(Me.Label194)
        Me.GroupBox19.Controls.Add(Me.Label195)
        Me.GroupBox19.Controls.Add(Me.Label196)
        Me.GroupBox19.Controls.Add(Me.Label197)
        Me.GroupBox19.Controls.Add(Me.Label198)
        Me.GroupBox19.Controls.Add(Me.Label199)
        Me.GroupBox19.Controls.Add(Me.Label200)
        Me.GroupBox19.Controls.Add(Me.D_P3)
        Me.GroupBox19.Controls.Add(Me.C_P3)
        Me.GroupBox19.Controls.Add(Me.B_P3)
        Me.GroupBox19.Controls.Add(Me.A_P3)
        Me.GroupBox19.Controls.Add(Me.Label201)
        Me.GroupBox19.Controls.Add(Me.Label202)
        Me.GroupBox19.Controls.Add(Me.EtiquetaPI_P3)
        Me.GroupBox19.Controls.Add(Me.Label203)
        Me.GroupBox19.Controls.Add(Me.ZPI_P3)
        Me.GroupBox19.Controls.Add(Me.Label204)
        Me.GroupBox19.Controls.Add(Me.YPI_P3)
        Me.GroupBox19.Controls.Add(Me.Label205)
        Me.GroupBox19.Controls.Add(Me.XPI_P3)
        Me.GroupBox19.Controls.Add(Me.Label206)
        Me.GroupBox19.Controls.Add(Me.CalculaInterseccionRectaPlano)
        Me.GroupBox19.Controls.Add(Me.Label207)
        Me.GroupBox19.Controls.Add(Me.Label208)
        Me.GroupBox19.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(423, 311)
        Me.GroupBox19.TabIndex = 3
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "DATOS NUMERICOS"
        '
        'Comentario_P3
        '
        Me.Comentario_P3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Comentario_P3.Location = New System.Drawing.Point(157, 219)
        Me.Comentario_P3.Name = "Comentario_P3"
        Me.Comentario_P3.Size = New System.Drawing.Size(241, 31)
        Me.Comentario_P3.TabIndex = 123
        Me.Comentario_P3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiquetaRecta_P3
        '
        Me.EtiquetaRecta_P3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiquetaRecta_P3.Location = New System.Drawing.Point(57, 137)
        Me.EtiquetaRecta_P3.Name = "EtiquetaRecta_P3"
        Me.EtiquetaRecta_P3.Size = New System.Drawing.Size(27, 22)
        Me.EtiquetaRecta_P3.TabIndex = 122
        Me.EtiquetaRecta_P3.Text = "L1"
        Me.EtiquetaRecta_P3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VdZ_P3
        '
        Me.VdZ_P3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VdZ_P3.Location = New System.Drawing.Point(359, 164)
        Me.VdZ_P3.Name = "VdZ_P3"
        Me.VdZ_P3.Size = New System.Drawing.Size(40, 22)
        Me.VdZ_P3.TabIndex = 10
        Me.VdZ_P3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VdY_P3
        '
        Me.VdY_P3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VdY_P3.Location = New System.Drawing.Point(308, 165)
        Me.VdY_P3.Name = "VdY_P3"
        Me.VdY_P3.Size = New System.Drawing.Size(40, 22)
        Me.VdY_P3.TabIndex = 9
        Me.VdY_P3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VdX_P3
        '
        Me.VdX_P3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VdX_P3.Location = New System.Drawing.Point(258, 165)
        Me.VdX_P3.Name = "VdX_P3"
        Me.VdX_P3.Size = New System.Drawing.Size(40, 22)
        Me.VdX_P3.TabIndex = 8
        Me.VdX_P3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label191
        '
        Me.Label191.AutoSize = True
        Me.Label191.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label191.Location = New System.Drawing.Point(295, 166)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(16, 24)
        Me.Label191.TabIndex = 117
        Me.Label191.Text = ","
        '
        'Label209
        '
        Me.Label209.AutoSize = True
        Me.Label209.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label209.Location = New System.Drawing.Point(346, 166)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(16, 24)
        Me.Label209.TabIndex = 119
        Me.Label209.Text = ","
        '
        'Label210
        '
        Me.Label210.AutoSize = True
        Me.Label210.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label210.Location = New System.Drawing.Point(399, 165)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(16, 16)
        Me.Label210.TabIndex = 121
        Me.Label210.Text = ">"
        '
        'PcZ_P3
        '
        Me.PcZ_P3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PcZ_P3.Location = New System.Drawing.Point(168, 165)
        Me.PcZ_P3.Name = "PcZ_P3"
        Me.PcZ_P3.Size = New System.Drawing.Size(40, 22)
        Me.PcZ_P3.TabIndex = 7
        Me.PcZ_P3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PcY_P3
        '
        Me.PcY_P3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PcY_P3.Location = New System.Drawing.Point(115, 165)
        Me.PcY_P3.Name = "PcY_P3"
        Me.PcY_P3.Size = New System.Drawing.Size(40, 22)
        Me.PcY_P3.TabIndex = 6
        Me.PcY_P3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PcX_P3
        '
        Me.PcX_P3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PcX_P3.Location = New System.Drawing.Point(65, 165)
        Me.PcX_P3.Name = "PcX_P3"
        Me.PcX_P3.Size = New System.Drawing.Size(40, 22)
        Me.PcX_P3.TabIndex = 5
        Me.PcX_P3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label211
        '
        Me.Label211.AutoSize = True
        Me.Label211.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label211.Location = New System.Drawing.Point(-5, 168)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(74, 16)
        Me.Label211.TabIndex = 109
        Me.Label211.Text = "<x,y,z>= <"
        '
        'Label212
        '
        Me.Label212.AutoSize = True
        Me.Label212.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label212.Location = New System.Drawing.Point(102, 164)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(16, 24)
        Me.Label212.TabIndex = 111
        Me.Label212.Text = ","
        '
        'Label218
        '
        Me.Label218.AutoSize = True
        Me.Label218.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label218.Location = New System.Drawing.Point(153, 164)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(16, 24)
        Me.Label218.TabIndex = 113
        Me.Label218.Text = ","
        '
        'Label224
        '
        Me.Label224.AutoSize = True
        Me.Label224.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label224.Location = New System.Drawing.Point(208, 167)
        Me.Label224.Name = "Label224"
        Me.Label224.Size = New System.Drawing.Size(52, 16)
        Me.Label224.TabIndex = 115
        Me.Label224.Text = "> + t  <"
        '
        'Label193
        '
        Me.Label193.AutoSize = True
        Me.Label193.Location = New System.Drawing.Point(304, 113)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(15, 13)
        Me.Label193.TabIndex = 107
        Me.Label193.Text = "D"
        '
        'EtiquetaPlano_P3
        '
        Me.EtiquetaPlano_P3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiquetaPlano_P3.Location = New System.Drawing.Point(57, 56)
        Me.EtiquetaPlano_P3.Name = "EtiquetaPlano_P3"
        Me.EtiquetaPlano_P3.Size = New System.Drawing.Size(39, 22)
        Me.EtiquetaPlano_P3.TabIndex = 59
        Me.EtiquetaPlano_P3.Text = "PL1"
        Me.EtiquetaPlano_P3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label194
        '
        Me.Label194.AutoSize = True
    End Sub

End Class
