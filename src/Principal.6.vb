Partial Public Class Principal
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Validates that all four coefficients of Ax + By + Cz + D = 0 are filled, then writes the
    ''' plane, a normal vector anchored on it, and any known points to the display list and to
    ''' LugaresGeometricos. Each display item gets one matching record.
    ''' </summary>
    Private Sub AgregarPlano_P1_Click(sender As Object, e As EventArgs) Handles AgregarPlano_P1.Click

        ' Fields are checked in the order A, B, C, D, and only the first empty one is reported.
        ' Only emptiness is tested; Val reads whatever text is present later.
        If A_P1.Text = "" Then
            MsgBox("DEBE PRIMERO INDICAR O CALCULAR EL VALOR DE A DE LA ECUACION DEL PLANO")
            ' Focus moves only when the equation group is enabled, because a control in a disabled
            ' container cannot take focus or input.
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

            ' With A = 0 and B = 0 the plane is z = -D/C, parallel to XY. It can only be plotted
            ' as z over an x-y range, so that range is forced. The next two lines do the same for
            ' planes parallel to XZ and YZ.
            If Val(A_P1.Text) = 0 And Val(B_P1.Text) = 0 Then OpcionIntervaloXY_P1.Checked = True
            If Val(A_P1.Text) = 0 And Val(C_P1.Text) = 0 Then OpcionIntervaloXZ_P1.Checked = True
            If Val(B_P1.Text) = 0 And Val(C_P1.Text) = 0 Then OpcionIntervaloYZ_P1.Checked = True

            ' The normal of Ax + By + Cz + D = 0 is <A, B, C>, so when the equation is given
            ' directly the normal fields are filled from the coefficients. In the other two modes
            ' they keep the values already entered.
            If OpcionDarEcuacionPlano.Checked = True Then
                XVN_P1.Text = A_P1.Text
                YVN_P1.Text = B_P1.Text
                ZVN_P1.Text = C_P1.Text
                If OpcionIntervaloXY_P1.Checked = True Then
                    ' The plane is solved for z here, so the record ends with axis letter Z. The
                    ' XZ and YZ branches store Y and X, the variable each one solves for.
                    ListadoLugaresGeometricos.Items.Add("PLANO " & EtiquetaPlano_P1.Text & ": " & A_P1.Text & "x + " & B_P1.Text & "y + " & C_P1.Text & "z + " & D_P1.Text & " = 0 , evaluado para" & Xini_P1.Text & "≤ x ≤" & Xfin_P1.Text & " " & Yini_P1.Text & "≤ y ≤" & Yfin_P1.Text, True)
                    ' The record layout is N
                    ' A,B,C,D,Xini,Xfin,Yini,Yfin,Zini,Zfin,NPuntos,axis,label. All six bounds are
                    ' stored whatever range is chosen, and all values are the raw field text.
                    LugaresGeometricos(NLugares) = "N " & A_P1.Text & "," & B_P1.Text & "," & C_P1.Text & "," & D_P1.Text & "," & Xini_P1.Text & "," & Xfin_P1.Text & "," & Yini_P1.Text & "," & Yfin_P1.Text & "," & Zini_P1.Text & "," & Zfin_P1.Text & "," & NPuntos_P1.Text & ",Z," & EtiquetaPlano_P1.Text
                    ' The normal is anchored at the point of the plane above the centre of the
                    ' range. Example: 2x + 3y + 6z - 12 = 0 with 0 ≤ x ≤ 4 and 0 ≤ y ≤ 2 gives x =
                    ' 2, y = 1, z = -(4 + 3 - 12)/6 = 0.8333.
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
                ' NLugares is the next free slot in LugaresGeometricos. Every record written must
                ' be followed by this increment, or the next record overwrites it.
                NLugares = NLugares + 1
                ' Rounding to two decimals comes before both the list text and the V record, so
                ' the shown origin and the stored one agree. In the example, z = 0.8333 becomes
                ' 0.83.
                x(1) = Math.Round(x(1), 2)
                y(1) = Math.Round(y(1), 2)
                z(1) = Math.Round(z(1), 2)
                ListadoLugaresGeometricos.Items.Add("VECTOR: Vd_" & EtiquetaVN_P1.Text & "=<" & XVN_P1.Text & "," & YVN_P1.Text & "," & ZVN_P1.Text & ">, Origen: (" & x(1) & "," & y(1) & "," & z(1) & ")", True)
                ' The record layout is V ox,oy,oz,vx,vy,vz,label, with the origin first and the
                ' direction components after it.
                LugaresGeometricos(NLugares) = "V " & x(1) & "," & y(1) & "," & z(1) & "," & XVN_P1.Text & "," & YVN_P1.Text & "," & ZVN_P1.Text & "," & EtiquetaVN_P1.Text
                NLugares = NLugares + 1
                ' Graphing is enabled only after at least one plane record has been stored.
                BotonGraficar.Enabled = True
            End If

            ' In point-normal mode the plane and normal are stored the same way, plus the known
            ' point P as a P x,y,z,label record.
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
                ' The point is stored from its typed text without rounding, unlike the computed
                ' normal origin.
                ListadoLugaresGeometricos.Items.Add("PUNTO " & EtiquetaP_P1.Text & " (" & XP_P1.Text & "," & YP_P1.Text & "," & ZP_P1.Text & ")", True)
                LugaresGeometricos(NLugares) = "P " & XP_P1.Text & "," & YP_P1.Text & "," & ZP_P1.Text & "," & EtiquetaP_P1.Text
                NLugares = NLugares + 1
                BotonGraficar.Enabled = True
            End If

            ' In three-point mode the plane and normal are stored as above, followed by the three
            ' defining points in order P1, P2, P3.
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
    ''' Returns True only when all three normal components and all three point coordinates are
    ''' non-empty. Otherwise it reports the first empty field and gives it focus.
    ''' </summary>
    Public Function VerificaDatosCompletosCalculaEcuacionPlanoPuntoVectorNormal() As Boolean
        ' The result starts as False, so every early branch leaves it False and only the final
        ' Else sets True.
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
    ''' Returns True only when all nine coordinates of the three points are non-empty. Fields are
    ''' checked point by point, X then Y then Z, and only the first empty one is reported and
    ''' focused.
    ''' </summary>
    Public Function VerificaDatosCompletosCalculaEcuacionPlanoTresPuntos() As Boolean
        ' The result starts as False, so only the final Else, reached when no field is empty,
        ' returns True.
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

End Class
