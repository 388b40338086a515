Partial Class Principal
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Me.Ox.Location = New System.Drawing.Point(132, 34)
        Me.Ox.Name = "Ox"
        Me.Ox.Size = New System.Drawing.Size(56, 22)
        Me.Ox.TabIndex = 47
        Me.Ox.Text = "0"
        Me.Ox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(111, 35)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(13, 16)
        Me.Label39.TabIndex = 46
        Me.Label39.Text = "("
        '
        'EtiquetaVector
        '
        Me.EtiquetaVector.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiquetaVector.Location = New System.Drawing.Point(26, 34)
        Me.EtiquetaVector.Name = "EtiquetaVector"
        Me.EtiquetaVector.Size = New System.Drawing.Size(56, 22)
        Me.EtiquetaVector.TabIndex = 12
        Me.EtiquetaVector.Text = "V"
        Me.EtiquetaVector.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(11, 16)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(88, 16)
        Me.Label18.TabIndex = 13
        Me.Label18.Text = "ETIQUETA:"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label54)
        Me.GroupBox3.Controls.Add(Me.VectorResultante)
        Me.GroupBox3.Controls.Add(Me.EtiquetaPuntoB)
        Me.GroupBox3.Controls.Add(Me.EtiquetaPuntoA)
        Me.GroupBox3.Controls.Add(Me.CalcularBA)
        Me.GroupBox3.Controls.Add(Me.CalcularAB)
        Me.GroupBox3.Controls.Add(Me.E23)
        Me.GroupBox3.Controls.Add(Me.E22)
        Me.GroupBox3.Controls.Add(Me.E21)
        Me.GroupBox3.Controls.Add(Me.E20)
        Me.GroupBox3.Controls.Add(Me.Bz)
        Me.GroupBox3.Controls.Add(Me.E19)
        Me.GroupBox3.Controls.Add(Me.By)
        Me.GroupBox3.Controls.Add(Me.E18)
        Me.GroupBox3.Controls.Add(Me.Bx)
        Me.GroupBox3.Controls.Add(Me.E17)
        Me.GroupBox3.Controls.Add(Me.E15)
        Me.GroupBox3.Controls.Add(Me.E14)
        Me.GroupBox3.Controls.Add(Me.E13)
        Me.GroupBox3.Controls.Add(Me.E12)
        Me.GroupBox3.Controls.Add(Me.Az)
        Me.GroupBox3.Controls.Add(Me.E11)
        Me.GroupBox3.Controls.Add(Me.Ay)
        Me.GroupBox3.Controls.Add(Me.E10)
        Me.GroupBox3.Controls.Add(Me.Ax)
        Me.GroupBox3.Controls.Add(Me.E9)
        Me.GroupBox3.Controls.Add(Me.OpcionCalculaVectorDosPuntos)
        Me.GroupBox3.Controls.Add(Me.OpcionDarComponentesVector)
        Me.GroupBox3.Controls.Add(Me.E4)
        Me.GroupBox3.Controls.Add(Me.E3)
        Me.GroupBox3.Controls.Add(Me.E2)
        Me.GroupBox3.Controls.Add(Me.E5)
        Me.GroupBox3.Controls.Add(Me.Vz)
        Me.GroupBox3.Controls.Add(Me.E7)
        Me.GroupBox3.Controls.Add(Me.Vy)
        Me.GroupBox3.Controls.Add(Me.E6)
        Me.GroupBox3.Controls.Add(Me.Vx)
        Me.GroupBox3.Controls.Add(Me.E1)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(6, 12)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(394, 304)
        Me.GroupBox3.TabIndex = 14
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "DATOS NUMERICOS"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(6, 16)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(148, 16)
        Me.Label54.TabIndex = 50
        Me.Label54.Text = "GENERAR VECTOR"
        '
        'VectorResultante
        '
        Me.VectorResultante.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.VectorResultante.Enabled = False
        Me.VectorResultante.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VectorResultante.Location = New System.Drawing.Point(28, 267)
        Me.VectorResultante.Name = "VectorResultante"
        Me.VectorResultante.Size = New System.Drawing.Size(229, 25)
        Me.VectorResultante.TabIndex = 49
        Me.VectorResultante.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiquetaPuntoB
        '
        Me.EtiquetaPuntoB.Enabled = False
        Me.EtiquetaPuntoB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiquetaPuntoB.Location = New System.Drawing.Point(27, 185)
        Me.EtiquetaPuntoB.Name = "EtiquetaPuntoB"
        Me.EtiquetaPuntoB.Size = New System.Drawing.Size(27, 22)
        Me.EtiquetaPuntoB.TabIndex = 48
        Me.EtiquetaPuntoB.Text = "B"
        Me.EtiquetaPuntoB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EtiquetaPuntoA
        '
        Me.EtiquetaPuntoA.Enabled = False
        Me.EtiquetaPuntoA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiquetaPuntoA.Location = New System.Drawing.Point(27, 133)
        Me.EtiquetaPuntoA.Name = "EtiquetaPuntoA"
        Me.EtiquetaPuntoA.Size = New System.Drawing.Size(27, 22)
        Me.EtiquetaPuntoA.TabIndex = 47
        Me.EtiquetaPuntoA.Text = "A"
        Me.EtiquetaPuntoA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CalcularBA
        '
        Me.CalcularBA.Enabled = False
        Me.CalcularBA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalcularBA.Location = New System.Drawing.Point(136, 227)
        Me.CalcularBA.Name = "CalcularBA"
        Me.CalcularBA.Size = New System.Drawing.Size(104, 28)
        Me.CalcularBA.TabIndex = 11
        Me.CalcularBA.Text = "CALCULAR BA"
        Me.CalcularBA.UseVisualStyleBackColor = True
        '
        'CalcularAB
        '
        Me.CalcularAB.Enabled = False
        Me.CalcularAB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalcularAB.Location = New System.Drawing.Point(27, 227)
        Me.CalcularAB.Name = "CalcularAB"
        Me.CalcularAB.Size = New System.Drawing.Size(103, 28)
        Me.CalcularAB.TabIndex = 10
        Me.CalcularAB.Text = "CALCULAR AB"
        Me.CalcularAB.UseVisualStyleBackColor = True
        '
        'E23
        '
        Me.E23.AutoSize = True
        Me.E23.Enabled = False
        Me.E23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E23.Location = New System.Drawing.Point(247, 207)
        Me.E23.Name = "E23"
        Me.E23.Size = New System.Drawing.Size(17, 16)
        Me.E23.TabIndex = 42
        Me.E23.Text = "Z"
        '
        'E22
        '
        Me.E22.AutoSize = True
        Me.E22.Enabled = False
        Me.E22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E22.Location = New System.Drawing.Point(171, 208)
        Me.E22.Name = "E22"
        Me.E22.Size = New System.Drawing.Size(18, 16)
        Me.E22.TabIndex = 41
        Me.E22.Text = "Y"
        '
        'E21
        '
        Me.E21.AutoSize = True
        Me.E21.Enabled = False
        Me.E21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E21.Location = New System.Drawing.Point(96, 208)
        Me.E21.Name = "E21"
        Me.E21.Size = New System.Drawing.Size(17, 16)
        Me.E21.TabIndex = 40
        Me.E21.Text = "X"
        '
        'E20
        '
        Me.E20.AutoSize = True
        Me.E20.Enabled = False
        Me.E20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E20.Location = New System.Drawing.Point(288, 186)
        Me.E20.Name = "E20"
        Me.E20.Size = New System.Drawing.Size(13, 16)
        Me.E20.TabIndex = 39
        Me.E20.Text = ")"
        '
        'Bz
        '
        Me.Bz.Enabled = False
        Me.Bz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bz.Location = New System.Drawing.Point(225, 183)
        Me.Bz.Name = "Bz"
        Me.Bz.Size = New System.Drawing.Size(56, 22)
        Me.Bz.TabIndex = 9
        Me.Bz.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'E19
        '
        Me.E19.AutoSize = True
        Me.E19.Enabled = False
        Me.E19.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E19.Location = New System.Drawing.Point(210, 182)
        Me.E19.Name = "E19"
        Me.E19.Size = New System.Drawing.Size(16, 24)
        Me.E19.TabIndex = 37
        Me.E19.Text = ","
        '
        'By
        '
        Me.By.Enabled = False
        Me.By.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.By.Location = New System.Drawing.Point(149, 184)
        Me.By.Name = "By"
        Me.By.Size = New System.Drawing.Size(56, 22)
        Me.By.TabIndex = 8
        Me.By.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'E18
        '
        Me.E18.AutoSize = True
        Me.E18.Enabled = False
        Me.E18.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E18.Location = New System.Drawing.Point(131, 181)
        Me.E18.Name = "E18"
        Me.E18.Size = New System.Drawing.Size(16, 24)
        Me.E18.TabIndex = 35
        Me.E18.Text = ","
        '
        'Bx
        '
        Me.Bx.Enabled = False
        Me.Bx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bx.Location = New System.Drawing.Point(73, 184)
        Me.Bx.Name = "Bx"
        Me.Bx.Size = New System.Drawing.Size(56, 22)
        Me.Bx.TabIndex = 7
        Me.Bx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'E17
        '
        Me.E17.AutoSize = True
        Me.E17.Enabled = False
        Me.E17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E17.Location = New System.Drawing.Point(52, 185)
        Me.E17.Name = "E17"
        Me.E17.Size = New System.Drawing.Size(13, 16)
        Me.E17.TabIndex = 33
        Me.E17.Text = "("
        '
        'E15
        '
        Me.E15.AutoSize = True
        Me.E15.Enabled = False
        Me.E15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E15.Location = New System.Drawing.Point(246, 157)
        Me.E15.Name = "E15"
        Me.E15.Size = New System.Drawing.Size(17, 16)
        Me.E15.TabIndex = 32
        Me.E15.Text = "Z"
        '
        'E14
        '
        Me.E14.AutoSize = True
        Me.E14.Enabled = False
        Me.E14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E14.Location = New System.Drawing.Point(170, 158)
        Me.E14.Name = "E14"
        Me.E14.Size = New System.Drawing.Size(18, 16)
        Me.E14.TabIndex = 31
        Me.E14.Text = "Y"
        '
        'E13
        '
        Me.E13.AutoSize = True
        Me.E13.Enabled = False
        Me.E13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E13.Location = New System.Drawing.Point(96, 158)
        Me.E13.Name = "E13"
        Me.E13.Size = New System.Drawing.Size(17, 16)
        Me.E13.TabIndex = 30
        Me.E13.Text = "X"
        '
        'E12
        '
        Me.E12.AutoSize = True
        Me.E12.Enabled = False
        Me.E12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E12.Location = New System.Drawing.Point(288, 136)
        Me.E12.Name = "E12"
        Me.E12.Size = New System.Drawing.Size(13, 16)
        Me.E12.TabIndex = 29
        Me.E12.Text = ")"
        '
        'Az
        '
        Me.Az.Enabled = False
        Me.Az.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Az.Location = New System.Drawing.Point(225, 133)
        Me.Az.Name = "Az"
        Me.Az.Size = New System.Drawing.Size(56, 22)
        Me.Az.TabIndex = 6
        Me.Az.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'E11
        '
        Me.E11.AutoSize = True
        Me.E11.Enabled = False
        Me.E11.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E11.Location = New System.Drawing.Point(210, 132)
        Me.E11.Name = "E11"
        Me.E11.Size = New System.Drawing.Size(16, 24)
        Me.E11.TabIndex = 27
        Me.E11.Text = ","
        '
        'Ay
        '
        Me.Ay.Enabled = False
        Me.Ay.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ay.Location = New System.Drawing.Point(149, 134)
        Me.Ay.Name = "Ay"
        Me.Ay.Size = New System.Drawing.Size(56, 22)
        Me.Ay.TabIndex = 5
        Me.Ay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'E10
        '
        Me.E10.AutoSize = True
        Me.E10.Enabled = False
        Me.E10.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E10.Location = New System.Drawing.Point(131, 131)
        Me.E10.Name = "E10"
        Me.E10.Size = New System.Drawing.Size(16, 24)
        Me.E10.TabIndex = 25
        Me.E10.Text = ","
        '
        'Ax
        '
        Me.Ax.Enabled = False
        Me.Ax.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ax.Location = New System.Drawing.Point(73, 134)
        Me.Ax.Name = "Ax"
        Me.Ax.Size = New System.Drawing.Size(55, 22)
        Me.Ax.TabIndex = 4
        Me.Ax.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'E9
        '
        Me.E9.AutoSize = True
        Me.E9.Enabled = False
        Me.E9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E9.Location = New System.Drawing.Point(52, 135)
        Me.E9.Name = "E9"
        Me.E9.Size = New System.Drawing.Size(13, 16)
        Me.E9.TabIndex = 23
        Me.E9.Text = "("
        '
        'OpcionCalculaVectorDosPuntos
        '
        Me.OpcionCalculaVectorDosPuntos.AutoSize = True
        Me.OpcionCalculaVectorDosPuntos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcionCalculaVectorDosPuntos.Location = New System.Drawing.Point(9, 112)
        Me.OpcionCalculaVectorDosPuntos.Name = "OpcionCalculaVectorDosPuntos"
        Me.OpcionCalculaVectorDosPuntos.Size = New System.Drawing.Size(167, 17)
        Me.OpcionCalculaVectorDosPuntos.TabIndex = 22
        Me.OpcionCalculaVectorDosPuntos.Text = "A PARTIR DE DOS PUNTOS"
        Me.OpcionCalculaVectorDosPuntos.UseVisualStyleBackColor = True
        '
        'OpcionDarComponentesVector
        '
        Me.OpcionDarComponentesVector.AutoSize = True
        Me.OpcionDarComponentesVector.Checked = True
        Me.OpcionDarComponentesVector.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcionDarComponentesVector.Location = New System.Drawing.Point(9, 42)
        Me.OpcionDarComponentesVector.Name = "OpcionDarComponentesVector"
        Me.OpcionDarComponentesVector.Size = New System.Drawing.Size(218, 17)
        Me.OpcionDarComponentesVector.TabIndex = 21
        Me.OpcionDarComponentesVector.TabStop = True
        Me.OpcionDarComponentesVector.Text = "INDICANDO COMPONENTES VECTOR"
        Me.OpcionDarComponentesVector.UseVisualStyleBackColor = True
        '
        'E4
        '
        Me.E4.AutoSize = True
        Me.E4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E4.Location = New System.Drawing.Point(218, 92)
        Me.E4.Name = "E4"
        Me.E4.Size = New System.Drawing.Size(17, 16)
        Me.E4.TabIndex = 20
        Me.E4.Text = "Z"
        '
        'E3
        '
        Me.E3.AutoSize = True
        Me.E3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E3.Location = New System.Drawing.Point(144, 93)
        Me.E3.Name = "E3"
        Me.E3.Size = New System.Drawing.Size(18, 16)
        Me.E3.TabIndex = 19
        Me.E3.Text = "Y"
        '
        'E2
        '
        Me.E2.AutoSize = True
        Me.E2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E2.Location = New System.Drawing.Point(67, 92)
        Me.E2.Name = "E2"
        Me.E2.Size = New System.Drawing.Size(17, 16)
        Me.E2.TabIndex = 18
        Me.E2.Text = "X"
        '
        'E5
        '
        Me.E5.AutoSize = True
        Me.E5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E5.Location = New System.Drawing.Point(260, 70)
        Me.E5.Name = "E5"
        Me.E5.Size = New System.Drawing.Size(16, 16)
        Me.E5.TabIndex = 17
        Me.E5.Text = ">"
        '
        'Vz
        '
        Me.Vz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vz.Location = New System.Drawing.Point(197, 68)
        Me.Vz.Name = "Vz"
        Me.Vz.Size = New System.Drawing.Size(56, 22)
        Me.Vz.TabIndex = 3
        Me.Vz.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'E7
        '
        Me.E7.AutoSize = True
        Me.E7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E7.Location = New System.Drawing.Point(182, 67)
        Me.E7.Name = "E7"
        Me.E7.Size = New System.Drawing.Size(16, 24)
        Me.E7.TabIndex = 15
        Me.E7.Text = ","
        '
        'Vy
        '
        Me.Vy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vy.Location = New System.Drawing.Point(121, 69)
        Me.Vy.Name = "Vy"
        Me.Vy.Size = New System.Drawing.Size(56, 22)
        Me.Vy.TabIndex = 2
        Me.Vy.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'E6
        '
        Me.E6.AutoSize = True
        Me.E6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E6.Location = New System.Drawing.Point(103, 66)
        Me.E6.Name = "E6"
        Me.E6.Size = New System.Drawing.Size(16, 24)
        Me.E6.TabIndex = 13
        Me.E6.Text = ","
        '
        'Vx
        '
        Me.Vx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vx.Location = New System.Drawing.Point(45, 69)
        Me.Vx.Name = "Vx"
        Me.Vx.Size = New System.Drawing.Size(56, 22)
        Me.Vx.TabIndex = 1
        Me.Vx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'E1
        '
        Me.E1.AutoSize = True
        Me.E1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E1.Location = New System.Drawing.Point(24, 70)
        Me.E1.Name = "E1"
        Me.E1.Size = New System.Drawing.Size(16, 16)
        Me.E1.TabIndex = 11
        Me.E1.Text = "<"
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.AgregarVectores2)
        Me.TabPage6.Controls.Add(Me.GroupBox11)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(429, 445)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "VECTOR-2"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'AgregarVectores2
        '
        Me.AgregarVectores2.Enabled = False
        Me.AgregarVectores2.Location = New System.Drawing.Point(325, 383)
        Me.AgregarVectores2.Name = "AgregarVectores2"
        Me.AgregarVectores2.Size = New System.Drawing.Size(86, 43)
        Me.AgregarVectores2.TabIndex = 25
        Me.AgregarVectores2.Text = "AGREGAR LUGAR"
        Me.AgregarVectores2.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.Label31)
        Me.GroupBox11.Controls.Add(Me.AnguloEntreVectores)
        Me.GroupBox11.Controls.Add(Me.Label32)
        Me.GroupBox11.Controls.Add(Me.ProdPunto)
        Me.GroupBox11.Controls.Add(Me.Label27)
        Me.GroupBox11.Controls.Add(Me.Label30)
        Me.GroupBox11.Controls.Add(Me.Label23)
        Me.GroupBox11.Controls.Add(Me.NombreVC_P)
        Me.GroupBox11.Controls.Add(Me.Label68)
        Me.GroupBox11.Controls.Add(Me.Label67)
        Me.GroupBox11.Controls.Add(Me.Label66)
        Me.GroupBox11.Controls.Add(Me.Label22)
        Me.GroupBox11.Controls.Add(Me.NombreVB_P)
        Me.GroupBox11.Controls.Add(Me.NombreVA_P)
        Me.GroupBox11.Controls.Add(Me.CalculaProductos)
        Me.GroupBox11.Controls.Add(Me.Label24)
        Me.GroupBox11.Controls.Add(Me.Label25)
        Me.GroupBox11.Controls.Add(Me.Label26)
        Me.GroupBox11.Controls.Add(Me.ZVC_P)
        Me.GroupBox11.Controls.Add(Me.Label28)
        Me.GroupBox11.Controls.Add(Me.YVC_P)
        Me.GroupBox11.Controls.Add(Me.Label29)
        Me.GroupBox11.Controls.Add(Me.XVC_P)
        Me.GroupBox11.Controls.Add(Me.ZVB_P)
        Me.GroupBox11.Controls.Add(Me.Label56)
        Me.GroupBox11.Controls.Add(Me.YVB_P)
        Me.GroupBox11.Controls.Add(Me.Label57)
        Me.GroupBox11.Controls.Add(Me.XVB_P)
        Me.GroupBox11.Controls.Add(Me.Label59)
        Me.GroupBox11.Controls.Add(Me.Label60)
        Me.GroupBox11.Controls.Add(Me.Label61)
        Me.GroupBox11.Controls.Add(Me.Label62)
        Me.GroupBox11.Controls.Add(Me.ZVA_P)
        Me.GroupBox11.Controls.Add(Me.Label63)
        Me.GroupBox11.Controls.Add(Me.YVA_P)
        Me.GroupBox11.Controls.Add(Me.Label64)
        Me.GroupBox11.Controls.Add(Me.XVA_P)
        Me.GroupBox11.Controls.Add(Me.Label65)
        Me.GroupBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox11.Location = New System.Drawing.Point(17, 9)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(394, 368)
        Me.GroupBox11.TabIndex = 23
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "DATOS NUMERICOS"
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(202, 257)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(65, 46)
        Me.Label31.TabIndex = 63
        Me.Label31.Text = "ANGULO ENTRE = VECTORES "
        '
        'AnguloEntreVectores
        '
        Me.AnguloEntreVectores.Enabled = False
        Me.AnguloEntreVectores.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnguloEntreVectores.Location = New System.Drawing.Point(273, 265)
        Me.AnguloEntreVectores.Name = "AnguloEntreVectores"
        Me.AnguloEntreVectores.Size = New System.Drawing.Size(56, 22)
        Me.AnguloEntreVectores.TabIndex = 62
        Me.AnguloEntreVectores.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(56, 274)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(40, 13)
        Me.Label32.TabIndex = 61
        Me.Label32.Text = "A * B ="
        '
        'ProdPunto
        '
        Me.ProdPunto.Enabled = False
        Me.ProdPunto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProdPunto.Location = New System.Drawing.Point(98, 269)
        Me.ProdPunto.Name = "ProdPunto"
        Me.ProdPunto.Size = New System.Drawing.Size(56, 22)
        Me.ProdPunto.TabIndex = 58
        Me.ProdPunto.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(337, 207)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(16, 16)
        Me.Label27.TabIndex = 57
        Me.Label27.Text = ">"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(107, 207)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(16, 16)
        Me.Label30.TabIndex = 56
        Me.Label30.Text = "<"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(49, 208)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(52, 13)
        Me.Label23.TabIndex = 55
        Me.Label23.Text = "= A X B ="
        '
        'NombreVC_P
        '
        Me.NombreVC_P.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NombreVC_P.Location = New System.Drawing.Point(16, 203)
        Me.NombreVC_P.Name = "NombreVC_P"
        Me.NombreVC_P.Size = New System.Drawing.Size(27, 22)
        Me.NombreVC_P.TabIndex = 54
        Me.NombreVC_P.Text = "C"
        Me.NombreVC_P.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(295, 115)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(16, 16)
        Me.Label68.TabIndex = 53
        Me.Label68.Text = ">"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(61, 115)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(16, 16)
        Me.Label67.TabIndex = 52
        Me.Label67.Text = "<"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(11, 41)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(152, 13)
        Me.Label66.TabIndex = 51
        Me.Label66.Text = "VECTORES A MULTIPLICAR:"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(6, 16)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(249, 16)
        Me.Label22.TabIndex = 50
        Me.Label22.Text = "PRODUCTOS ENTRE  VECTORES"
        '
        'NombreVB_P
        '
        Me.NombreVB_P.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NombreVB_P.Location = New System.Drawing.Point(17, 111)
        Me.NombreVB_P.Name = "NombreVB_P"
        Me.NombreVB_P.Size = New System.Drawing.Size(27, 22)
        Me.NombreVB_P.TabIndex = 48
        Me.NombreVB_P.Text = "B"
        Me.NombreVB_P.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NombreVA_P
        '
        Me.NombreVA_P.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NombreVA_P.Location = New System.Drawing.Point(17, 69)
        Me.NombreVA_P.Name = "NombreVA_P"
        Me.NombreVA_P.Size = New System.Drawing.Size(27, 22)
        Me.NombreVA_P.TabIndex = 47
        Me.NombreVA_P.Text = "A"
        Me.NombreVA_P.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CalculaProductos
        '
        Me.CalculaProductos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalculaProductos.Location = New System.Drawing.Point(14, 162)
        Me.CalculaProductos.Name = "CalculaProductos"
        Me.CalculaProductos.Size = New System.Drawing.Size(156, 28)
        Me.CalculaProductos.TabIndex = 45
        Me.CalculaProductos.Text = "CALCULAR PRODUCTOS"
        Me.CalculaProductos.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(297, 228)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(17, 16)
        Me.Label24.TabIndex = 42
        Me.Label24.Text = "Z"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(221, 229)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(18, 16)
        Me.Label25.TabIndex = 41
        Me.Label25.Text = "Y"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(146, 229)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(17, 16)
        Me.Label26.TabIndex = 40
        Me.Label26.Text = "X"
        '
        'ZVC_P
        '
        Me.ZVC_P.Enabled = False
        Me.ZVC_P.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZVC_P.Location = New System.Drawing.Point(275, 204)
        Me.ZVC_P.Name = "ZVC_P"
        Me.ZVC_P.Size = New System.Drawing.Size(56, 22)
        Me.ZVC_P.TabIndex = 38
        Me.ZVC_P.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(260, 203)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(16, 24)
        Me.Label28.TabIndex = 37
        Me.Label28.Text = ","
        '
        'YVC_P
        '
        Me.YVC_P.Enabled = False
        Me.YVC_P.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YVC_P.Location = New System.Drawing.Point(199, 205)
        Me.YVC_P.Name = "YVC_P"
        Me.YVC_P.Size = New System.Drawing.Size(56, 22)
        Me.YVC_P.TabIndex = 36
        Me.YVC_P.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(181, 202)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(16, 24)
        Me.Label29.TabIndex = 35
        Me.Label29.Text = ","
        '
        'XVC_P
        '
        Me.XVC_P.Enabled = False
        Me.XVC_P.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XVC_P.Location = New System.Drawing.Point(123, 205)
        Me.XVC_P.Name = "XVC_P"
        Me.XVC_P.Size = New System.Drawing.Size(56, 22)
        Me.XVC_P.TabIndex = 34
        Me.XVC_P.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ZVB_P
        '
        Me.ZVB_P.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZVB_P.Location = New System.Drawing.Point(232, 112)
        Me.ZVB_P.Name = "ZVB_P"
        Me.ZVB_P.Size = New System.Drawing.Size(56, 22)
        Me.ZVB_P.TabIndex = 28
        Me.ZVB_P.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(217, 111)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(16, 24)
        Me.Label56.TabIndex = 27
        Me.Label56.Text = ","
        '
        'YVB_P
        '
        Me.YVB_P.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YVB_P.Location = New System.Drawing.Point(156, 113)
        Me.YVB_P.Name = "YVB_P"
        Me.YVB_P.Size = New System.Drawing.Size(56, 22)
        Me.YVB_P.TabIndex = 26
        Me.YVB_P.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(138, 110)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(16, 24)
        Me.Label57.TabIndex = 25
        Me.Label57.Text = ","
        '
        'XVB_P
        '
        Me.XVB_P.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XVB_P.Location = New System.Drawing.Point(80, 113)
        Me.XVB_P.Name = "XVB_P"
        Me.XVB_P.Size = New System.Drawing.Size(55, 22)
        Me.XVB_P.TabIndex = 24
        Me.XVB_P.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(253, 92)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(17, 16)
        Me.Label59.TabIndex = 20
        Me.Label59.Text = "Z"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(179, 93)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(18, 16)
        Me.Label60.TabIndex = 19
        Me.Label60.Text = "Y"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(102, 92)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(17, 16)
        Me.Label61.TabIndex = 18
        Me.Label61.Text = "X"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(295, 70)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(16, 16)
        Me.Label62.TabIndex = 17
        Me.Label62.Text = ">"
        '
        'ZVA_P
        '
        Me.ZVA_P.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZVA_P.Location = New System.Drawing.Point(232, 68)
        Me.ZVA_P.Name = "ZVA_P"
        Me.ZVA_P.Size = New System.Drawing.Size(56, 22)
        Me.ZVA_P.TabIndex = 16
        Me.ZVA_P.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(217, 67)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(16, 24)
        Me.Label63.TabIndex = 15
        Me.Label63.Text = ","
        '
        'YVA_P
        '
        Me.YVA_P.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YVA_P.Location = New System.Drawing.Point(156, 69)
        Me.YVA_P.Name = "YVA_P"
        Me.YVA_P.Size = New System.Drawing.Size(56, 22)
        Me.YVA_P.TabIndex = 14
        Me.YVA_P.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(138, 66)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(16, 24)
        Me.Label64.TabIndex = 13
        Me.Label64.Text = ","
        '
        'XVA_P
        '
        Me.XVA_P.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XVA_P.Location = New System.Drawing.Point(80, 69)
        Me.XVA_P.Name = "XVA_P"
        Me.XVA_P.Size = New System.Drawing.Size(56, 22)
        Me.XVA_P.TabIndex = 12
        Me.XVA_P.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(61, 70)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(16, 16)
        Me.Label65.TabIndex = 11
        Me.Label65.Text = "<"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.AgregarRecta1)
        Me.TabPage3.Controls.Add(Me.GroupBox7)
        Me.TabPage3.Controls.Add(Me.GroupBox6)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(429, 445)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "RECTA-1"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'AgregarRecta1
        '
        Me.AgregarRecta1.Location = New System.Drawing.Point(334, 407)
        Me.AgregarRecta1.Name = "AgregarRecta1"
        Me.AgregarRecta1.Size = New System.Drawing.Size(86, 35)
        Me.AgregarRecta1.TabIndex = 24
        Me.AgregarRecta1.Text = "AGREGAR LUGAR"
        Me.AgregarRecta1.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.NP_R1)
        Me.GroupBox7.Controls.Add(Me.Label53)
        Me.GroupBox7.Controls.Add(Me.Label52)
        Me.GroupBox7.Controls.Add(Me.Tfin_R1)
        Me.GroupBox7.Controls.Add(Me.Tini_R1)
        Me.GroupBox7.Controls.Add(Me.Label51)
        Me.GroupBox7.Controls.Add(Me.Label50)
        Me.GroupBox7.Controls.Add(Me.EtiquetaRecta1)
        Me.GroupBox7.Controls.Add(Me.Label49)
        Me.GroupBox7.Location = New System.Drawing.Point(9, 329)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(410, 72)
        Me.GroupBox7.TabIndex = 1
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "DATOS GRAFICO"
        '
        'NP_R1
        '
        Me.NP_R1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NP_R1.Location = New System.Drawing.Point(282, 40)
        Me.NP_R1.Name = "NP_R1"
        Me.NP_R1.Size = New System.Drawing.Size(40, 22)
        Me.NP_R1.TabIndex = 22
        Me.NP_R1.Text = "5"
        Me.NP_R1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(323, 42)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(71, 16)
        Me.Label53.TabIndex = 22
        Me.Label53.Text = "PUNTOS"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(264, 38)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(16, 24)
        Me.Label52.TabIndex = 21
        Me.Label52.Text = ","
        '
        'Tfin_R1
        '
        Me.Tfin_R1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tfin_R1.Location = New System.Drawing.Point(222, 38)
        Me.Tfin_R1.Name = "Tfin_R1"
        Me.Tfin_R1.Size = New System.Drawing.Size(40, 22)
        Me.Tfin_R1.TabIndex = 21
        Me.Tfin_R1.Text = "2"
        Me.Tfin_R1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tini_R1
        '
        Me.Tini_R1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tini_R1.Location = New System.Drawing.Point(126, 38)
        Me.Tini_R1.Name = "Tini_R1"
        Me.Tini_R1.Size = New System.Drawing.Size(40, 22)
        Me.Tini_R1.TabIndex = 20
        Me.Tini_R1.Text = "-2"
        Me.Tini_R1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(170, 34)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(51, 24)
        Me.Label51.TabIndex = 18
        Me.Label51.Text = "≤ t ≤"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(128, 16)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(182, 16)
        Me.Label50.TabIndex = 17
        Me.Label50.Text = "EVALUAR RECTA PARA:"
        '
        'EtiquetaRecta1
        '
        Me.EtiquetaRecta1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiquetaRecta1.Location = New System.Drawing.Point(24, 37)
        Me.EtiquetaRecta1.Name = "EtiquetaRecta1"
        Me.EtiquetaRecta1.Size = New System.Drawing.Size(56, 22)
        Me.EtiquetaRecta1.TabIndex = 19
        Me.EtiquetaRecta1.Text = "L"
        Me.EtiquetaRecta1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(9, 16)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(88, 16)
        Me.Label49.TabIndex = 15
        Me.Label49.Text = "ETIQUETA:"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.FS_EtiquetaTIgual)
        Me.GroupBox6.Controls.Add(Me.FS_ZConstante)
        Me.GroupBox6.Controls.Add(Me.FS_YConstante)
        Me.GroupBox6.Controls.Add(Me.FS_XConstante)
        Me.GroupBox6.Controls.Add(Me.FS_EtiquetaZConstante)
        Me.GroupBox6.Controls.Add(Me.FS_EtiquetaYConstante)
        Me.GroupBox6.Controls.Add(Me.FS_EtiquetaXConstante)
        Me.GroupBox6.Controls.Add(Me.FS_IncluirZ)
        Me.GroupBox6.Controls.Add(Me.FS_IncluirY)
        Me.GroupBox6.Controls.Add(Me.FS_IncluirX)
        Me.GroupBox6.Controls.Add(Me.FS_VdZ)
        Me.GroupBox6.Controls.Add(Me.FS_PiZ)
        Me.GroupBox6.Controls.Add(Me.FS_Z)
        Me.GroupBox6.Controls.Add(Me.FS_LineaZ)
        Me.GroupBox6.Controls.Add(Me.FS_VdY)
        Me.GroupBox6.Controls.Add(Me.FS_PiY)
        Me.GroupBox6.Controls.Add(Me.FS_Y)
        Me.GroupBox6.Controls.Add(Me.FS_LineaY)
        Me.GroupBox6.Controls.Add(Me.FS_IgualYZ)
        Me.GroupBox6.Controls.Add(Me.FS_VdX)
        Me.GroupBox6.Controls.Add(Me.FS_PiX)
        Me.GroupBox6.Controls.Add(Me.FS_X)
        Me.GroupBox6.Controls.Add(Me.FP_tY)
        Me.GroupBox6.Controls.Add(Me.FP_VdY)
        Me.GroupBox6.Controls.Add(Me.FP_PiY)
        Me.GroupBox6.Controls.Add(Me.FP_Y)
        Me.GroupBox6.Controls.Add(Me.FP_MASY)
        Me.GroupBox6.Controls.Add(Me.FP_tZ)
        Me.GroupBox6.Controls.Add(Me.FP_VdZ)
        Me.GroupBox6.Controls.Add(Me.FP_PiZ)
        Me.GroupBox6.Controls.Add(Me.FP_Z)
        Me.GroupBox6.Controls.Add(Me.FP_MASZ)
        Me.GroupBox6.Controls.Add(Me.FP_tX)
        Me.GroupBox6.Controls.Add(Me.FP_VdX)
        Me.GroupBox6.Controls.Add(Me.FP_PiX)
        Me.GroupBox6.Controls.Add(Me.FP_X)
        Me.GroupBox6.Controls.Add(Me.DeterminaFormasRestantes)
        Me.GroupBox6.Controls.Add(Me.OpcionFormaSimetrica)
        Me.GroupBox6.Controls.Add(Me.OpcionFormaParametrica)
        Me.GroupBox6.Controls.Add(Me.FV_VdZ)
        Me.GroupBox6.Controls.Add(Me.FV_VdY)
        Me.GroupBox6.Controls.Add(Me.FV_VdX)
        Me.GroupBox6.Controls.Add(Me.FV_Coma3)
        Me.GroupBox6.Controls.Add(Me.FV_Coma4)
        Me.GroupBox6.Controls.Add(Me.FV_CorcheteFinal)
        Me.GroupBox6.Controls.Add(Me.FV_PiZ)
        Me.GroupBox6.Controls.Add(Me.FV_PiY)
        Me.GroupBox6.Controls.Add(Me.FV_PiX)
        Me.GroupBox6.Controls.Add(Me.FV_XYZ)
        Me.GroupBox6.Controls.Add(Me.OpcionFormaVectorial)
        Me.GroupBox6.Controls.Add(Me.Label11)
        Me.GroupBox6.Controls.Add(Me.Label10)
        Me.GroupBox6.Controls.Add(Me.FV_Coma1)
        Me.GroupBox6.Controls.Add(Me.FV_Coma2)
        Me.GroupBox6.Controls.Add(Me.FP_MASX)
        Me.GroupBox6.Controls.Add(Me.FS_LineaX)
        Me.GroupBox6.Controls.Add(Me.FS_IgualXY)
        Me.GroupBox6.Controls.Add(Me.FV_SignoSuma)
        Me.GroupBox6.Location = New System.Drawing.Point(8, 11)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(412, 317)
        Me.GroupBox6.TabIndex = 0
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "DATOS NUMERICOS"
        '
        'FS_EtiquetaTIgual
        '
        Me.FS_EtiquetaTIgual.AutoSize = True
        Me.FS_EtiquetaTIgual.Enabled = False
        Me.FS_EtiquetaTIgual.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FS_EtiquetaTIgual.Location = New System.Drawing.Point(1, 250)
        Me.FS_EtiquetaTIgual.Name = "FS_EtiquetaTIgual"
        Me.FS_EtiquetaTIgual.Size = New System.Drawing.Size(30, 20)
        Me.FS_EtiquetaTIgual.TabIndex = 78
        Me.FS_EtiquetaTIgual.Text = "t ="
        '
        'FS_ZConstante
        '
        Me.FS_ZConstante.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FS_ZConstante.Location = New System.Drawing.Point(346, 283)
        Me.FS_ZConstante.Name = "FS_ZConstante"
        Me.FS_ZConstante.Size = New System.Drawing.Size(42, 22)
        Me.FS_ZConstante.TabIndex = 77
        Me.FS_ZConstante.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FS_ZConstante.Visible = False
        '
        'FS_YConstante
        '
        Me.FS_YConstante.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FS_YConstante.Location = New System.Drawing.Point(346, 260)
        Me.FS_YConstante.Name = "FS_YConstante"
        Me.FS_YConstante.Size = New System.Drawing.Size(42, 22)
        Me.FS_YConstante.TabIndex = 76
        Me.FS_YConstante.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FS_YConstante.Visible = False
        '
        'FS_XConstante
        '
        Me.FS_XConstante.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FS_XConstante.Location = New System.Drawing.Point(346, 237)
        Me.FS_XConstante.Name = "FS_XConstante"
        Me.FS_XConstante.Size = New System.Drawing.Size(42, 22)
        Me.FS_XConstante.TabIndex = 75
        Me.FS_XConstante.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FS_XConstante.Visible = False
        '
        'FS_EtiquetaZConstante
        '
        Me.FS_EtiquetaZConstante.AutoSize = True
        Me.FS_EtiquetaZConstante.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FS_EtiquetaZConstante.Location = New System.Drawing.Point(318, 287)
        Me.FS_EtiquetaZConstante.Name = "FS_EtiquetaZConstante"
        Me.FS_EtiquetaZConstante.Size = New System.Drawing.Size(25, 16)
        Me.FS_EtiquetaZConstante.TabIndex = 74
        Me.FS_EtiquetaZConstante.Text = "Z="
        Me.FS_EtiquetaZConstante.Visible = False
        '
        'FS_EtiquetaYConstante
        '
        Me.FS_EtiquetaYConstante.AutoSize = True
        Me.FS_EtiquetaYConstante.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FS_EtiquetaYConstante.Location = New System.Drawing.Point(317, 264)
        Me.FS_EtiquetaYConstante.Name = "FS_EtiquetaYConstante"
        Me.FS_EtiquetaYConstante.Size = New System.Drawing.Size(26, 16)
        Me.FS_EtiquetaYConstante.TabIndex = 73
        Me.FS_EtiquetaYConstante.Text = "Y="
        Me.FS_EtiquetaYConstante.Visible = False
        '
        'FS_EtiquetaXConstante
        '
        Me.FS_EtiquetaXConstante.AutoSize = True
        Me.FS_EtiquetaXConstante.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FS_EtiquetaXConstante.Location = New System.Drawing.Point(318, 240)
        Me.FS_EtiquetaXConstante.Name = "FS_EtiquetaXConstante"
        Me.FS_EtiquetaXConstante.Size = New System.Drawing.Size(25, 16)
        Me.FS_EtiquetaXConstante.TabIndex = 72
        Me.FS_EtiquetaXConstante.Text = "X="
        Me.FS_EtiquetaXConstante.Visible = False
        '
        'FS_IncluirZ
        '
        Me.FS_IncluirZ.AutoSize = True
        Me.FS_IncluirZ.Checked = True
        Me.FS_IncluirZ.CheckState = System.Windows.Forms.CheckState.Checked
        Me.FS_IncluirZ.Enabled = False
        Me.FS_IncluirZ.Location = New System.Drawing.Point(195, 292)
        Me.FS_IncluirZ.Name = "FS_IncluirZ"
        Me.FS_IncluirZ.Size = New System.Drawing.Size(79, 17)
        Me.FS_IncluirZ.TabIndex = 71
        Me.FS_IncluirZ.Text = "INCLUIR Z"
        Me.FS_IncluirZ.UseVisualStyleBackColor = True
        '
        'FS_IncluirY
        '
        Me.FS_IncluirY.AutoSize = True
        Me.FS_IncluirY.Checked = True
        Me.FS_IncluirY.CheckState = System.Windows.Forms.CheckState.Checked
        Me.FS_IncluirY.Enabled = False
        Me.FS_IncluirY.Location = New System.Drawing.Point(101, 291)
        Me.FS_IncluirY.Name = "FS_IncluirY"
        Me.FS_IncluirY.Size = New System.Drawing.Size(79, 17)
        Me.FS_IncluirY.TabIndex = 70
        Me.FS_IncluirY.Text = "INCLUIR Y"
        Me.FS_IncluirY.UseVisualStyleBackColor = True
        '
        'FS_IncluirX
        '
        Me.FS_IncluirX.AutoSize = True
        Me.FS_IncluirX.Checked = True
        Me.FS_IncluirX.CheckState = System.Windows.Forms.CheckState.Checked
        Me.FS_IncluirX.Enabled = False
        Me.FS_IncluirX.Location = New System.Drawing.Point(10, 291)
        Me.FS_IncluirX.Name = "FS_IncluirX"
        Me.FS_IncluirX.Size = New System.Drawing.Size(79, 17)
        Me.FS_IncluirX.TabIndex = 69
        Me.FS_IncluirX.Text = "INCLUIR X"
        Me.FS_IncluirX.UseVisualStyleBackColor = True
        '
        'FS_VdZ
        '
        Me.FS_VdZ.Enabled = False
        Me.FS_VdZ.Location = New System.Drawing.Point(241, 264)
        Me.FS_VdZ.Name = "FS_VdZ"
        Me.FS_VdZ.Size = New System.Drawing.Size(40, 20)
        Me.FS_VdZ.TabIndex = 18
        Me.FS_VdZ.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FS_PiZ
        '
        Me.FS_PiZ.Enabled = False
        Me.FS_PiZ.Location = New System.Drawing.Point(255, 238)
        Me.FS_PiZ.Name = "FS_PiZ"
        Me.FS_PiZ.Size = New System.Drawing.Size(40, 20)
        Me.FS_PiZ.TabIndex = 17
        Me.FS_PiZ.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FS_Z
        '
        Me.FS_Z.AutoSize = True
        Me.FS_Z.Enabled = False
        Me.FS_Z.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FS_Z.Location = New System.Drawing.Point(222, 234)
        Me.FS_Z.Name = "FS_Z"
        Me.FS_Z.Size = New System.Drawing.Size(33, 24)
        Me.FS_Z.TabIndex = 65
        Me.FS_Z.Text = "z -"
        '
        'FS_LineaZ
        '
        Me.FS_LineaZ.AutoSize = True
        Me.FS_LineaZ.Enabled = False
        Me.FS_LineaZ.Location = New System.Drawing.Point(221, 248)
        Me.FS_LineaZ.Name = "FS_LineaZ"
        Me.FS_LineaZ.Size = New System.Drawing.Size(79, 13)
        Me.FS_LineaZ.TabIndex = 67
        Me.FS_LineaZ.Text = "____________"
        '
        'FS_VdY
        '
        Me.FS_VdY.Enabled = False
        Me.FS_VdY.Location = New System.Drawing.Point(147, 265)
        Me.FS_VdY.Name = "FS_VdY"
        Me.FS_VdY.Size = New System.Drawing.Size(40, 20)
        Me.FS_VdY.TabIndex = 16
        Me.FS_VdY.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FS_PiY
        '
        Me.FS_PiY.Enabled = False
    End Sub

End Class
