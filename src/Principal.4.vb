' Converts a straight line in space between its vectorial, parametric and symmetric forms. It also
' builds the vector equation of a second line, either from a known point and a direction or from
' two points A and B, and computes the dot product, angle and cross product of two vectors. Each
' button handler first calls a checker that returns True only when its required TextBoxes are
' non-empty; otherwise the checker shows a message, focuses the first empty box and returns False.
' Results are written back into TextBoxes as text, and the Agregar buttons are enabled only after
' a calculation succeeds. Adding vectors appends checked items to ListadoLugaresGeometricos and
' encoded strings to LugaresGeometricos at index NLugares, then enables BotonGraficar.
Imports System.Math
Partial Public Class Principal
    Inherits Form
    ''' <summary>
    ''' Validates the symmetric form. For each axis whose Incluir box is unchecked, it requires a
    ''' constant and then writes that constant into the Pi box and 0 into the Vd box, so the later
    ''' Pi and Vd checks pass for that axis. The function therefore changes the form and is not only
    ''' a check. Opcion True adds the checks for the t range, label and point count;
    ''' DeterminaFormasRestantes passes False because only the line itself is needed there.
    ''' </summary>
    Function VerificaDatosCompletosFormaSimetricaR1(Opcion As Boolean) As Boolean
        Dim Reporte As Boolean = False
        If FS_IncluirX.Checked = False Then
            If FS_XConstante.Text = "" Then
                MsgBox("DEBE INDICAR QUE VALOR CONSTANTE TIENE X PARA ESTA RECTA")
                FS_XConstante.Focus()
                GoTo Salida
            End If
            ' The copy happens before the remaining checks, so it stays even if a later field is
            ' missing. For example, X excluded with constant 3 leaves Pi X "3" and Vd X "0": the
            ' line keeps x = 3 for every t.
            FS_PiX.Text = FS_XConstante.Text
            FS_VdX.Text = 0
        End If
        If FS_IncluirY.Checked = False Then
            If FS_YConstante.Text = "" Then
                MsgBox("DEBE INDICAR QUE VALOR CONSTANTE TIENE Y PARA ESTA RECTA")
                FS_YConstante.Focus()
                GoTo Salida
            End If
            FS_PiY.Text = FS_YConstante.Text
            FS_VdY.Text = 0
        End If
        If FS_IncluirZ.Checked = False Then
            If FS_ZConstante.Text = "" Then
                MsgBox("DEBE INDICAR QUE VALOR CONSTANTE TIENE Z PARA ESTA RECTA")
                FS_ZConstante.Focus()
                GoTo Salida
            End If
            FS_PiZ.Text = FS_ZConstante.Text
            FS_VdZ.Text = 0
        End If
        ' Exit Function leaves Reporte's value unused and returns the default Boolean, False, just
        ' as the GoTo Salida exits do.
        If FS_PiX.Text = "" Then
            MsgBox("DEBE INDICAR LA COMPONENTE X DEL VECTOR DEL ORIGEN AL PUNTO CONOCIDO")
            FS_PiX.Focus()
            Exit Function
        End If
        If FS_PiY.Text = "" Then
            MsgBox("DEBE INDICAR LA COMPONENTE Y DEL VECTOR DEL ORIGEN AL PUNTO CONOCIDO")
            FS_PiY.Focus()
            Exit Function
        End If
        If FS_PiZ.Text = "" Then
            MsgBox("DEBE INDICAR LA COMPONENTE Z DEL VECTOR DEL ORIGEN AL PUNTO CONOCIDO")
            FS_PiZ.Focus()
            Exit Function
        End If
        If FS_VdX.Text = "" Then
            MsgBox("DEBE INDICAR LA COMPONENTE X DEL VECTOR DIRECTOR")
            FS_VdX.Focus()
            Exit Function
        End If
        If FS_VdY.Text = "" Then
            MsgBox("DEBE INDICAR LA COMPONENTE Y DEL VECTOR DIRECTOR")
            FS_VdY.Focus()
            Exit Function
        End If
        If FS_VdZ.Text = "" Then
            MsgBox("DEBE INDICAR LA COMPONENTE Z DEL VECTOR DIRECTOR")
            FS_VdZ.Focus()
            Exit Function
        End If
        ' The four remaining fields are required only when Opcion is True, that is, when points of
        ' the line are to be generated over an interval of t.
        If Tini_R1.Text = "" And Opcion Then
            MsgBox("DEBE INDICAR EL VALOR INICIAL DE t PARA CALCULAR PUNTOS DE LA RECTA")
            Tini_R1.Focus()
            Exit Function
        End If
        If Tfin_R1.Text = "" And Opcion Then
            MsgBox("DEBE INDICAR EL VALOR FINAL DE t PARA CALCULAR PUNTOS DE LA RECTA")
            Tfin_R1.Focus()
            Exit Function
        End If
        If EtiquetaRecta1.Text = "" And Opcion Then
            MsgBox("DEBE INDICAR UNA ETIQUETA PARA LA RECTA")
            EtiquetaRecta1.Focus()
            Exit Function
        End If
        If NP_R1.Text = "" And Opcion Then
            MsgBox("DEBE INDICAR CUANTOS PUNTOS DESEA GENERAR DE LA RECTA PARA EL INTERVALO DADO DE t")
            NP_R1.Focus()
            Exit Function
        End If
        ' Reached only when every required field is filled. Salida is also the target of the early
        ' GoTo exits, where Reporte is still False.
        Reporte = True
Salida:
        Return Reporte
    End Function
    ''' <summary>
    ''' The checked form option is the source form. Once its checker passes with Opcion False, the
    ''' other forms are derived from it. The vectorial and parametric forms share the same point and
    ''' direction, so going between them copies the six values. The symmetric form is filled axis by
    ''' axis, and an axis with zero direction becomes a constant.
    ''' </summary>
    Private Sub DeterminaFormasRestantes_Click(sender As Object, e As EventArgs) Handles DeterminaFormasRestantes.Click
        If OpcionFormaVectorial.Checked = True Then
            If VerificaDatosCompletosFormaVectorialR1(False) = True Then
                FP_PiX.Text = FV_PiX.Text
                FP_PiY.Text = FV_PiY.Text
                FP_PiZ.Text = FV_PiZ.Text
                FP_VdX.Text = FV_VdX.Text
                FP_VdY.Text = FV_VdY.Text
                FP_VdZ.Text = FV_VdZ.Text
                ' Val reads the Text as the rest of the program does, so "0" and "0.0" both count as
                ' zero, and text that is not a number counts as its leading number. A zero direction
                ' component means that coordinate is constant, so the symmetric form cannot divide by
                ' it and shows it as a constant instead.
                If Val(FV_VdX.Text) = 0 Then
                    FS_IncluirX.Checked = False
                    FS_XConstante.Text = FV_PiX.Text
                Else
                    FS_IncluirX.Checked = True
                    FS_PiX.Text = FV_PiX.Text
                    FS_VdX.Text = FV_VdX.Text
                End If
                If Val(FV_VdY.Text) = 0 Then
                    FS_IncluirY.Checked = False
                    FS_YConstante.Text = FV_PiY.Text
                Else
                    FS_IncluirY.Checked = True
                    FS_PiY.Text = FV_PiY.Text
                    FS_VdY.Text = FV_VdY.Text
                End If
                If Val(FV_VdZ.Text) = 0 Then
                    FS_IncluirZ.Checked = False
                    FS_ZConstante.Text = FV_PiZ.Text
                Else
                    FS_IncluirZ.Checked = True
                    FS_PiZ.Text = FV_PiZ.Text
                    FS_VdZ.Text = FV_VdZ.Text
                End If
            End If
        End If
        ' The parametric source is first copied into the vectorial boxes, so the symmetric
        ' derivation below reads the FV_ boxes exactly as the vectorial branch does.
        If OpcionFormaParametrica.Checked = True Then
            If VerificaDatosCompletosParametricaR1(False) = True Then
                FV_PiX.Text = FP_PiX.Text
                FV_PiY.Text = FP_PiY.Text
                FV_PiZ.Text = FP_PiZ.Text
                FV_VdX.Text = FP_VdX.Text
                FV_VdY.Text = FP_VdY.Text
                FV_VdZ.Text = FP_VdZ.Text
                If Val(FV_VdX.Text) = 0 Then
                    FS_IncluirX.Checked = False
                    FS_XConstante.Text = FV_PiX.Text
                Else
                    FS_IncluirX.Checked = True
                    FS_PiX.Text = FV_PiX.Text
                    FS_VdX.Text = FV_VdX.Text
                End If
                If Val(FV_VdY.Text) = 0 Then
                    FS_IncluirY.Checked = False
                    FS_YConstante.Text = FV_PiY.Text
                Else
                    FS_IncluirY.Checked = True
                    FS_PiY.Text = FV_PiY.Text
                    FS_VdY.Text = FV_VdY.Text
                End If
                If Val(FV_VdZ.Text) = 0 Then
                    FS_IncluirZ.Checked = False
                    FS_ZConstante.Text = FV_PiZ.Text
                Else
                    FS_IncluirZ.Checked = True
                    FS_PiZ.Text = FV_PiZ.Text
                    FS_VdZ.Text = FV_VdZ.Text
                End If
            End If
        End If
        ' The symmetric source fills only the vectorial boxes; the parametric boxes are not
        ' updated in this branch. An excluded axis becomes a point coordinate equal to its
        ' constant with direction 0. For example, X constant 4 gives a point x of 4 and a
        ' direction x of 0.
        If OpcionFormaSimetrica.Checked = True Then
            If VerificaDatosCompletosFormaSimetricaR1(False) = True Then
                ' The checker has already copied each excluded axis's constant into its FS_Pi box
                ' and 0 into its FS_Vd box, so both branches produce the same values for that
                ' axis.
                If FS_IncluirX.Checked = True Then
                    FV_PiX.Text = FS_PiX.Text
                    FV_VdX.Text = FS_VdX.Text
                Else
                    FV_PiX.Text = FS_XConstante.Text
                    FV_VdX.Text = 0
                End If
                If FS_IncluirY.Checked = True Then
                    FV_PiY.Text = FS_PiY.Text
                    FV_VdY.Text = FS_VdY.Text
                Else
                    FV_PiY.Text = FS_YConstante.Text
                    FV_VdY.Text = 0
                End If
                If FS_IncluirZ.Checked = True Then
                    FV_PiZ.Text = FS_PiZ.Text
                    FV_VdZ.Text = FS_VdZ.Text
                Else
                    FV_PiZ.Text = FS_ZConstante.Text
                    FV_VdZ.Text = 0
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Enables or disables, as one group, every control of the point-and-direction input: labels,
    ''' brackets, commas and the six value boxes. A disabled group cannot be edited while the other
    ''' method is in use.
    ''' </summary>
    Sub HabilitacionControlesCalcularVectorialConVdyPc(Opcion As Boolean)
        R2_EtiquetaPc.Enabled = Opcion
        R2_EtiquetaVd.Enabled = Opcion
        R2_Corchete1Vd.Enabled = Opcion
        R2_Corchete2Vd.Enabled = Opcion
        R2_Parentesis1Pc.Enabled = Opcion
        R2_Parentesis2Pc.Enabled = Opcion
        R2_ComaXYPc.Enabled = Opcion
        R2_ComaYZPc.Enabled = Opcion
        R2_ComaXYVd.Enabled = Opcion
        R2_ComaYZVd.Enabled = Opcion
        R2_VdX.Enabled = Opcion
        R2_VdY.Enabled = Opcion
        R2_VdZ.Enabled = Opcion
        R2_PcX.Enabled = Opcion
        R2_PcY.Enabled = Opcion
        R2_PcZ.Enabled = Opcion
        R2_EtiquetaXVdPc.Enabled = Opcion
        R2_EtiquetaYVdPc.Enabled = Opcion
        R2_EtiquetaZVdPc.Enabled = Opcion
    End Sub
    ''' <summary>
    ''' Does the same for the two-point input. This group also includes the choices of which point
    ''' is the known point (UsarA or UsarB) and which difference is the direction (UsarAB or
    ''' UsarBA).
    ''' </summary>
    Sub HabilitacionControlesCalcularVectorialConAyB(Opcion As Boolean)
        R2_NombrePcA.Enabled = Opcion
        R2_NombrePcB.Enabled = Opcion
        R2_Parentesis1PcA.Enabled = Opcion
        R2_Parentesis2PcA.Enabled = Opcion
        R2_Parentesis1PcB.Enabled = Opcion
        R2_Parentesis2PcB.Enabled = Opcion
        R2_ComaXYPcA.Enabled = Opcion
        R2_ComaYZPcA.Enabled = Opcion
        R2_ComaXYPcB.Enabled = Opcion
        R2_ComaYZPcB.Enabled = Opcion
        R2_PAX.Enabled = Opcion
        R2_PAY.Enabled = Opcion
        R2_PAZ.Enabled = Opcion
        R2_PBX.Enabled = Opcion
        R2_PBY.Enabled = Opcion
        R2_PBZ.Enabled = Opcion
        R2_ElegirPCEcuacion.Enabled = Opcion
        R2_ElegirVDEcuacion.Enabled = Opcion
        R2_UsarA.Enabled = Opcion
        R2_UsarB.Enabled = Opcion
        R2_UsarAB.Enabled = Opcion
        R2_UsarBA.Enabled = Opcion
        R2_ElegirAoB.Enabled = Opcion
        R2_ElegirABoBA.Enabled = Opcion
        R2_EtiquetaXPAB.Enabled = Opcion
        R2_EtiquetaYPAB.Enabled = Opcion
        R2_EtiquetaZPAB.Enabled = Opcion
    End Sub
    ''' <summary>
    ''' Switching the input method disables AgregarR2, so an equation computed under the other
    ''' method cannot be added until CalculaEcuacionR2 runs again.
    ''' </summary>
    Private Sub OpcionCalculaVectorialConVdyPc_Click(sender As Object, e As EventArgs) Handles OpcionCalculaVectorialConVdyPc.Click
        HabilitacionControlesCalcularVectorialConVdyPc(True)
        HabilitacionControlesCalcularVectorialConAyB(False)
        AgregarR2.Enabled = False
    End Sub
    Private Sub OpcionCalculaVectorialConAyB_CheckedChanged(sender As Object, e As EventArgs) Handles OpcionCalculaVectorialConAyB.CheckedChanged
        HabilitacionControlesCalcularVectorialConVdyPc(False)
        HabilitacionControlesCalcularVectorialConAyB(True)
        AgregarR2.Enabled = False
    End Sub
    ''' <summary>
    ''' Builds the text "&lt;x,y,z&gt;=&lt;px,py,pz&gt; + t &lt;vx,vy,vz&gt;". In the
    ''' point-and-direction branch the boxes are used exactly as typed, with no numeric parsing.
    ''' </summary>
    Private Sub CalculaEcuacionR2_Click(sender As Object, e As EventArgs) Handles CalculaEcuacionR2.Click
        If OpcionCalculaVectorialConVdyPc.Checked = True Then
            If VerificaDatosCompletosOpcionCalculaVectorialConVdyPc() = True Then
                EcuacionVectorial.Text = "<x,y,z>=<" & R2_PcX.Text & "," & R2_PcY.Text & "," & R2_PcZ.Text & "> + t <" & R2_VdX.Text & "," & R2_VdY.Text & "," & R2_VdZ.Text & ">"
                AgregarR2.Enabled = True
            End If
        End If
        If OpcionCalculaVectorialConAyB.Checked = True Then
            If VerificaDatosCompletosOpcionCalculaVectorialConAyB() = True Then
                ' The two-point branch writes the chosen point into the R2_Pc boxes and the
                ' direction into the R2_Vd boxes. The equation text below then reads the same
                ' boxes whichever method supplied them. If neither point option is checked, the Pc
                ' boxes keep whatever they held before.
                If R2_UsarA.Checked = True Then
                    R2_PcX.Text = R2_PAX.Text
                    R2_PcY.Text = R2_PAY.Text
                    R2_PcZ.Text = R2_PAZ.Text
                End If
                If R2_UsarB.Checked = True Then
                    R2_PcX.Text = R2_PBX.Text
                    R2_PcY.Text = R2_PBY.Text
                    R2_PcZ.Text = R2_PBZ.Text
                End If
                If R2_UsarAB.Checked = True Then
                    ' UsarAB gives B minus A, and UsarBA gives A minus B. For example, A=(1,2,3)
                    ' and B=(4,6,3) give <3,4,0> and <-3,-4,0> respectively. The Double result is
                    ' stored as text.
                    R2_VdX.Text = Val(R2_PBX.Text) - Val(R2_PAX.Text)
                    R2_VdY.Text = Val(R2_PBY.Text) - Val(R2_PAY.Text)
                    R2_VdZ.Text = Val(R2_PBZ.Text) - Val(R2_PAZ.Text)
                End If
                If R2_UsarBA.Checked = True Then
                    R2_VdX.Text = Val(R2_PAX.Text) - Val(R2_PBX.Text)
                    R2_VdY.Text = Val(R2_PAY.Text) - Val(R2_PBY.Text)
                    R2_VdZ.Text = Val(R2_PAZ.Text) - Val(R2_PBZ.Text)
                End If
                AgregarR2.Enabled = True
                EcuacionVectorial.Text = "<x,y,z>=<" & R2_PcX.Text & "," & R2_PcY.Text & "," & R2_PcZ.Text & "> + t <" & R2_VdX.Text & "," & R2_VdY.Text & "," & R2_VdZ.Text & ">"
            End If
        End If
    End Sub
    ''' <summary>
    ''' Checks the three coordinates of A, then those of B, and stops at the first empty box. Only
    ''' emptiness is tested: non-numeric text passes, and Val later reads it as its leading number.
    ''' </summary>
    Function VerificaDatosCompletosOpcionCalculaVectorialConAyB() As Boolean
        If R2_PAX.Text = "" Then
            MsgBox("DEBE INCICAR PRIMERO LA COMPONENTE X DEL PUNTO A...")
            R2_PAX.Focus()
            Exit Function
        End If
        If R2_PAY.Text = "" Then
            MsgBox("DEBE INCICAR PRIMERO LA COMPONENTE Y DEL PUNTO A...")
            R2_PAY.Focus()
            Exit Function
        End If
        If R2_PAZ.Text = "" Then
            MsgBox("DEBE INCICAR PRIMERO LA COMPONENTE Z DEL PUNTO A...")
            R2_PAZ.Focus()
            Exit Function
        End If
        If R2_PBX.Text = "" Then
            MsgBox("DEBE INCICAR PRIMERO LA COMPONENTE X DEL PUNTO B...")
            R2_PBX.Focus()
            Exit Function
        End If
        If R2_PBY.Text = "" Then
            MsgBox("DEBE INCICAR PRIMERO LA COMPONENTE Y DEL PUNTO B...")
            R2_PBY.Focus()
            Exit Function
        End If
        If R2_PBZ.Text = "" Then
            MsgBox("DEBE INCICAR PRIMERO LA COMPONENTE Z DEL PUNTO B...")
            R2_PBZ.Focus()
            Exit Function
        End If
        Return True
    End Function
    ''' <summary>
    ''' Checks the direction components before the point components, and stops at the first empty
    ''' box. Exit Function returns the default False.
    ''' </summary>
    Function VerificaDatosCompletosOpcionCalculaVectorialConVdyPc() As Boolean
        If R2_VdX.Text = "" Then
            MsgBox("DEBE INCICAR PRIMERO LA COMPONENTE X DEL VECTOR DIRECTOR...")
            R2_VdX.Focus()
            Exit Function
        End If
        If R2_VdY.Text = "" Then
            MsgBox("DEBE INCICAR PRIMERO LA COMPONENTE Y DEL VECTOR DIRECTOR...")
            R2_VdY.Focus()
            Exit Function
        End If
        If R2_VdZ.Text = "" Then
            MsgBox("DEBE INCICAR PRIMERO LA COMPONENTE Z DEL VECTOR DIRECTOR...")
            R2_VdZ.Focus()
            Exit Function
        End If
        If R2_PcX.Text = "" Then
            MsgBox("DEBE INCICAR PRIMERO LA COMPONENTE X DEL PUNTO CONOCIDO...")
            R2_PcX.Focus()
            Exit Function
        End If
        If R2_PcY.Text = "" Then
            MsgBox("DEBE INCICAR PRIMERO LA COMPONENTE Y DEL PUNTO CONOCIDO...")
            R2_PcY.Focus()
            Exit Function
        End If
        If R2_PcZ.Text = "" Then
            MsgBox("DEBE INCICAR PRIMERO LA COMPONENTE Z DEL PUNTO CONOCIDO...")
            R2_PcZ.Focus()
            Exit Function
        End If
        Return True
    End Function
    ''' <summary>
    ''' After all six component boxes are filled, it computes the dot product, the angle and the
    ''' cross product of A and B from their Val readings. Each displayed result is rounded to two
    ''' decimals.
    ''' </summary>
    Private Sub CalculaProductos_Click(sender As Object, e As EventArgs) Handles CalculaProductos.Click
        Dim ProdPuntoResult, Anguloresult, AuxMagnVA, AuxMagnVB As Double
        If XVA_P.Text = "" Then
            MsgBox("DEBE INDICAR PRIMERO LA COMPONENTE X DEL VECTOR A...")
            XVA_P.Focus()
            Exit Sub
        End If
        If YVA_P.Text = "" Then
            MsgBox("DEBE INDICAR PRIMERO LA COMPONENTE Y DEL VECTOR A...")
            YVA_P.Focus()
            Exit Sub
        End If
        If ZVA_P.Text = "" Then
            MsgBox("DEBE INDICAR PRIMERO LA COMPONENTE Z DEL VECTOR A...")
            ZVA_P.Focus()
            Exit Sub
        End If
        If XVB_P.Text = "" Then
            MsgBox("DEBE INDICAR PRIMERO LA COMPONENTE X DEL VECTOR B...")
            XVB_P.Focus()
            Exit Sub
        End If
        If YVB_P.Text = "" Then
            MsgBox("DEBE INDICAR PRIMERO LA COMPONENTE Y DEL VECTOR B...")
            YVB_P.Focus()
            Exit Sub
        End If
        If ZVB_P.Text = "" Then
            MsgBox("DEBE INDICAR PRIMERO LA COMPONENTE Z DEL VECTOR B...")
            ZVB_P.Focus()
            Exit Sub
        End If
        'CALCULO DEL PRODUCTO PUNTO ENTRE VA Y VB
        ProdPuntoResult = Val(XVA_P.Text) * Val(XVB_P.Text) + Val(YVA_P.Text) * Val(YVB_P.Text) + Val(ZVA_P.Text) * Val(ZVB_P.Text)
        ' Rounding affects only the display; the angle below divides the unrounded
        ' ProdPuntoResult.
        ProdPunto.Text = Math.Round(ProdPuntoResult, 2)
        'CALCULO DEL ANGULO FORMADO ENTRE VA Y VB
        AuxMagnVA = CalculaMagnitudVector(Val(XVA_P.Text), Val(YVA_P.Text), Val(ZVA_P.Text))
        AuxMagnVB = CalculaMagnitudVector(Val(XVB_P.Text), Val(YVB_P.Text), Val(ZVB_P.Text))
        ' 57.2957 approximates 180/π and turns the Acos result from radians into degrees, as the
        ' direction angles of the list do. For example, A=<1,0,0> and B=<0,1,0> give a dot product
        ' of 0, and Acos(0)=1.5708, so the display shows 90°. If either vector has zero length, the
        ' quotient is not a finite number and Acos returns NaN.
        Anguloresult = 57.2957 * Acos(ProdPuntoResult / (AuxMagnVA * AuxMagnVB))
        AnguloEntreVectores.Text = Math.Round(Anguloresult, 2) & "°"
        'CALCULO DEL PRODUCTO CRUZ ENTRE VA Y VB
        XVC_P.Text = Math.Round(Val(YVA_P.Text) * Val(ZVB_P.Text) - Val(ZVA_P.Text) * Val(YVB_P.Text), 2)
        YVC_P.Text = Math.Round(Val(ZVA_P.Text) * Val(XVB_P.Text) - Val(XVA_P.Text) * Val(ZVB_P.Text), 2)
        ZVC_P.Text = Math.Round(Val(XVA_P.Text) * Val(YVB_P.Text) - Val(YVA_P.Text) * Val(XVB_P.Text), 2)
        ' Adding is enabled only here, so the C boxes hold a computed cross product by the time
        ' AgregarVectores2 reads them.
        AgregarVectores2.Enabled = True
    End Sub
    ''' <summary>
    ''' Euclidean length, the square root of the sum of squares. For example, (3,4,0) gives 5.
    ''' CalculaProductos uses it as the denominator of the angle's cosine.
    ''' </summary>
    Function CalculaMagnitudVector(vx As Double, vy As Double, vz As Double) As Double
        Return Math.Sqrt(vx * vx + vy * vy + vz * vz)
    End Function

    ''' <summary>
    ''' Appends A, B and C in that order. Each goes into the list as a checked item (second argument
    ''' True) and into LugaresGeometricos at NLugares, which is incremented after each entry, so the
    ''' three entries take consecutive indexes. Components come from the box text as shown, so C
    ''' carries the rounded values.
    ''' </summary>
    Private Sub AgregarVectores2_Click(sender As Object, e As EventArgs) Handles AgregarVectores2.Click
        'AGREGAR VECTOR A
        ListadoLugaresGeometricos.Items.Add("VECTOR: " & NombreVA_P.Text & "=[" & XVA_P.Text & "," & YVA_P.Text & "," & ZVA_P.Text & "], Origen: (0,0,0)", True)
        ' Encodes a vector drawn from the origin as "V", the origin 0,0,0, then the tip components
        ' and the name. For example, A=<1,2,3> named A becomes "V 0,0,0,1,2,3,A".
        LugaresGeometricos(NLugares) = "V 0,0,0," & XVA_P.Text & "," & YVA_P.Text & "," & ZVA_P.Text & "," & NombreVA_P.Text
        NLugares += 1
        'AGREGAR VECTOR B
        ListadoLugaresGeometricos.Items.Add("VECTOR: " & NombreVB_P.Text & "=[" & XVB_P.Text & "," & YVB_P.Text & "," & ZVB_P.Text & "], Origen: (0,0,0)", True)
        LugaresGeometricos(NLugares) = "V 0,0,0," & XVB_P.Text & "," & YVB_P.Text & "," & ZVB_P.Text & "," & NombreVB_P.Text
        NLugares += 1
        'AGREGAR RESULTADO VA x VB->VC
        ListadoLugaresGeometricos.Items.Add("VECTOR: " & NombreVC_P.Text & "=[" & XVC_P.Text & "," & YVC_P.Text & "," & ZVC_P.Text & "], Origen: (0,0,0)", True)
        LugaresGeometricos(NLugares) = "V 0,0,0," & XVC_P.Text & "," & YVC_P.Text & "," & ZVC_P.Text & "," & NombreVC_P.Text
        NLugares += 1
        ' Plotting is enabled once at least these three entries exist in the list.
        BotonGraficar.Enabled = True
    End Sub
End Class
