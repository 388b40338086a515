Partial Class Principal
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        '
        'AgregaLugaresR3
        '
        Me.AgregaLugaresR3.Enabled = False
        Me.AgregaLugaresR3.Location = New System.Drawing.Point(273, 258)
        Me.AgregaLugaresR3.Name = "AgregaLugaresR3"
        Me.AgregaLugaresR3.Size = New System.Drawing.Size(122, 54)
        Me.AgregaLugaresR3.TabIndex = 13
        Me.AgregaLugaresR3.Text = "AGREGAR LUGARES RELACIONADOS"
        Me.AgregaLugaresR3.UseVisualStyleBackColor = True
        '
        'Label83
        '
        Me.Label83.Location = New System.Drawing.Point(182, 196)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(78, 16)
        Me.Label83.TabIndex = 93
        Me.Label83.Text = "UNIDADES"
        '
        'DisPL
        '
        Me.DisPL.Enabled = False
        Me.DisPL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DisPL.Location = New System.Drawing.Point(120, 190)
        Me.DisPL.Name = "DisPL"
        Me.DisPL.Size = New System.Drawing.Size(56, 22)
        Me.DisPL.TabIndex = 92
        Me.DisPL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label91
        '
        Me.Label91.Location = New System.Drawing.Point(117, 174)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(278, 13)
        Me.Label91.TabIndex = 80
        Me.Label91.Text = "DISTANCIA MÍNIMA ENTRE EL PUNTO Y LA RECTA:"
        '
        'EtiquetaRectaR3
        '
        Me.EtiquetaRectaR3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiquetaRectaR3.Location = New System.Drawing.Point(9, 86)
        Me.EtiquetaRectaR3.Name = "EtiquetaRectaR3"
        Me.EtiquetaRectaR3.Size = New System.Drawing.Size(27, 22)
        Me.EtiquetaRectaR3.TabIndex = 12
        Me.EtiquetaRectaR3.Text = "L"
        Me.EtiquetaRectaR3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VdZ_R3
        '
        Me.VdZ_R3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VdZ_R3.Location = New System.Drawing.Point(364, 107)
        Me.VdZ_R3.Name = "VdZ_R3"
        Me.VdZ_R3.Size = New System.Drawing.Size(40, 22)
        Me.VdZ_R3.TabIndex = 9
        Me.VdZ_R3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VdY_R3
        '
        Me.VdY_R3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VdY_R3.Location = New System.Drawing.Point(313, 108)
        Me.VdY_R3.Name = "VdY_R3"
        Me.VdY_R3.Size = New System.Drawing.Size(40, 22)
        Me.VdY_R3.TabIndex = 8
        Me.VdY_R3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VdX_R3
        '
        Me.VdX_R3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VdX_R3.Location = New System.Drawing.Point(263, 108)
        Me.VdX_R3.Name = "VdX_R3"
        Me.VdX_R3.Size = New System.Drawing.Size(40, 22)
        Me.VdX_R3.TabIndex = 7
        Me.VdX_R3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.Location = New System.Drawing.Point(300, 109)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(16, 24)
        Me.Label100.TabIndex = 59
        Me.Label100.Text = ","
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.Location = New System.Drawing.Point(351, 109)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(16, 24)
        Me.Label101.TabIndex = 61
        Me.Label101.Text = ","
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.Location = New System.Drawing.Point(404, 108)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(16, 16)
        Me.Label102.TabIndex = 63
        Me.Label102.Text = ">"
        '
        'PcZ_R3
        '
        Me.PcZ_R3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PcZ_R3.Location = New System.Drawing.Point(173, 108)
        Me.PcZ_R3.Name = "PcZ_R3"
        Me.PcZ_R3.Size = New System.Drawing.Size(40, 22)
        Me.PcZ_R3.TabIndex = 6
        Me.PcZ_R3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PcY_R3
        '
        Me.PcY_R3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PcY_R3.Location = New System.Drawing.Point(120, 108)
        Me.PcY_R3.Name = "PcY_R3"
        Me.PcY_R3.Size = New System.Drawing.Size(40, 22)
        Me.PcY_R3.TabIndex = 5
        Me.PcY_R3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PcX_R3
        '
        Me.PcX_R3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PcX_R3.Location = New System.Drawing.Point(70, 108)
        Me.PcX_R3.Name = "PcX_R3"
        Me.PcX_R3.Size = New System.Drawing.Size(40, 22)
        Me.PcX_R3.TabIndex = 4
        Me.PcX_R3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.Location = New System.Drawing.Point(-1, 111)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(74, 16)
        Me.Label103.TabIndex = 51
        Me.Label103.Text = "<x,y,z>= <"
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.Location = New System.Drawing.Point(107, 107)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(16, 24)
        Me.Label104.TabIndex = 53
        Me.Label104.Text = ","
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.Location = New System.Drawing.Point(158, 107)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(16, 24)
        Me.Label105.TabIndex = 55
        Me.Label105.Text = ","
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.Location = New System.Drawing.Point(213, 110)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(52, 16)
        Me.Label106.TabIndex = 57
        Me.Label106.Text = "> + t  <"
        '
        'Label107
        '
        Me.Label107.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.Location = New System.Drawing.Point(6, 18)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(400, 25)
        Me.Label107.TabIndex = 50
        Me.Label107.Text = "CALCULAR DISTANCIA DE UN PUNTO A UNA RECTA"
        '
        'CalculaDistPL
        '
        Me.CalculaDistPL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalculaDistPL.Location = New System.Drawing.Point(9, 175)
        Me.CalculaDistPL.Name = "CalculaDistPL"
        Me.CalculaDistPL.Size = New System.Drawing.Size(83, 37)
        Me.CalculaDistPL.TabIndex = 10
        Me.CalculaDistPL.Text = "CALCULAR"
        Me.CalculaDistPL.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.GroupBox5)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(429, 445)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "RECTA-4"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.AgregaLugaresR4)
        Me.GroupBox5.Controls.Add(Me.Comentario)
        Me.GroupBox5.Controls.Add(Me.Label81)
        Me.GroupBox5.Controls.Add(Me.DisL1L2)
        Me.GroupBox5.Controls.Add(Me.EtiquetaPI)
        Me.GroupBox5.Controls.Add(Me.Label73)
        Me.GroupBox5.Controls.Add(Me.Label74)
        Me.GroupBox5.Controls.Add(Me.Label75)
        Me.GroupBox5.Controls.Add(Me.Label77)
        Me.GroupBox5.Controls.Add(Me.PiZ_L1L2)
        Me.GroupBox5.Controls.Add(Me.Label78)
        Me.GroupBox5.Controls.Add(Me.PiY_L1L2)
        Me.GroupBox5.Controls.Add(Me.Label79)
        Me.GroupBox5.Controls.Add(Me.PiX_L1L2)
        Me.GroupBox5.Controls.Add(Me.Label80)
        Me.GroupBox5.Controls.Add(Me.Label72)
        Me.GroupBox5.Controls.Add(Me.Label71)
        Me.GroupBox5.Controls.Add(Me.EtiquetaRectaL2)
        Me.GroupBox5.Controls.Add(Me.VdZ_L2)
        Me.GroupBox5.Controls.Add(Me.VdY_L2)
        Me.GroupBox5.Controls.Add(Me.VdX_L2)
        Me.GroupBox5.Controls.Add(Me.Label20)
        Me.GroupBox5.Controls.Add(Me.Label21)
        Me.GroupBox5.Controls.Add(Me.Label41)
        Me.GroupBox5.Controls.Add(Me.PcZ_L2)
        Me.GroupBox5.Controls.Add(Me.PcY_L2)
        Me.GroupBox5.Controls.Add(Me.PcX_L2)
        Me.GroupBox5.Controls.Add(Me.Label42)
        Me.GroupBox5.Controls.Add(Me.Label58)
        Me.GroupBox5.Controls.Add(Me.Label69)
        Me.GroupBox5.Controls.Add(Me.Label70)
        Me.GroupBox5.Controls.Add(Me.EtiquetaRectaL1)
        Me.GroupBox5.Controls.Add(Me.VdZ_L1)
        Me.GroupBox5.Controls.Add(Me.VdY_L1)
        Me.GroupBox5.Controls.Add(Me.VdX_L1)
        Me.GroupBox5.Controls.Add(Me.Label12)
        Me.GroupBox5.Controls.Add(Me.Label13)
        Me.GroupBox5.Controls.Add(Me.Label14)
        Me.GroupBox5.Controls.Add(Me.PcZ_L1)
        Me.GroupBox5.Controls.Add(Me.PcY_L1)
        Me.GroupBox5.Controls.Add(Me.PcX_L1)
        Me.GroupBox5.Controls.Add(Me.Label15)
        Me.GroupBox5.Controls.Add(Me.Label16)
        Me.GroupBox5.Controls.Add(Me.Label17)
        Me.GroupBox5.Controls.Add(Me.Label19)
        Me.GroupBox5.Controls.Add(Me.Label76)
        Me.GroupBox5.Controls.Add(Me.CalculaPiDisL1L2)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(417, 420)
        Me.GroupBox5.TabIndex = 16
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "DATOS NUMERICOS"
        '
        'AgregaLugaresR4
        '
        Me.AgregaLugaresR4.Enabled = False
        Me.AgregaLugaresR4.Location = New System.Drawing.Point(282, 338)
        Me.AgregaLugaresR4.Name = "AgregaLugaresR4"
        Me.AgregaLugaresR4.Size = New System.Drawing.Size(122, 54)
        Me.AgregaLugaresR4.TabIndex = 16
        Me.AgregaLugaresR4.Text = "AGREGAR LUGARES RELACIONADOS"
        Me.AgregaLugaresR4.UseVisualStyleBackColor = True
        '
        'Comentario
        '
        Me.Comentario.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Comentario.Enabled = False
        Me.Comentario.Location = New System.Drawing.Point(111, 223)
        Me.Comentario.Name = "Comentario"
        Me.Comentario.Size = New System.Drawing.Size(300, 20)
        Me.Comentario.TabIndex = 94
        Me.Comentario.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label81
        '
        Me.Label81.Location = New System.Drawing.Point(175, 268)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(78, 16)
        Me.Label81.TabIndex = 93
        Me.Label81.Text = "UNIDADES"
        '
        'DisL1L2
        '
        Me.DisL1L2.Enabled = False
        Me.DisL1L2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DisL1L2.Location = New System.Drawing.Point(113, 262)
        Me.DisL1L2.Name = "DisL1L2"
        Me.DisL1L2.Size = New System.Drawing.Size(56, 22)
        Me.DisL1L2.TabIndex = 92
        Me.DisL1L2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EtiquetaPI
        '
        Me.EtiquetaPI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiquetaPI.Location = New System.Drawing.Point(112, 184)
        Me.EtiquetaPI.Name = "EtiquetaPI"
        Me.EtiquetaPI.Size = New System.Drawing.Size(35, 22)
        Me.EtiquetaPI.TabIndex = 91
        Me.EtiquetaPI.Text = "P"
        Me.EtiquetaPI.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(350, 206)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(17, 16)
        Me.Label73.TabIndex = 90
        Me.Label73.Text = "Z"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(274, 207)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(18, 16)
        Me.Label74.TabIndex = 89
        Me.Label74.Text = "Y"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.Location = New System.Drawing.Point(201, 207)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(17, 16)
        Me.Label75.TabIndex = 88
        Me.Label75.Text = "X"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(393, 184)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(13, 16)
        Me.Label77.TabIndex = 87
        Me.Label77.Text = ")"
        '
        'PiZ_L1L2
        '
        Me.PiZ_L1L2.Enabled = False
        Me.PiZ_L1L2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiZ_L1L2.Location = New System.Drawing.Point(331, 182)
        Me.PiZ_L1L2.Name = "PiZ_L1L2"
        Me.PiZ_L1L2.Size = New System.Drawing.Size(56, 22)
        Me.PiZ_L1L2.TabIndex = 86
        Me.PiZ_L1L2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(316, 181)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(16, 24)
        Me.Label78.TabIndex = 85
        Me.Label78.Text = ","
        '
        'PiY_L1L2
        '
        Me.PiY_L1L2.Enabled = False
        Me.PiY_L1L2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiY_L1L2.Location = New System.Drawing.Point(255, 183)
        Me.PiY_L1L2.Name = "PiY_L1L2"
        Me.PiY_L1L2.Size = New System.Drawing.Size(56, 22)
        Me.PiY_L1L2.TabIndex = 84
        Me.PiY_L1L2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(237, 180)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(16, 24)
        Me.Label79.TabIndex = 83
        Me.Label79.Text = ","
        '
        'PiX_L1L2
        '
        Me.PiX_L1L2.Enabled = False
        Me.PiX_L1L2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiX_L1L2.Location = New System.Drawing.Point(179, 183)
        Me.PiX_L1L2.Name = "PiX_L1L2"
        Me.PiX_L1L2.Size = New System.Drawing.Size(56, 22)
        Me.PiX_L1L2.TabIndex = 82
        Me.PiX_L1L2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(157, 185)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(13, 16)
        Me.Label80.TabIndex = 81
        Me.Label80.Text = "("
        '
        'Label72
        '
        Me.Label72.Location = New System.Drawing.Point(110, 246)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(226, 13)
        Me.Label72.TabIndex = 80
        Me.Label72.Text = "DISTANCIA MÍNIMA ENTRE LAS RECTAS:"
        '
        'Label71
        '
        Me.Label71.Location = New System.Drawing.Point(108, 165)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(160, 16)
        Me.Label71.TabIndex = 79
        Me.Label71.Text = "PUNTO DE INTERSECCION:"
        '
        'EtiquetaRectaL2
        '
        Me.EtiquetaRectaL2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiquetaRectaL2.Location = New System.Drawing.Point(11, 107)
        Me.EtiquetaRectaL2.Name = "EtiquetaRectaL2"
        Me.EtiquetaRectaL2.Size = New System.Drawing.Size(27, 22)
        Me.EtiquetaRectaL2.TabIndex = 15
        Me.EtiquetaRectaL2.Text = "L2:"
        Me.EtiquetaRectaL2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VdZ_L2
        '
        Me.VdZ_L2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VdZ_L2.Location = New System.Drawing.Point(365, 128)
        Me.VdZ_L2.Name = "VdZ_L2"
        Me.VdZ_L2.Size = New System.Drawing.Size(40, 22)
        Me.VdZ_L2.TabIndex = 12
        Me.VdZ_L2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VdY_L2
        '
        Me.VdY_L2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VdY_L2.Location = New System.Drawing.Point(314, 129)
        Me.VdY_L2.Name = "VdY_L2"
        Me.VdY_L2.Size = New System.Drawing.Size(40, 22)
        Me.VdY_L2.TabIndex = 11
        Me.VdY_L2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VdX_L2
        '
        Me.VdX_L2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VdX_L2.Location = New System.Drawing.Point(264, 129)
        Me.VdX_L2.Name = "VdX_L2"
        Me.VdX_L2.Size = New System.Drawing.Size(40, 22)
        Me.VdX_L2.TabIndex = 10
        Me.VdX_L2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(301, 130)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(16, 24)
        Me.Label20.TabIndex = 73
        Me.Label20.Text = ","
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(352, 130)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(16, 24)
        Me.Label21.TabIndex = 75
        Me.Label21.Text = ","
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(405, 129)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(16, 16)
        Me.Label41.TabIndex = 77
        Me.Label41.Text = ">"
        '
        'PcZ_L2
        '
        Me.PcZ_L2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PcZ_L2.Location = New System.Drawing.Point(175, 129)
        Me.PcZ_L2.Name = "PcZ_L2"
        Me.PcZ_L2.Size = New System.Drawing.Size(40, 22)
        Me.PcZ_L2.TabIndex = 9
        Me.PcZ_L2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PcY_L2
        '
        Me.PcY_L2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PcY_L2.Location = New System.Drawing.Point(122, 129)
        Me.PcY_L2.Name = "PcY_L2"
        Me.PcY_L2.Size = New System.Drawing.Size(40, 22)
        Me.PcY_L2.TabIndex = 8
        Me.PcY_L2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PcX_L2
        '
        Me.PcX_L2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PcX_L2.Location = New System.Drawing.Point(72, 129)
        Me.PcX_L2.Name = "PcX_L2"
        Me.PcX_L2.Size = New System.Drawing.Size(40, 22)
        Me.PcX_L2.TabIndex = 7
        Me.PcX_L2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(1, 132)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(74, 16)
        Me.Label42.TabIndex = 65
        Me.Label42.Text = "<x,y,z>= <"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(109, 128)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(16, 24)
        Me.Label58.TabIndex = 67
        Me.Label58.Text = ","
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(160, 128)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(16, 24)
        Me.Label69.TabIndex = 69
        Me.Label69.Text = ","
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(212, 131)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(56, 16)
        Me.Label70.TabIndex = 71
        Me.Label70.Text = "> + t2 <"
        '
        'EtiquetaRectaL1
        '
        Me.EtiquetaRectaL1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiquetaRectaL1.Location = New System.Drawing.Point(9, 59)
        Me.EtiquetaRectaL1.Name = "EtiquetaRectaL1"
        Me.EtiquetaRectaL1.Size = New System.Drawing.Size(27, 22)
        Me.EtiquetaRectaL1.TabIndex = 14
        Me.EtiquetaRectaL1.Text = "L1:"
        Me.EtiquetaRectaL1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VdZ_L1
        '
        Me.VdZ_L1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VdZ_L1.Location = New System.Drawing.Point(367, 80)
        Me.VdZ_L1.Name = "VdZ_L1"
        Me.VdZ_L1.Size = New System.Drawing.Size(40, 22)
        Me.VdZ_L1.TabIndex = 6
        Me.VdZ_L1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VdY_L1
        '
        Me.VdY_L1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VdY_L1.Location = New System.Drawing.Point(316, 81)
        Me.VdY_L1.Name = "VdY_L1"
        Me.VdY_L1.Size = New System.Drawing.Size(40, 22)
        Me.VdY_L1.TabIndex = 5
        Me.VdY_L1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VdX_L1
        '
        Me.VdX_L1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VdX_L1.Location = New System.Drawing.Point(266, 81)
        Me.VdX_L1.Name = "VdX_L1"
        Me.VdX_L1.Size = New System.Drawing.Size(40, 22)
        Me.VdX_L1.TabIndex = 4
        Me.VdX_L1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(303, 82)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(16, 24)
        Me.Label12.TabIndex = 59
        Me.Label12.Text = ","
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(354, 82)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(16, 24)
        Me.Label13.TabIndex = 61
        Me.Label13.Text = ","
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(406, 81)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(16, 16)
        Me.Label14.TabIndex = 63
        Me.Label14.Text = ">"
        '
        'PcZ_L1
        '
        Me.PcZ_L1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PcZ_L1.Location = New System.Drawing.Point(173, 81)
        Me.PcZ_L1.Name = "PcZ_L1"
        Me.PcZ_L1.Size = New System.Drawing.Size(40, 22)
        Me.PcZ_L1.TabIndex = 3
        Me.PcZ_L1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PcY_L1
        '
        Me.PcY_L1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PcY_L1.Location = New System.Drawing.Point(120, 81)
        Me.PcY_L1.Name = "PcY_L1"
        Me.PcY_L1.Size = New System.Drawing.Size(40, 22)
        Me.PcY_L1.TabIndex = 2
        Me.PcY_L1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PcX_L1
        '
        Me.PcX_L1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PcX_L1.Location = New System.Drawing.Point(70, 81)
        Me.PcX_L1.Name = "PcX_L1"
        Me.PcX_L1.Size = New System.Drawing.Size(40, 22)
        Me.PcX_L1.TabIndex = 1
        Me.PcX_L1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(-1, 84)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(74, 16)
        Me.Label15.TabIndex = 51
        Me.Label15.Text = "<x,y,z>= <"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(107, 80)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(16, 24)
        Me.Label16.TabIndex = 53
        Me.Label16.Text = ","
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(158, 80)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(16, 24)
        Me.Label17.TabIndex = 55
        Me.Label17.Text = ","
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(213, 83)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(56, 16)
        Me.Label19.TabIndex = 57
        Me.Label19.Text = "> + t1 <"
        '
        'Label76
        '
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(6, 18)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(400, 37)
        Me.Label76.TabIndex = 50
        Me.Label76.Text = "CALCULAR PUNTO DE INTERSECCIÓN Y/O DISTANCIA ENTRE DOS RECTAS"
        '
        'CalculaPiDisL1L2
        '
        Me.CalculaPiDisL1L2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalculaPiDisL1L2.Location = New System.Drawing.Point(9, 181)
        Me.CalculaPiDisL1L2.Name = "CalculaPiDisL1L2"
        Me.CalculaPiDisL1L2.Size = New System.Drawing.Size(83, 37)
        Me.CalculaPiDisL1L2.TabIndex = 13
        Me.CalculaPiDisL1L2.Text = "CALCULAR"
        Me.CalculaPiDisL1L2.UseVisualStyleBackColor = True
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.GrupoDatosGrafico_P1)
        Me.TabPage8.Controls.Add(Me.GroupBox12)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(429, 445)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "PLANO-1"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'GrupoDatosGrafico_P1
        '
        Me.GrupoDatosGrafico_P1.Controls.Add(Me.AgregarPlano_P1)
        Me.GrupoDatosGrafico_P1.Controls.Add(Me.OpcionIntervaloYZ_P1)
        Me.GrupoDatosGrafico_P1.Controls.Add(Me.OpcionIntervaloXZ_P1)
        Me.GrupoDatosGrafico_P1.Controls.Add(Me.OpcionIntervaloXY_P1)
        Me.GrupoDatosGrafico_P1.Controls.Add(Me.Zfin_P1)
        Me.GrupoDatosGrafico_P1.Controls.Add(Me.Zini_P1)
        Me.GrupoDatosGrafico_P1.Controls.Add(Me.Label136)
        Me.GrupoDatosGrafico_P1.Controls.Add(Me.Yfin_P1)
        Me.GrupoDatosGrafico_P1.Controls.Add(Me.Yini_P1)
        Me.GrupoDatosGrafico_P1.Controls.Add(Me.Label132)
        Me.GrupoDatosGrafico_P1.Controls.Add(Me.NPuntos_P1)
        Me.GrupoDatosGrafico_P1.Controls.Add(Me.Label131)
        Me.GrupoDatosGrafico_P1.Controls.Add(Me.Xfin_P1)
        Me.GrupoDatosGrafico_P1.Controls.Add(Me.Xini_P1)
        Me.GrupoDatosGrafico_P1.Controls.Add(Me.Label133)
        Me.GrupoDatosGrafico_P1.Controls.Add(Me.Label134)
        Me.GrupoDatosGrafico_P1.Controls.Add(Me.EtiquetaPlano_P1)
        Me.GrupoDatosGrafico_P1.Controls.Add(Me.Label135)
        Me.GrupoDatosGrafico_P1.Location = New System.Drawing.Point(5, 313)
        Me.GrupoDatosGrafico_P1.Name = "GrupoDatosGrafico_P1"
        Me.GrupoDatosGrafico_P1.Size = New System.Drawing.Size(410, 129)
        Me.GrupoDatosGrafico_P1.TabIndex = 2
        Me.GrupoDatosGrafico_P1.TabStop = False
        Me.GrupoDatosGrafico_P1.Text = "DATOS GRAFICO"
        '
        'AgregarPlano_P1
        '
        Me.AgregarPlano_P1.Location = New System.Drawing.Point(18, 75)
        Me.AgregarPlano_P1.Name = "AgregarPlano_P1"
        Me.AgregarPlano_P1.Size = New System.Drawing.Size(77, 37)
        Me.AgregarPlano_P1.TabIndex = 25
        Me.AgregarPlano_P1.Text = "AGREGAR LUGAR"
        Me.AgregarPlano_P1.UseVisualStyleBackColor = True
        '
        'OpcionIntervaloYZ_P1
        '
        Me.OpcionIntervaloYZ_P1.AutoSize = True
        Me.OpcionIntervaloYZ_P1.Location = New System.Drawing.Point(101, 87)
        Me.OpcionIntervaloYZ_P1.Name = "OpcionIntervaloYZ_P1"
        Me.OpcionIntervaloYZ_P1.Size = New System.Drawing.Size(136, 17)
        Me.OpcionIntervaloYZ_P1.TabIndex = 41
        Me.OpcionIntervaloYZ_P1.Text = "USAR INTERVALO YZ"
        Me.OpcionIntervaloYZ_P1.UseVisualStyleBackColor = True
        '
        'OpcionIntervaloXZ_P1
        '
        Me.OpcionIntervaloXZ_P1.AutoSize = True
        Me.OpcionIntervaloXZ_P1.Location = New System.Drawing.Point(101, 64)
        Me.OpcionIntervaloXZ_P1.Name = "OpcionIntervaloXZ_P1"
        Me.OpcionIntervaloXZ_P1.Size = New System.Drawing.Size(136, 17)
        Me.OpcionIntervaloXZ_P1.TabIndex = 40
        Me.OpcionIntervaloXZ_P1.Text = "USAR INTERVALO XZ"
        Me.OpcionIntervaloXZ_P1.UseVisualStyleBackColor = True
        '
        'OpcionIntervaloXY_P1
        '
        Me.OpcionIntervaloXY_P1.AutoSize = True
        Me.OpcionIntervaloXY_P1.Checked = True
        Me.OpcionIntervaloXY_P1.Location = New System.Drawing.Point(101, 40)
        Me.OpcionIntervaloXY_P1.Name = "OpcionIntervaloXY_P1"
        Me.OpcionIntervaloXY_P1.Size = New System.Drawing.Size(136, 17)
        Me.OpcionIntervaloXY_P1.TabIndex = 39
        Me.OpcionIntervaloXY_P1.TabStop = True
        Me.OpcionIntervaloXY_P1.Text = "USAR INTERVALO XY"
        Me.OpcionIntervaloXY_P1.UseVisualStyleBackColor = True
        '
        'Zfin_P1
        '
        Me.Zfin_P1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Zfin_P1.Location = New System.Drawing.Point(357, 61)
        Me.Zfin_P1.Name = "Zfin_P1"
        Me.Zfin_P1.Size = New System.Drawing.Size(40, 22)
        Me.Zfin_P1.TabIndex = 38
        Me.Zfin_P1.Text = "2"
        Me.Zfin_P1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Zini_P1
        '
        Me.Zini_P1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Zini_P1.Location = New System.Drawing.Point(261, 61)
        Me.Zini_P1.Name = "Zini_P1"
        Me.Zini_P1.Size = New System.Drawing.Size(40, 22)
        Me.Zini_P1.TabIndex = 37
        Me.Zini_P1.Text = "-2"
        Me.Zini_P1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label136.Location = New System.Drawing.Point(305, 57)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(56, 24)
        Me.Label136.TabIndex = 36
        Me.Label136.Text = "≤ z ≤"
        '
        'Yfin_P1
        '
        Me.Yfin_P1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Yfin_P1.Location = New System.Drawing.Point(357, 37)
        Me.Yfin_P1.Name = "Yfin_P1"
        Me.Yfin_P1.Size = New System.Drawing.Size(40, 22)
        Me.Yfin_P1.TabIndex = 35
        Me.Yfin_P1.Text = "2"
        Me.Yfin_P1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Yini_P1
        '
        Me.Yini_P1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Yini_P1.Location = New System.Drawing.Point(261, 37)
        Me.Yini_P1.Name = "Yini_P1"
        Me.Yini_P1.Size = New System.Drawing.Size(40, 22)
        Me.Yini_P1.TabIndex = 34
        Me.Yini_P1.Text = "-2"
        Me.Yini_P1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label132.Location = New System.Drawing.Point(305, 33)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(56, 24)
        Me.Label132.TabIndex = 33
        Me.Label132.Text = "≤ y ≤"
        '
        'NPuntos_P1
        '
        Me.NPuntos_P1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NPuntos_P1.Location = New System.Drawing.Point(261, 92)
        Me.NPuntos_P1.Name = "NPuntos_P1"
        Me.NPuntos_P1.Size = New System.Drawing.Size(40, 22)
        Me.NPuntos_P1.TabIndex = 32
        Me.NPuntos_P1.Text = "5"
        Me.NPuntos_P1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label131
        '
        Me.Label131.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label131.Location = New System.Drawing.Point(303, 89)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(108, 40)
        Me.Label131.TabIndex = 31
        Me.Label131.Text = "PUNTOS POR INTERVALO"
        '
        'Xfin_P1
        '
        Me.Xfin_P1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Xfin_P1.Location = New System.Drawing.Point(357, 13)
        Me.Xfin_P1.Name = "Xfin_P1"
        Me.Xfin_P1.Size = New System.Drawing.Size(40, 22)
        Me.Xfin_P1.TabIndex = 29
        Me.Xfin_P1.Text = "2"
        Me.Xfin_P1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Xini_P1
        '
        Me.Xini_P1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Xini_P1.Location = New System.Drawing.Point(261, 13)
        Me.Xini_P1.Name = "Xini_P1"
        Me.Xini_P1.Size = New System.Drawing.Size(40, 22)
        Me.Xini_P1.TabIndex = 28
        Me.Xini_P1.Text = "-2"
        Me.Xini_P1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label133.Location = New System.Drawing.Point(305, 9)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(57, 24)
        Me.Label133.TabIndex = 27
        Me.Label133.Text = "≤ x ≤"
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label134.Location = New System.Drawing.Point(99, 16)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(161, 16)
        Me.Label134.TabIndex = 26
        Me.Label134.Text = "EVALUAR PLANO EN:"
        '
        'EtiquetaPlano_P1
        '
        Me.EtiquetaPlano_P1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiquetaPlano_P1.Location = New System.Drawing.Point(24, 37)
        Me.EtiquetaPlano_P1.Name = "EtiquetaPlano_P1"
        Me.EtiquetaPlano_P1.Size = New System.Drawing.Size(56, 22)
        Me.EtiquetaPlano_P1.TabIndex = 24
        Me.EtiquetaPlano_P1.Text = "PL1"
        Me.EtiquetaPlano_P1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label135.Location = New System.Drawing.Point(9, 16)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(88, 16)
        Me.Label135.TabIndex = 24
        Me.Label135.Text = "ETIQUETA:"
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.CalculaEcuacionPlano_P1)
        Me.GroupBox12.Controls.Add(Me.OpcionIndicarTresPuntosPlano)
        Me.GroupBox12.Controls.Add(Me.OpcionIndicarVectorNormalPuntoPlano)
        Me.GroupBox12.Controls.Add(Me.OpcionDarEcuacionPlano)
        Me.GroupBox12.Controls.Add(Me.Label118)
        Me.GroupBox12.Controls.Add(Me.Label119)
        Me.GroupBox12.Controls.Add(Me.GrupoEcuacionPlano)
        Me.GroupBox12.Controls.Add(Me.GrupoVectorPuntoPlano)
        Me.GroupBox12.Controls.Add(Me.GrupoTresPuntosPlano)
        Me.GroupBox12.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(412, 311)
        Me.GroupBox12.TabIndex = 1
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "DATOS NUMERICOS"
        '
        'CalculaEcuacionPlano_P1
        '
        Me.CalculaEcuacionPlano_P1.Enabled = False
        Me.CalculaEcuacionPlano_P1.Location = New System.Drawing.Point(9, 282)
        Me.CalculaEcuacionPlano_P1.Name = "CalculaEcuacionPlano_P1"
        Me.CalculaEcuacionPlano_P1.Size = New System.Drawing.Size(76, 25)
        Me.CalculaEcuacionPlano_P1.TabIndex = 20
        Me.CalculaEcuacionPlano_P1.Text = "CALCULAR"
        Me.CalculaEcuacionPlano_P1.UseVisualStyleBackColor = True
        '
        'OpcionIndicarTresPuntosPlano
        '
        Me.OpcionIndicarTresPuntosPlano.AutoSize = True
        Me.OpcionIndicarTresPuntosPlano.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcionIndicarTresPuntosPlano.Location = New System.Drawing.Point(9, 177)
        Me.OpcionIndicarTresPuntosPlano.Name = "OpcionIndicarTresPuntosPlano"
        Me.OpcionIndicarTresPuntosPlano.Size = New System.Drawing.Size(253, 17)
        Me.OpcionIndicarTresPuntosPlano.TabIndex = 23
        Me.OpcionIndicarTresPuntosPlano.Text = "INDICANDO TRES PUNTOS NO COLINEALES"
        Me.OpcionIndicarTresPuntosPlano.UseVisualStyleBackColor = True
        '
        'OpcionIndicarVectorNormalPuntoPlano
        '
        Me.OpcionIndicarVectorNormalPuntoPlano.AutoSize = True
        Me.OpcionIndicarVectorNormalPuntoPlano.Location = New System.Drawing.Point(8, 98)
        Me.OpcionIndicarVectorNormalPuntoPlano.Name = "OpcionIndicarVectorNormalPuntoPlano"
        Me.OpcionIndicarVectorNormalPuntoPlano.Size = New System.Drawing.Size(251, 17)
        Me.OpcionIndicarVectorNormalPuntoPlano.TabIndex = 22
        Me.OpcionIndicarVectorNormalPuntoPlano.Text = "INDICANDO VECTOR NORMAL Y UN PUNTO"
        Me.OpcionIndicarVectorNormalPuntoPlano.UseVisualStyleBackColor = True
        '
        'OpcionDarEcuacionPlano
        '
        Me.OpcionDarEcuacionPlano.AutoSize = True
        Me.OpcionDarEcuacionPlano.Checked = True
        Me.OpcionDarEcuacionPlano.Location = New System.Drawing.Point(8, 32)
        Me.OpcionDarEcuacionPlano.Name = "OpcionDarEcuacionPlano"
        Me.OpcionDarEcuacionPlano.Size = New System.Drawing.Size(131, 17)
        Me.OpcionDarEcuacionPlano.TabIndex = 21
        Me.OpcionDarEcuacionPlano.TabStop = True
        Me.OpcionDarEcuacionPlano.Text = "DADA SU ECUACION"
        Me.OpcionDarEcuacionPlano.UseVisualStyleBackColor = True
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.Location = New System.Drawing.Point(5, 16)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(136, 16)
        Me.Label118.TabIndex = 1
        Me.Label118.Text = "GENERAR PLANO"
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Location = New System.Drawing.Point(17, 28)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(0, 13)
        Me.Label119.TabIndex = 0
        '
        'GrupoEcuacionPlano
        '
        Me.GrupoEcuacionPlano.Controls.Add(Me.Label126)
        Me.GrupoEcuacionPlano.Controls.Add(Me.Label125)
        Me.GrupoEcuacionPlano.Controls.Add(Me.Label117)
        Me.GrupoEcuacionPlano.Controls.Add(Me.Label116)
        Me.GrupoEcuacionPlano.Controls.Add(Me.Label115)
        Me.GrupoEcuacionPlano.Controls.Add(Me.Label114)
        Me.GrupoEcuacionPlano.Controls.Add(Me.Label120)
        Me.GrupoEcuacionPlano.Controls.Add(Me.D_P1)
        Me.GrupoEcuacionPlano.Controls.Add(Me.C_P1)
        Me.GrupoEcuacionPlano.Controls.Add(Me.B_P1)
        Me.GrupoEcuacionPlano.Controls.Add(Me.A_P1)
        Me.GrupoEcuacionPlano.Controls.Add(Me.Label121)
        Me.GrupoEcuacionPlano.Location = New System.Drawing.Point(5, 43)
        Me.GrupoEcuacionPlano.Name = "GrupoEcuacionPlano"
        Me.GrupoEcuacionPlano.Size = New System.Drawing.Size(401, 54)
        Me.GrupoEcuacionPlano.TabIndex = 83
        Me.GrupoEcuacionPlano.TabStop = False
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Location = New System.Drawing.Point(300, 38)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(15, 13)
        Me.Label126.TabIndex = 94
        Me.Label126.Text = "D"
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Location = New System.Drawing.Point(204, 38)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(14, 13)
        Me.Label125.TabIndex = 93
        Me.Label125.Text = "C"
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Location = New System.Drawing.Point(109, 37)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(14, 13)
        Me.Label117.TabIndex = 92
        Me.Label117.Text = "B"
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Location = New System.Drawing.Point(21, 37)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(14, 13)
        Me.Label116.TabIndex = 91
        Me.Label116.Text = "A"
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.Location = New System.Drawing.Point(339, 14)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(39, 24)
        Me.Label115.TabIndex = 90
        Me.Label115.Text = "= 0"
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.Location = New System.Drawing.Point(243, 12)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(38, 24)
        Me.Label114.TabIndex = 89
        Me.Label114.Text = "z +"
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.Location = New System.Drawing.Point(53, 12)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(39, 24)
        Me.Label120.TabIndex = 88
        Me.Label120.Text = "x +"
        '
        'D_P1
        '
        Me.D_P1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D_P1.Location = New System.Drawing.Point(287, 14)
        Me.D_P1.Name = "D_P1"
        Me.D_P1.Size = New System.Drawing.Size(40, 22)
        Me.D_P1.TabIndex = 4
        Me.D_P1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'C_P1
        '
        Me.C_P1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C_P1.Location = New System.Drawing.Point(192, 14)
        Me.C_P1.Name = "C_P1"
        Me.C_P1.Size = New System.Drawing.Size(40, 22)
        Me.C_P1.TabIndex = 3
        Me.C_P1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'B_P1
        '
        Me.B_P1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_P1.Location = New System.Drawing.Point(96, 12)
        Me.B_P1.Name = "B_P1"
        Me.B_P1.Size = New System.Drawing.Size(40, 22)
        Me.B_P1.TabIndex = 2
        Me.B_P1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'A_P1
        '
        Me.A_P1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_P1.Location = New System.Drawing.Point(7, 13)
        Me.A_P1.Name = "A_P1"
        Me.A_P1.Size = New System.Drawing.Size(40, 22)
        Me.A_P1.TabIndex = 1
        Me.A_P1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label121.Location = New System.Drawing.Point(146, 13)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(38, 24)
        Me.Label121.TabIndex = 85
        Me.Label121.Text = "y +"
        '
        'GrupoVectorPuntoPlano
        '
        Me.GrupoVectorPuntoPlano.Controls.Add(Me.Label88)
        Me.GrupoVectorPuntoPlano.Controls.Add(Me.Label87)
        Me.GrupoVectorPuntoPlano.Controls.Add(Me.EtiquetaVN_P1)
        Me.GrupoVectorPuntoPlano.Controls.Add(Me.EtiquetaP_P1)
        Me.GrupoVectorPuntoPlano.Controls.Add(Me.Label90)
        Me.GrupoVectorPuntoPlano.Controls.Add(Me.ZP_P1)
        Me.GrupoVectorPuntoPlano.Controls.Add(Me.Label92)
        Me.GrupoVectorPuntoPlano.Controls.Add(Me.YP_P1)
        Me.GrupoVectorPuntoPlano.Controls.Add(Me.Label93)
        Me.GrupoVectorPuntoPlano.Controls.Add(Me.XP_P1)
        Me.GrupoVectorPuntoPlano.Controls.Add(Me.Label94)
        Me.GrupoVectorPuntoPlano.Controls.Add(Me.Label82)
        Me.GrupoVectorPuntoPlano.Controls.Add(Me.ZVN_P1)
        Me.GrupoVectorPuntoPlano.Controls.Add(Me.Label84)
        Me.GrupoVectorPuntoPlano.Controls.Add(Me.YVN_P1)
        Me.GrupoVectorPuntoPlano.Controls.Add(Me.Label85)
        Me.GrupoVectorPuntoPlano.Controls.Add(Me.XVN_P1)
        Me.GrupoVectorPuntoPlano.Controls.Add(Me.Label86)
        Me.GrupoVectorPuntoPlano.Enabled = False
        Me.GrupoVectorPuntoPlano.Location = New System.Drawing.Point(6, 109)
        Me.GrupoVectorPuntoPlano.Name = "GrupoVectorPuntoPlano"
        Me.GrupoVectorPuntoPlano.Size = New System.Drawing.Size(396, 66)
        Me.GrupoVectorPuntoPlano.TabIndex = 84
        Me.GrupoVectorPuntoPlano.TabStop = False
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Location = New System.Drawing.Point(11, 44)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(48, 13)
        Me.Label88.TabIndex = 61
        Me.Label88.Text = "PUNTO:"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(11, 17)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(54, 13)
        Me.Label87.TabIndex = 60
        Me.Label87.Text = "VECTOR:"
        '
        'EtiquetaVN_P1
        '
        Me.EtiquetaVN_P1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiquetaVN_P1.Location = New System.Drawing.Point(85, 11)
        Me.EtiquetaVN_P1.Name = "EtiquetaVN_P1"
        Me.EtiquetaVN_P1.Size = New System.Drawing.Size(27, 22)
        Me.EtiquetaVN_P1.TabIndex = 59
        Me.EtiquetaVN_P1.Text = "N"
        Me.EtiquetaVN_P1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EtiquetaP_P1
        '
        Me.EtiquetaP_P1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiquetaP_P1.Location = New System.Drawing.Point(85, 39)
        Me.EtiquetaP_P1.Name = "EtiquetaP_P1"
        Me.EtiquetaP_P1.Size = New System.Drawing.Size(27, 22)
        Me.EtiquetaP_P1.TabIndex = 58
        Me.EtiquetaP_P1.Text = "P"
        Me.EtiquetaP_P1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.Location = New System.Drawing.Point(364, 42)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(13, 16)
        Me.Label90.TabIndex = 54
        Me.Label90.Text = ")"
        '
        'ZP_P1
        '
        Me.ZP_P1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZP_P1.Location = New System.Drawing.Point(301, 39)
        Me.ZP_P1.Name = "ZP_P1"
        Me.ZP_P1.Size = New System.Drawing.Size(56, 22)
        Me.ZP_P1.TabIndex = 10
        Me.ZP_P1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.Location = New System.Drawing.Point(286, 38)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(16, 24)
        Me.Label92.TabIndex = 52
        Me.Label92.Text = ","
        '
        'YP_P1
        '
        Me.YP_P1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YP_P1.Location = New System.Drawing.Point(225, 40)
        Me.YP_P1.Name = "YP_P1"
        Me.YP_P1.Size = New System.Drawing.Size(56, 22)
        Me.YP_P1.TabIndex = 8
        Me.YP_P1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.Location = New System.Drawing.Point(207, 37)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(16, 24)
        Me.Label93.TabIndex = 50
        Me.Label93.Text = ","
        '
        'XP_P1
        '
        Me.XP_P1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XP_P1.Location = New System.Drawing.Point(149, 40)
        Me.XP_P1.Name = "XP_P1"
        Me.XP_P1.Size = New System.Drawing.Size(55, 22)
        Me.XP_P1.TabIndex = 8
        Me.XP_P1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.Location = New System.Drawing.Point(128, 41)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(13, 16)
        Me.Label94.TabIndex = 48
        Me.Label94.Text = "("
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.Location = New System.Drawing.Point(364, 13)
        Me.Label82.Name = "Label82"
    End Sub
End Class
