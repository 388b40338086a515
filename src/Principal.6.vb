' Holds the click handlers and checks for three plane tabs of the form: building a plane equation
' (P1), the distance from a point to a plane (P2) and where a line meets a plane (P3). Each
' handler reads its text boxes through Val, checks first that the fields it needs are filled, and
' writes results back into text boxes. Each "add" handler appends a readable line to
' ListadoLugaresGeometricos and an encoded record to LugaresGeometricos(NLugares), advances
' NLugares to the next free slot, and enables BotonGraficar. The first letter of each record gives
' its kind: N plane, V vector, P point, L line, U segment. The calculate and add handlers share
' the class arrays x, y, z, t and coef, so each add step depends on the matching calculate step
' having run before it.
Partial Public Class Principal
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Stops at the first of A, B, C, D that is empty, in that order, and reports it. Once all four
    ''' are filled, it adds the plane and its normal vector for whichever input mode is checked. The
    ''' point-normal mode also adds the known point, and the three-point mode adds all three points.
    ''' The vector is anchored at the plane point found at the middle of the chosen range. Only
    ''' emptiness is tested, so text Val cannot read counts as 0.
    ''' </summary>
    Private Sub AgregarPlano_P1_Click(sender As Object, e As EventArgs) Handles AgregarPlano_P1.Click

        If A_P1.Text = "" Then
            MsgBox("DEBE PRIMERO INDICAR O CALCULAR EL VALOR DE A DE LA ECUACION DEL PLANO")
            ' Focus is moved only while the equation group is enabled, since a disabled text box
            ' cannot take focus. In that case the values are meant to come from
            ' CalculaEcuacionPlano_P1 instead.
            If GrupoEcuacionPlano.Enabled = True Then A_P1.Focus()
        ElseIf B_P1.Text = "" Then
            MsgBox("DEBE PRIMERO INDICAR O CALCULAR EL VALOR DE B DE LA ECUACION DEL PLANO")
            If GrupoEcuacionPlano.Enabled = True Then B_P1.Focus()
        ElseIf C_P1.Text = "" Then
            MsgBox("DEBE PRIMERO INDICAR O CALCULAR EL VALOR DE C DE LA ECUACION DEL PLANO")
            If GrupoEcuacionPlano.Enabled = True Then C_P1.Focus()
        ElseIf D_P1.Text = "" Then
            MsgBox("DEBE PRIMERO INDICAR O CALCULAR EL VALOR DE D DE LA ECUACION DEL PLANO")
            If GrupoEcuacionPlano.Enabled = True Then D_P1.Focus()
        Else

            ' When two of A, B, C are 0, the plane is perpendicular to one axis and only that
            ' axis's variable can be solved. The option forced here pairs the other two axes. For
            ' example, A = 0 and B = 0 leave Cz + D = 0, so the option becomes XY and z is solved.
            If Val(A_P1.Text) = 0 And Val(B_P1.Text) = 0 Then OpcionIntervaloXY_P1.Checked = True
            If Val(A_P1.Text) = 0 And Val(C_P1.Text) = 0 Then OpcionIntervaloXZ_P1.Checked = True
            If Val(B_P1.Text) = 0 And Val(C_P1.Text) = 0 Then OpcionIntervaloYZ_P1.Checked = True

            ' When the user types the equation, the normal vector fields are filled from A, B, C,
            ' so the vector drawn is always the plane's own normal.
            If OpcionDarEcuacionPlano.Checked = True Then
                XVN_P1.Text = A_P1.Text
                YVN_P1.Text = B_P1.Text
                ZVN_P1.Text = C_P1.Text
                ' Takes x and y at the middle of their ranges and solves z from the equation. For
                ' x + 2y + 3z - 6 = 0 with 0 ≤ x ≤ 2 and 0 ≤ y ≤ 2, x = 1 and y = 1, so z = -(1 +
                ' 2 - 6)/3 = 1.
                If OpcionIntervaloXY_P1.Checked = True Then
                    ListadoLugaresGeometricos.Items.Add("PLANO " & EtiquetaPlano_P1.Text & ": " & A_P1.Text & "x + " & B_P1.Text & "y + " & C_P1.Text & "z + " & D_P1.Text & " = 0 , evaluado para" & Xini_P1.Text & "≤ x ≤" & Xfin_P1.Text & " " & Yini_P1.Text & "≤ y ≤" & Yfin_P1.Text, True)
                    ' All six range bounds are stored whichever pair is used. The letter after
                    ' NPuntos names the solved variable, here Z.
                    LugaresGeometricos(NLugares) = "N " & A_P1.Text & "," & B_P1.Text & "," & C_P1.Text & "," & D_P1.Text & "," & Xini_P1.Text & "," & Xfin_P1.Text & "," & Yini_P1.Text & "," & Yfin_P1.Text & "," & Zini_P1.Text & "," & Zfin_P1.Text & "," & NPuntos_P1.Text & ",Z," & EtiquetaPlano_P1.Text
                    x(1) = (Val(Xini_P1.Text) + Val(Xfin_P1.Text)) / 2
                    y(1) = (Val(Yini_P1.Text) + Val(Yfin_P1.Text)) / 2
                    z(1) = -(Val(A_P1.Text) * x(1) + Val(B_P1.Text) * y(1) + Val(D_P1.Text)) / Val(C_P1.Text)
                End If
                ' XZ range: x and z are taken at their midpoints, y is solved by dividing by B,
                ' and the record carries the letter Y.
                If OpcionIntervaloXZ_P1.Checked = True Then
                    ListadoLugaresGeometricos.Items.Add("PLANO " & EtiquetaPlano_P1.Text & ": " & A_P1.Text & "x + " & B_P1.Text & "y + " & C_P1.Text & "z + " & D_P1.Text & " = 0 , evaluado para" & Xini_P1.Text & "≤ x ≤" & Xfin_P1.Text & " " & Zini_P1.Text & "≤ z ≤" & Zfin_P1.Text, True)
                    LugaresGeometricos(NLugares) = "N " & A_P1.Text & "," & B_P1.Text & "," & C_P1.Text & "," & D_P1.Text & "," & Xini_P1.Text & "," & Xfin_P1.Text & "," & Yini_P1.Text & "," & Yfin_P1.Text & "," & Zini_P1.Text & "," & Zfin_P1.Text & "," & NPuntos_P1.Text & ",Y," & EtiquetaPlano_P1.Text
                    x(1) = (Val(Xini_P1.Text) + Val(Xfin_P1.Text)) / 2
                    z(1) = (Val(Zini_P1.Text) + Val(Zfin_P1.Text)) / 2
                    y(1) = -(Val(A_P1.Text) * x(1) + Val(C_P1.Text) * z(1) + Val(D_P1.Text)) / Val(B_P1.Text)
                End If
                ' YZ range: y and z are taken at their midpoints, x is solved by dividing by A,
                ' and the record carries the letter X.
                If OpcionIntervaloYZ_P1.Checked = True Then
                    ListadoLugaresGeometricos.Items.Add("PLANO " & EtiquetaPlano_P1.Text & ": " & A_P1.Text & "x + " & B_P1.Text & "y + " & C_P1.Text & "z + " & D_P1.Text & " = 0 , evaluado para" & Yini_P1.Text & "≤ y ≤" & Yfin_P1.Text & " " & Zini_P1.Text & "≤ z ≤" & Zfin_P1.Text, True)
                    LugaresGeometricos(NLugares) = "N " & A_P1.Text & "," & B_P1.Text & "," & C_P1.Text & "," & D_P1.Text & "," & Xini_P1.Text & "," & Xfin_P1.Text & "," & Yini_P1.Text & "," & Yfin_P1.Text & "," & Zini_P1.Text & "," & Zfin_P1.Text & "," & NPuntos_P1.Text & ",X," & EtiquetaPlano_P1.Text
                    y(1) = (Val(Yini_P1.Text) + Val(Yfin_P1.Text)) / 2
                    z(1) = (Val(Zini_P1.Text) + Val(Zfin_P1.Text)) / 2
                    x(1) = -(Val(B_P1.Text) * y(1) + Val(C_P1.Text) * z(1) + Val(D_P1.Text)) / Val(A_P1.Text)
                End If
                ' Moves past the plane record so the vector record goes into the next slot.
                ' NLugares is kept pointing at the first unused entry.
                NLugares = NLugares + 1
                ' The origin is rounded to 2 decimals here, so the list label and the V record
                ' show the same short coordinates.
                x(1) = Math.Round(x(1), 2)
                y(1) = Math.Round(y(1), 2)
                z(1) = Math.Round(z(1), 2)
                ListadoLugaresGeometricos.Items.Add("VECTOR: Vd_" & EtiquetaVN_P1.Text & "=<" & XVN_P1.Text & "," & YVN_P1.Text & "," & ZVN_P1.Text & ">, Origen: (" & x(1) & "," & y(1) & "," & z(1) & ")", True)
                ' V record layout is origin x, y, z, then the vector components, then the label.
                LugaresGeometricos(NLugares) = "V " & x(1) & "," & y(1) & "," & z(1) & "," & XVN_P1.Text & "," & YVN_P1.Text & "," & ZVN_P1.Text & "," & EtiquetaVN_P1.Text
                NLugares = NLugares + 1
                BotonGraficar.Enabled = True
            End If

            ' Point-normal mode. The normal fields keep what the user typed, and
            ' CalculaEcuacionPlano_P1 copied them into A, B, C, so the plane and its vector agree.
            If OpcionIndicarVectorNormalPuntoPlano.Checked = True Then
                If OpcionIntervaloXY_P1.Checked = True Then
                    ListadoLugaresGeometricos.Items.Add("PLANO " & EtiquetaPlano_P1.Text & ": " & A_P1.Text & "x + " & B_P1.Text & "y + " & C_P1.Text & "z + " & D_P1.Text & " = 0 , evaluado para" & Xini_P1.Text & "≤ x ≤" & Xfin_P1.Text & " " & Yini_P1.Text & "≤ y ≤" & Yfin_P1.Text, True)
                    LugaresGeometricos(NLugares) = "N " & A_P1.Text & "," & B_P1.Text & "," & C_P1.Text & "," & D_P1.Text & "," & Xini_P1.Text & "," & Xfin_P1.Text & "," & Yini_P1.Text & "," & Yfin_P1.Text & "," & Zini_P1.Text & "," & Zfin_P1.Text & "," & NPuntos_P1.Text & ",Z," & EtiquetaPlano_P1.Text
                    x(1) = (Val(Xini_P1.Text) + Val(Xfin_P1.Text)) / 2
                    y(1) = (Val(Yini_P1.Text) + Val(Yfin_P1.Text)) / 2
                    z(1) = -(Val(A_P1.Text) * x(1) + Val(B_P1.Text) * y(1) + Val(D_P1.Text)) / Val(C_P1.Text)
                End If
                If OpcionIntervaloXZ_P1.Checked = True Then
                    ListadoLugaresGeometricos.Items.Add("PLANO " & EtiquetaPlano_P1.Text & ": " & A_P1.Text & "x + " & B_P1.Text & "y + " & C_P1.Text & "z + " & D_P1.Text & " = 0 , evaluado para" & Xini_P1.Text & "≤ x ≤" & Xfin_P1.Text & " " & Zini_P1.Text & "≤ z ≤" & Zfin_P1.Text, True)
                    LugaresGeometricos(NLugares) = "N " & A_P1.Text & "," & B_P1.Text & "," & C_P1.Text & "," & D_P1.Text & "," & Xini_P1.Text & "," & Xfin_P1.Text & "," & Yini_P1.Text & "," & Yfin_P1.Text & "," & Zini_P1.Text & "," & Zfin_P1.Text & "," & NPuntos_P1.Text & ",Y," & EtiquetaPlano_P1.Text
                    x(1) = (Val(Xini_P1.Text) + Val(Xfin_P1.Text)) / 2
                    z(1) = (Val(Zini_P1.Text) + Val(Zfin_P1.Text)) / 2
                    y(1) = -(Val(A_P1.Text) * x(1) + Val(C_P1.Text) * z(1) + Val(D_P1.Text)) / Val(B_P1.Text)
                End If
                If OpcionIntervaloYZ_P1.Checked = True Then
                    ListadoLugaresGeometricos.Items.Add("PLANO " & EtiquetaPlano_P1.Text & ": " & A_P1.Text & "x + " & B_P1.Text & "y + " & C_P1.Text & "z + " & D_P1.Text & " = 0 , evaluado para" & Yini_P1.Text & "≤ y ≤" & Yfin_P1.Text & " " & Zini_P1.Text & "≤ z ≤" & Zfin_P1.Text, True)
                    LugaresGeometricos(NLugares) = "N " & A_P1.Text & "," & B_P1.Text & "," & C_P1.Text & "," & D_P1.Text & "," & Xini_P1.Text & "," & Xfin_P1.Text & "," & Yini_P1.Text & "," & Yfin_P1.Text & "," & Zini_P1.Text & "," & Zfin_P1.Text & "," & NPuntos_P1.Text & ",X," & EtiquetaPlano_P1.Text
                    y(1) = (Val(Yini_P1.Text) + Val(Yfin_P1.Text)) / 2
                    z(1) = (Val(Zini_P1.Text) + Val(Zfin_P1.Text)) / 2
                    x(1) = -(Val(B_P1.Text) * y(1) + Val(C_P1.Text) * z(1) + Val(D_P1.Text)) / Val(A_P1.Text)
                End If
                NLugares = NLugares + 1
                x(1) = Math.Round(x(1), 2)
                y(1) = Math.Round(y(1), 2)
                z(1) = Math.Round(z(1), 2)
                ListadoLugaresGeometricos.Items.Add("VECTOR: " & EtiquetaVN_P1.Text & "=<" & XVN_P1.Text & "," & YVN_P1.Text & "," & ZVN_P1.Text & ">, Origen: (" & x(1) & "," & y(1) & "," & z(1) & ")", True)
                LugaresGeometricos(NLugares) = "V " & x(1) & "," & y(1) & "," & z(1) & "," & XVN_P1.Text & "," & YVN_P1.Text & "," & ZVN_P1.Text & "," & EtiquetaVN_P1.Text
                NLugares = NLugares + 1
                ' The known point from this mode is added as its own P record: x, y, z, then
                ' label.
                ListadoLugaresGeometricos.Items.Add("PUNTO " & EtiquetaP_P1.Text & " (" & XP_P1.Text & "," & YP_P1.Text & "," & ZP_P1.Text & ")", True)
                LugaresGeometricos(NLugares) = "P " & XP_P1.Text & "," & YP_P1.Text & "," & ZP_P1.Text & "," & EtiquetaP_P1.Text
                NLugares = NLugares + 1
                BotonGraficar.Enabled = True
            End If

            ' Three-point mode. CalculaEcuacionPlano_P1 wrote the cross product into the normal
            ' fields, so the vector drawn is the computed normal.
            If OpcionIndicarTresPuntosPlano.Checked = True Then
                If OpcionIntervaloXY_P1.Checked = True Then
                    ListadoLugaresGeometricos.Items.Add("PLANO " & EtiquetaPlano_P1.Text & ": " & A_P1.Text & "x + " & B_P1.Text & "y + " & C_P1.Text & "z + " & D_P1.Text & " = 0 , evaluado para" & Xini_P1.Text & "≤ x ≤" & Xfin_P1.Text & " " & Yini_P1.Text & "≤ y ≤" & Yfin_P1.Text, True)
                    LugaresGeometricos(NLugares) = "N " & A_P1.Text & "," & B_P1.Text & "," & C_P1.Text & "," & D_P1.Text & "," & Xini_P1.Text & "," & Xfin_P1.Text & "," & Yini_P1.Text & "," & Yfin_P1.Text & "," & Zini_P1.Text & "," & Zfin_P1.Text & "," & NPuntos_P1.Text & ",Z," & EtiquetaPlano_P1.Text
                    x(1) = (Val(Xini_P1.Text) + Val(Xfin_P1.Text)) / 2
                    y(1) = (Val(Yini_P1.Text) + Val(Yfin_P1.Text)) / 2
                    z(1) = -(Val(A_P1.Text) * x(1) + Val(B_P1.Text) * y(1) + Val(D_P1.Text)) / Val(C_P1.Text)
                End If
                If OpcionIntervaloXZ_P1.Checked = True Then
                    ListadoLugaresGeometricos.Items.Add("PLANO " & EtiquetaPlano_P1.Text & ": " & A_P1.Text & "x + " & B_P1.Text & "y + " & C_P1.Text & "z + " & D_P1.Text & " = 0 , evaluado para" & Xini_P1.Text & "≤ x ≤" & Xfin_P1.Text & " " & Zini_P1.Text & "≤ z ≤" & Zfin_P1.Text, True)
                    LugaresGeometricos(NLugares) = "N " & A_P1.Text & "," & B_P1.Text & "," & C_P1.Text & "," & D_P1.Text & "," & Xini_P1.Text & "," & Xfin_P1.Text & "," & Yini_P1.Text & "," & Yfin_P1.Text & "," & Zini_P1.Text & "," & Zfin_P1.Text & "," & NPuntos_P1.Text & ",Y," & EtiquetaPlano_P1.Text
                    x(1) = (Val(Xini_P1.Text) + Val(Xfin_P1.Text)) / 2
                    z(1) = (Val(Zini_P1.Text) + Val(Zfin_P1.Text)) / 2
                    y(1) = -(Val(A_P1.Text) * x(1) + Val(C_P1.Text) * z(1) + Val(D_P1.Text)) / Val(B_P1.Text)
                End If
                If OpcionIntervaloYZ_P1.Checked = True Then
                    ListadoLugaresGeometricos.Items.Add("PLANO " & EtiquetaPlano_P1.Text & ": " & A_P1.Text & "x + " & B_P1.Text & "y + " & C_P1.Text & "z + " & D_P1.Text & " = 0 , evaluado para" & Yini_P1.Text & "≤ y ≤" & Yfin_P1.Text & " " & Zini_P1.Text & "≤ z ≤" & Zfin_P1.Text, True)
                    LugaresGeometricos(NLugares) = "N " & A_P1.Text & "," & B_P1.Text & "," & C_P1.Text & "," & D_P1.Text & "," & Xini_P1.Text & "," & Xfin_P1.Text & "," & Yini_P1.Text & "," & Yfin_P1.Text & "," & Zini_P1.Text & "," & Zfin_P1.Text & "," & NPuntos_P1.Text & ",X," & EtiquetaPlano_P1.Text
                    y(1) = (Val(Yini_P1.Text) + Val(Yfin_P1.Text)) / 2
                    z(1) = (Val(Zini_P1.Text) + Val(Zfin_P1.Text)) / 2
                    x(1) = -(Val(B_P1.Text) * y(1) + Val(C_P1.Text) * z(1) + Val(D_P1.Text)) / Val(A_P1.Text)
                End If
                NLugares = NLugares + 1
                x(1) = Math.Round(x(1), 2)
                y(1) = Math.Round(y(1), 2)
                z(1) = Math.Round(z(1), 2)
                ListadoLugaresGeometricos.Items.Add("VECTOR: " & EtiquetaVN_P1.Text & "=<" & XVN_P1.Text & "," & YVN_P1.Text & "," & ZVN_P1.Text & ">, Origen: (" & x(1) & "," & y(1) & "," & z(1) & ")", True)
                LugaresGeometricos(NLugares) = "V " & x(1) & "," & y(1) & "," & z(1) & "," & XVN_P1.Text & "," & YVN_P1.Text & "," & ZVN_P1.Text & "," & EtiquetaVN_P1.Text
                NLugares = NLugares + 1
                ' Each of the three points gets its own list line and P record, taking three more
                ' slots.
                ListadoLugaresGeometricos.Items.Add("PUNTO " & EtiquetaP1_P1.Text & " (" & XP1_P1.Text & "," & YP1_P1.Text & "," & ZP1_P1.Text & ")", True)
                LugaresGeometricos(NLugares) = "P " & XP1_P1.Text & "," & YP1_P1.Text & "," & ZP1_P1.Text & "," & EtiquetaP1_P1.Text
                NLugares = NLugares + 1
                ListadoLugaresGeometricos.Items.Add("PUNTO " & EtiquetaP2_P1.Text & " (" & XP2_P1.Text & "," & YP2_P1.Text & "," & ZP2_P1.Text & ")", True)
                LugaresGeometricos(NLugares) = "P " & XP2_P1.Text & "," & YP2_P1.Text & "," & ZP2_P1.Text & "," & EtiquetaP2_P1.Text
                NLugares = NLugares + 1
                ListadoLugaresGeometricos.Items.Add("PUNTO " & EtiquetaP3_P1.Text & " (" & XP3_P1.Text & "," & YP3_P1.Text & "," & ZP3_P1.Text & ")", True)
                LugaresGeometricos(NLugares) = "P " & XP3_P1.Text & "," & YP3_P1.Text & "," & ZP3_P1.Text & "," & EtiquetaP3_P1.Text
                NLugares = NLugares + 1
                BotonGraficar.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Returns True only when all six fields are filled: the three normal components and the three
    ''' point coordinates. The checks run in a fixed order, and only the first empty field is
    ''' reported and focused.
    ''' </summary>
    Public Function VerificaDatosCompletosCalculaEcuacionPlanoPuntoVectorNormal() As Boolean
        ' Assigning to the function name sets the value it returns. Every path that finds an empty
        ' field therefore returns False.
        VerificaDatosCompletosCalculaEcuacionPlanoPuntoVectorNormal = False
        If XVN_P1.Text = "" Then
            MsgBox("DEBE INDICAR PRIMERO LA COMPONENTE X DEL VECTOR NORMAL")
            XVN_P1.Focus()
        ElseIf YVN_P1.Text = "" Then
            MsgBox("DEBE INDICAR PRIMERO LA COMPONENTE Y DEL VECTOR NORMAL")
            YVN_P1.Focus()
        ElseIf ZVN_P1.Text = "" Then
            MsgBox("DEBE INDICAR PRIMERO LA COMPONENTE Z DEL VECTOR NORMAL")
            ZVN_P1.Focus()
        ElseIf XP_P1.Text = "" Then
            MsgBox("DEBE INDICAR PRIMERO LA COMPONENTE X DEL PUNTO CONOCIDO")
            XP_P1.Focus()
        ElseIf YP_P1.Text = "" Then
            MsgBox("DEBE INDICAR PRIMERO LA COMPONENTE Y DEL PUNTO CONOCIDO")
            YP_P1.Focus()
        ElseIf ZP_P1.Text = "" Then
            MsgBox("DEBE INDICAR PRIMERO LA COMPONENTE Z DEL PUNTO CONOCIDO")
            ZP_P1.Focus()
        Else
            VerificaDatosCompletosCalculaEcuacionPlanoPuntoVectorNormal = True
        End If
    End Function

    ''' <summary>
    ''' Same pattern as the point-normal check, over the nine coordinates of the three points, from
    ''' the first point's x to the third point's z.
    ''' </summary>
    Public Function VerificaDatosCompletosCalculaEcuacionPlanoTresPuntos() As Boolean
        VerificaDatosCompletosCalculaEcuacionPlanoTresPuntos = False
        If XP1_P1.Text = "" Then
            MsgBox("DEBE INDICAR PRIMERO LA COMPONENTE X DEL PRIMER PUNTO CONOCIDO")
            XP1_P1.Focus()
        ElseIf YP1_P1.Text = "" Then
            MsgBox("DEBE INDICAR PRIMERO LA COMPONENTE Y DEL PRIMER PUNTO CONOCIDO")
            YP1_P1.Focus()
        ElseIf ZP1_P1.Text = "" Then
            MsgBox("DEBE INDICAR PRIMERO LA COMPONENTE Z DEL PRIMER PUNTO CONOCIDO")
            ZP1_P1.Focus()
        ElseIf XP2_P1.Text = "" Then
            MsgBox("DEBE INDICAR PRIMERO LA COMPONENTE X DEL SEGUNDO PUNTO CONOCIDO")
            XP2_P1.Focus()
        ElseIf YP2_P1.Text = "" Then
            MsgBox("DEBE INDICAR PRIMERO LA COMPONENTE Y DEL SEGUNDO PUNTO CONOCIDO")
            YP2_P1.Focus()
        ElseIf ZP2_P1.Text = "" Then
            MsgBox("DEBE INDICAR PRIMERO LA COMPONENTE Z DEL SEGUNDO PUNTO CONOCIDO")
            ZP2_P1.Focus()
        ElseIf XP3_P1.Text = "" Then
            MsgBox("DEBE INDICAR PRIMERO LA COMPONENTE X DEL TERCER PUNTO CONOCIDO")
            XP3_P1.Focus()
        ElseIf YP3_P1.Text = "" Then
            MsgBox("DEBE INDICAR PRIMERO LA COMPONENTE Y DEL TERCER PUNTO CONOCIDO")
            YP3_P1.Focus()
        ElseIf ZP3_P1.Text = "" Then
            MsgBox("DEBE INDICAR PRIMERO LA COMPONENTE Z DEL TERCER PUNTO CONOCIDO")
            ZP3_P1.Focus()
        Else
            VerificaDatosCompletosCalculaEcuacionPlanoTresPuntos = True
        End If
    End Function

    ''' <summary>
    ''' Fills A, B, C and D of Ax + By + Cz + D = 0 from the normal and a point, or from three points
    ''' P, Q, R, whose normal (Q-P) x (R-P) is also written into the normal fields, so AGREGAR LUGAR
    ''' adds it. Normal &lt;1,2,3&gt; through (1,1,1) gives 1x + 2y + 3z - 6 = 0.
    ''' </summary>
    Private Sub CalculaEcuacionPlano_P1_Click(sender As Object, e As EventArgs) Handles CalculaEcuacionPlano_P1.Click
        If OpcionIndicarVectorNormalPuntoPlano.Checked = True Then
            If VerificaDatosCompletosCalculaEcuacionPlanoPuntoVectorNormal() Then
                ' The normal is copied as text, unchanged, so A, B, C keep the user's own
                ' formatting.
                A_P1.Text = XVN_P1.Text
                B_P1.Text = YVN_P1.Text
                C_P1.Text = ZVN_P1.Text
                ' D is set to minus the dot product of the normal and the known point, which makes
                ' that point satisfy the equation exactly.
                D_P1.Text = -(Val(XVN_P1.Text) * Val(XP_P1.Text) + Val(YVN_P1.Text) * Val(YP_P1.Text) + Val(ZVN_P1.Text) * Val(ZP_P1.Text))
            End If
        End If
        If OpcionIndicarTresPuntosPlano.Checked = True Then
            If VerificaDatosCompletosCalculaEcuacionPlanoTresPuntos() Then
                ' PQ goes in coef(1..3) and PR in coef(4..6); their cross product is the normal.
                coef(1) = Val(XP2_P1.Text) - Val(XP1_P1.Text)
                coef(2) = Val(YP2_P1.Text) - Val(YP1_P1.Text)
                coef(3) = Val(ZP2_P1.Text) - Val(ZP1_P1.Text)
                coef(4) = Val(XP3_P1.Text) - Val(XP1_P1.Text)
                coef(5) = Val(YP3_P1.Text) - Val(YP1_P1.Text)
                coef(6) = Val(ZP3_P1.Text) - Val(ZP1_P1.Text)
                ' The cross product of PQ and PR, one component per line. For P = (0,0,0), Q =
                ' (1,0,0) and R = (0,1,0), PQ = <1,0,0> and PR = <0,1,0>, giving the normal
                ' <0,0,1>, D = 0 and the plane z = 0.
                x(1) = coef(2) * coef(6) - coef(3) * coef(5)
                y(1) = coef(3) * coef(4) - coef(1) * coef(6)
                z(1) = coef(1) * coef(5) - coef(2) * coef(4)
                ' Three points on one line give a zero normal, and no single plane passes through them.
                ' Decimal coordinates leave a tiny residue, so the normal is rounded to 10 decimals.
                If Math.Round(x(1), 10) = 0 And Math.Round(y(1), 10) = 0 And Math.Round(z(1), 10) = 0 Then
                    MsgBox("LOS TRES PUNTOS SON COLINEALES, NO DETERMINAN UN PLANO")
                Else
                    ' The normal is written unrounded into both the normal fields and A, B, C. The
                    ' later AGREGAR step reads these fields as text.
                    XVN_P1.Text = x(1)
                    YVN_P1.Text = y(1)
                    ZVN_P1.Text = z(1)
                    A_P1.Text = x(1)
                    B_P1.Text = y(1)
                    C_P1.Text = z(1)
                    ' D is taken from the first point. The other two points lie on the same plane,
                    ' so they give the same value up to rounding.
                    D_P1.Text = -(x(1) * Val(XP1_P1.Text) + y(1) * Val(YP1_P1.Text) + z(1) * Val(ZP1_P1.Text))
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Adds a plane to the list and to LugaresGeometricos as the PLANO tabs do: "N
    ''' A,B,C,D,Xini,Xfin,Yini,Yfin,Zini,Zfin,points,axis,label", evaluated over the range of the
    ''' chosen option, which is forced where two of A, B, C are 0.
    ''' </summary>
    Sub AgregaPlano(A As TextBox, B As TextBox, C As TextBox, D As TextBox, Etiqueta As TextBox, Xini As TextBox, Xfin As TextBox, Yini As TextBox, Yfin As TextBox, Zini As TextBox, Zfin As TextBox, NPuntos As TextBox, OpcionXY As RadioButton, OpcionXZ As RadioButton, OpcionYZ As RadioButton)
        ' Same forcing rule as in AgregarPlano_P1_Click, applied here to the controls passed in,
        ' so each tab keeps its own options.
        If Val(A.Text) = 0 And Val(B.Text) = 0 Then OpcionXY.Checked = True
        If Val(A.Text) = 0 And Val(C.Text) = 0 Then OpcionXZ.Checked = True
        If Val(B.Text) = 0 And Val(C.Text) = 0 Then OpcionYZ.Checked = True
        ' XY solves Z, XZ solves Y and YZ solves X.
        Dim Despeje As String = "Z"
        Dim Intervalo As String = Xini.Text & "≤ x ≤" & Xfin.Text & " " & Yini.Text & "≤ y ≤" & Yfin.Text
        If OpcionXZ.Checked = True Then
            Despeje = "Y"
            Intervalo = Xini.Text & "≤ x ≤" & Xfin.Text & " " & Zini.Text & "≤ z ≤" & Zfin.Text
        ElseIf OpcionYZ.Checked = True Then
            Despeje = "X"
            Intervalo = Yini.Text & "≤ y ≤" & Yfin.Text & " " & Zini.Text & "≤ z ≤" & Zfin.Text
        End If
        ListadoLugaresGeometricos.Items.Add("PLANO " & Etiqueta.Text & ": " & A.Text & "x + " & B.Text & "y + " & C.Text & "z + " & D.Text & " = 0 , evaluado para" & Intervalo, True)
        ' Only the plane record is written here. Unlike the P1 handler, no normal vector or origin
        ' point is added.
        LugaresGeometricos(NLugares) = "N " & A.Text & "," & B.Text & "," & C.Text & "," & D.Text & "," & Xini.Text & "," & Xfin.Text & "," & Yini.Text & "," & Yfin.Text & "," & Zini.Text & "," & Zfin.Text & "," & NPuntos.Text & "," & Despeje & "," & Etiqueta.Text
        NLugares = NLugares + 1
    End Sub

    '==========================================================================================================================
    '2 DISTANCIA DE UN PUNTO A UN PLANO
    '==========================================================================================================================

    Function VerificaDatosCompletosCalculaDistanciaPuntoPlano() As Boolean
        Dim ok As Boolean = False
        If A_P2.Text = "" Then
            MsgBox("DEBE PRIMERO INDICAR EL VALOR DE A DE LA ECUACION DEL PLANO")
            A_P2.Focus()
        ElseIf B_P2.Text = "" Then
            MsgBox("DEBE PRIMERO INDICAR EL VALOR DE B DE LA ECUACION DEL PLANO")
            B_P2.Focus()
        ElseIf C_P2.Text = "" Then
            MsgBox("DEBE PRIMERO INDICAR EL VALOR DE C DE LA ECUACION DEL PLANO")
            C_P2.Focus()
        ElseIf D_P2.Text = "" Then
            MsgBox("DEBE PRIMERO INDICAR EL VALOR DE D DE LA ECUACION DEL PLANO")
            D_P2.Focus()
        ElseIf XP_P2.Text = "" Then
            MsgBox("DEBE INDICAR PRIMERO LA COMPONENTE X DEL PUNTO...")
            XP_P2.Focus()
        ElseIf YP_P2.Text = "" Then
            MsgBox("DEBE INDICAR PRIMERO LA COMPONENTE Y DEL PUNTO...")
            YP_P2.Focus()
        ElseIf ZP_P2.Text = "" Then
            MsgBox("DEBE INDICAR PRIMERO LA COMPONENTE Z DEL PUNTO...")
            ZP_P2.Focus()
        Else
            ok = True
        End If
        Return ok
    End Function

    ''' <summary>
    ''' The distance is |A·x0 + B·y0 + C·z0 + D| / |&lt;A,B,C&gt;|, and the foot of the perpendicular is
    ''' the point minus t(1) times the normal, with t(1) = (A·x0 + B·y0 + C·z0 + D) / |&lt;A,B,C&gt;|².
    ''' Plane z - 2 = 0 and point (1,1,5) give 3 and the foot (1,1,2).
    ''' </summary>
    Private Sub CalculaDistanciaPuntoPlano_Click(sender As Object, e As EventArgs) Handles CalculaDistanciaPuntoPlano.Click
        If VerificaDatosCompletosCalculaDistanciaPuntoPlano() = True Then
            ' The signed value of the plane expression at the point. Its sign tells which side of
            ' the plane the point is on, and its absolute value over the normal's length gives the
            ' distance.
            coef(1) = Val(A_P2.Text) * Val(XP_P2.Text) + Val(B_P2.Text) * Val(YP_P2.Text) + Val(C_P2.Text) * Val(ZP_P2.Text) + Val(D_P2.Text)
            ' coef(2) is used as the length of the normal, both directly for the distance and
            ' squared for t(1).
            coef(2) = CalculaMagnitudVector(Val(A_P2.Text), Val(B_P2.Text), Val(C_P2.Text))
            distancia = Math.Abs(coef(1)) / coef(2)
            ' The normal is not a unit vector, so dividing by its squared length makes t(1) times
            ' the normal exactly the step back to the plane. For 2x - 4 = 0 and the point (5,0,0):
            ' coef(1) = 6, coef(2) = 2, the distance is 3, t(1) = 1.5 and the foot is x = 5 -
            ' 1.5·2 = 2.
            t(1) = coef(1) / (coef(2) * coef(2))
            x(1) = Val(XP_P2.Text) - t(1) * Val(A_P2.Text)
            y(1) = Val(YP_P2.Text) - t(1) * Val(B_P2.Text)
            z(1) = Val(ZP_P2.Text) - t(1) * Val(C_P2.Text)
            ' Only the shown distance is rounded. The foot stays unrounded in x(1), y(1), z(1) for
            ' AgregaLugar_P2_Click.
            DistanciaPuntoPlano.Text = Math.Round(distancia, 2)
            ' The add button is enabled here, once x(1) to z(1) hold the foot that the add step
            ' reads.
            AgregaLugar_P2.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Adds the plane, the point and the distance segment from the point to its foot on the plane.
    ''' </summary>
    Private Sub AgregaLugar_P2_Click(sender As Object, e As EventArgs) Handles AgregaLugar_P2.Click
        ' The plane is added through the shared helper, using this tab's own range and option
        ' controls.
        AgregaPlano(A_P2, B_P2, C_P2, D_P2, EtiquetaPlano_P2, Xini_P2, Xfin_P2, Yini_P2, Yfin_P2, Zini_P2, Zfin_P2, NPuntosIntervalos_P2, OpcionUtilizarXY_P2, OpcionUtilizarXZ_P2, OpcionUtilizarYZ_P2)

        ListadoLugaresGeometricos.Items.Add("PUNTO:" + EtiquetaPunto_P2.Text + "(" + XP_P2.Text + "," + YP_P2.Text + "," + ZP_P2.Text + ")", True)
        LugaresGeometricos(NLugares) = "P " + XP_P2.Text + "," + YP_P2.Text + "," + ZP_P2.Text + "," + EtiquetaPunto_P2.Text
        NLugares = NLugares + 1

        ' The U record stores the segment from the point to its foot, both ends rounded to 2
        ' decimals, tagged DistPPL. The foot comes from x(1) to z(1), which other handlers in this
        ' class also write, so the segment ends where the last writer left them.
        ListadoLugaresGeometricos.Items.Add("DISTANCIA ENTRE: (" + XP_P2.Text + "," + YP_P2.Text + "," + ZP_P2.Text + ") Y (" + CStr(Math.Round(x(1), 2)) + "," + CStr(Math.Round(y(1), 2)) + "," + CStr(Math.Round(z(1), 2)) + ")", True)
        LugaresGeometricos(NLugares) = "U " + XP_P2.Text + "," + YP_P2.Text + "," + ZP_P2.Text + "," + CStr(Math.Round(x(1), 2)) + "," + CStr(Math.Round(y(1), 2)) + "," + CStr(Math.Round(z(1), 2)) + ",DistPPL"
        NLugares = NLugares + 1

        BotonGraficar.Enabled = True
    End Sub

    '==========================================================================================================================
    '3 INTERSECCION DE UNA RECTA Y UN PLANO
    '==========================================================================================================================

    Function VerificaDatosCompletosCalculaInterseccionRectaPlano() As Boolean
        Dim ok As Boolean = False
        If A_P3.Text = "" Then
            MsgBox("DEBE PRIMERO INDICAR EL VALOR DE A DE LA ECUACION DEL PLANO")
            A_P3.Focus()
        ElseIf B_P3.Text = "" Then
            MsgBox("DEBE PRIMERO INDICAR EL VALOR DE B DE LA ECUACION DEL PLANO")
            B_P3.Focus()
        ElseIf C_P3.Text = "" Then
            MsgBox("DEBE PRIMERO INDICAR EL VALOR DE C DE LA ECUACION DEL PLANO")
            C_P3.Focus()
        ElseIf D_P3.Text = "" Then
            MsgBox("DEBE PRIMERO INDICAR EL VALOR DE D DE LA ECUACION DEL PLANO")
            D_P3.Focus()
        ElseIf PcX_P3.Text = "" Then
            MsgBox("DEBE INDICAR PRIMERO LA COMPONENTE X DEL VECTOR PUNTO CONOCIDO DE LA RECTA...")
            PcX_P3.Focus()
        ElseIf PcY_P3.Text = "" Then
            MsgBox("DEBE INDICAR PRIMERO LA COMPONENTE Y DEL VECTOR PUNTO CONOCIDO DE LA RECTA...")
            PcY_P3.Focus()
        ElseIf PcZ_P3.Text = "" Then
            MsgBox("DEBE INDICAR PRIMERO LA COMPONENTE Z DEL VECTOR PUNTO CONOCIDO DE LA RECTA...")
            PcZ_P3.Focus()
        ElseIf VdX_P3.Text = "" Then
            MsgBox("DEBE INDICAR PRIMERO LA COMPONENTE X DEL VECTOR DIRECTOR DE LA RECTA...")
            VdX_P3.Focus()
        ElseIf VdY_P3.Text = "" Then
            MsgBox("DEBE INDICAR PRIMERO LA COMPONENTE Y DEL VECTOR DIRECTOR DE LA RECTA...")
            VdY_P3.Focus()
        ElseIf VdZ_P3.Text = "" Then
            MsgBox("DEBE INDICAR PRIMERO LA COMPONENTE Z DEL VECTOR DIRECTOR DE LA RECTA...")
            VdZ_P3.Focus()
        Else
            ok = True
        End If
        Return ok
    End Function

    ''' <summary>
    ''' With n = &lt;A,B,C&gt;, the line Pc + t·Vd meets the plane where t(1) = -(n·Pc + D)/(n·Vd). When
    ''' n·Vd is 0 the line is parallel to the plane, or lies in it when n·Pc + D is also 0, and the
    ''' point shows "---". Line (0,0,0)+t&lt;1,1,1&gt; and plane x+y+z-3=0 give t = 1 and (1,1,1).
    ''' </summary>
    Private Sub CalculaInterseccionRectaPlano_Click(sender As Object, e As EventArgs) Handles CalculaInterseccionRectaPlano.Click
        If VerificaDatosCompletosCalculaInterseccionRectaPlano() = True Then
            ' coef(1) is the normal dotted with the direction, and coef(2) is the plane expression
            ' at the known point. The line's point at t is then coef(2) + t·coef(1), which is 0 at
            ' the crossing.
            coef(1) = Val(A_P3.Text) * Val(VdX_P3.Text) + Val(B_P3.Text) * Val(VdY_P3.Text) + Val(C_P3.Text) * Val(VdZ_P3.Text)
            coef(2) = Val(A_P3.Text) * Val(PcX_P3.Text) + Val(B_P3.Text) * Val(PcY_P3.Text) + Val(C_P3.Text) * Val(PcZ_P3.Text) + Val(D_P3.Text)
            ' Both tests round to 10 decimals, because decimal inputs leave a tiny residue where the
            ' exact value is 0.
            If Math.Round(coef(1), 10) <> 0 Then
                t(1) = -coef(2) / coef(1)
                ' The crossing point is stored as text rounded to 2 decimals.
                ' AgregarLugares_P3_Click reads these text boxes, not the unrounded values.
                XPI_P3.Text = Math.Round(Val(PcX_P3.Text) + t(1) * Val(VdX_P3.Text), 2)
                YPI_P3.Text = Math.Round(Val(PcY_P3.Text) + t(1) * Val(VdY_P3.Text), 2)
                ZPI_P3.Text = Math.Round(Val(PcZ_P3.Text) + t(1) * Val(VdZ_P3.Text), 2)
                Comentario_P3.Text = "LA RECTA CORTA AL PLANO EN UN SOLO PUNTO"
            Else
                ' With t set to 0, AgregarLugares_P3 plots the line for -2 ≤ t ≤ 2 around its known point.
                t(1) = 0
                ' "---" marks that there is no single crossing point. AgregarLugares_P3_Click
                ' tests for this text to skip the point record.
                XPI_P3.Text = "---"
                YPI_P3.Text = "---"
                ZPI_P3.Text = "---"
                ' Plane z - 1 = 0 and line (0,0,0) + t<1,0,0> give coef(1) = 0 and coef(2) = -1,
                ' so the line is parallel and does not touch the plane.
                If Math.Round(coef(2), 10) = 0 Then
                    Comentario_P3.Text = "LA RECTA ESTA CONTENIDA EN EL PLANO"
                Else
                    Comentario_P3.Text = "LA RECTA ES PARALELA AL PLANO Y NO LO CORTA"
                End If
            End If
            ' The add button is enabled only after t(1) and the crossing fields have been set by
            ' this calculation.
            AgregarLugares_P3.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Adds the plane, the line for t(1) ± 2 with 5 points and, when there is one, the intersection
    ''' point.
    ''' </summary>
    Private Sub AgregarLugares_P3_Click(sender As Object, e As EventArgs) Handles AgregarLugares_P3.Click
        ' The plane is added through the shared helper, with this tab's range, point count and
        ' options.
        AgregaPlano(A_P3, B_P3, C_P3, D_P3, EtiquetaPlano_P3, Xini_P3, Xfin_P3, Yini_P3, Yfin_P3, Zini_P3, Zfin_P3, Npuntos_P3, OpcionUtilizarXY_P3, OpcionUtilizarXZ_P3, OpcionUtilizarYZ_P3)

        ' The line is drawn over t(1) - 2 to t(1) + 2, so the crossing sits at the middle of the
        ' segment drawn. With t(1) = 1 the range is -1 ≤ t ≤ 3.
        ListadoLugaresGeometricos.Items.Add("RECTA: " + EtiquetaRecta_P3.Text + "=<" + PcX_P3.Text + "," + PcY_P3.Text + "," + PcZ_P3.Text + ">+ t <" + VdX_P3.Text + "," + VdY_P3.Text + "," + VdZ_P3.Text + ">, 5 puntos para " + CStr(Math.Round(t(1) - 2, 2)) + "≤ t ≤" + CStr(Math.Round(t(1) + 2, 2)), True)
        ' L record layout: known point, direction, t from, t to, the fixed point count 5, then the
        ' label.
        LugaresGeometricos(NLugares) = "L " + PcX_P3.Text + "," + PcY_P3.Text + "," + PcZ_P3.Text + "," + VdX_P3.Text + "," + VdY_P3.Text + "," + VdZ_P3.Text + "," + CStr(Math.Round(t(1) - 2, 2)) + "," + CStr(Math.Round(t(1) + 2, 2)) + ",5," + EtiquetaRecta_P3.Text
        NLugares = NLugares + 1

        ' The crossing point is added only when the calculation found one.
        If XPI_P3.Text <> "---" Then
            ListadoLugaresGeometricos.Items.Add("PUNTO:" + EtiquetaPI_P3.Text + "(" + XPI_P3.Text + "," + YPI_P3.Text + "," + ZPI_P3.Text + ")", True)
            LugaresGeometricos(NLugares) = "P " + XPI_P3.Text + "," + YPI_P3.Text + "," + ZPI_P3.Text + "," + EtiquetaPI_P3.Text
            NLugares = NLugares + 1
        End If

        BotonGraficar.Enabled = True
    End Sub

End Class
