' Handles the planes-and-lines tab: it checks that both plane equations Ax + By + Cz + D = 0 are
' filled in, computes their line of intersection as a point plus a direction, and adds the planes
' and the line to the list of geometric places to be graphed. The calculate handler fills the
' point, direction and ±2 range boxes, and the add handler then reads those boxes back. The
' calculate handler disables the add button and enables it again only once validation passes. Each
' added place is shown as a checked list line and stored as a text record in LugaresGeometricos at
' index NLugares, which the delete-all handler resets. The remaining handlers switch which plane
' input group is active and release form components.
Partial Public Class Principal
    Inherits System.Windows.Forms.Form

    '==========================================================================================================================
    '4 PLANOS Y RECTAS
    '==========================================================================================================================

    Function VerificaDatosCompletosCalculaRectaInterseccionPlanos() As Boolean
        ' Checks the eight boxes in a fixed order, plane 1 A to D and then plane 2 A to D. The
        ' first empty one gets a message and the focus, and the result stays False. Only emptiness
        ' is tested: text that is not a number passes here, and Val later reads it as 0 or as its
        ' leading number.
        Dim ok As Boolean
        ok = False
        If A1_P4.Text = "" Then
            MsgBox("DEBE PRIMERO INDICAR EL VALOR DE A DE LA ECUACION DEL PLANO 1")
            A1_P4.Focus()
        ElseIf B1_P4.Text = "" Then
            MsgBox("DEBE PRIMERO INDICAR EL VALOR DE B DE LA ECUACION DEL PLANO 1")
            B1_P4.Focus()
        ElseIf C1_P4.Text = "" Then
            MsgBox("DEBE PRIMERO INDICAR EL VALOR DE C DE LA ECUACION DEL PLANO 1")
            C1_P4.Focus()
        ElseIf D1_P4.Text = "" Then
            MsgBox("DEBE PRIMERO INDICAR EL VALOR DE D DE LA ECUACION DEL PLANO 1")
            D1_P4.Focus()
        ElseIf A2_P4.Text = "" Then
            MsgBox("DEBE PRIMERO INDICAR EL VALOR DE A DE LA ECUACION DEL PLANO 2")
            A2_P4.Focus()
        ElseIf B2_P4.Text = "" Then
            MsgBox("DEBE PRIMERO INDICAR EL VALOR DE B DE LA ECUACION DEL PLANO 2")
            B2_P4.Focus()
        ElseIf C2_P4.Text = "" Then
            MsgBox("DEBE PRIMERO INDICAR EL VALOR DE C DE LA ECUACION DEL PLANO 2")
            C2_P4.Focus()
        ElseIf D2_P4.Text = "" Then
            MsgBox("DEBE PRIMERO INDICAR EL VALOR DE D DE LA ECUACION DEL PLANO 2")
            D2_P4.Focus()
        Else
            ok = True
        End If
        Return ok
    End Function

    Private Sub CalculaRectaInterseccionPlanos_Click(sender As Object, e As EventArgs) Handles CalculaRectaInterseccionPlanos.Click
        ' Outputs are cleared and the add button is disabled before validation, so input that
        ' fails validation never leaves an earlier result to be added.
        AgregarLugares_P4.Enabled = False
        Comentarios_P4.Text = ""
        PcX_P4.Text = ""
        PcY_P4.Text = ""
        PcZ_P4.Text = ""
        VdX_P4.Text = ""
        VdY_P4.Text = ""
        VdZ_P4.Text = ""
        If VerificaDatosCompletosCalculaRectaInterseccionPlanos() Then
            ' The add button is re-enabled as soon as all coefficients are present, even if the
            ' line then cannot be computed. In that case the "---" marks make
            ' AgregarLugares_P4_Click skip the line record.
            AgregarLugares_P4.Enabled = True
            If OpcionTomarZt.Checked Then
                ' Fixing z = t leaves A1x + B1y = -D1 - C1t and A2x + B2y = -D2 - C2t, solved by
                ' Cramer's rule with determinant coef(1). This gives x = (coef(4) +
                ' coef(5)t)/coef(1), and y the same way from coef(2) and coef(3). coef is shared
                ' scratch, and each branch overwrites slots 1 to 5.
                coef(1) = (Val(A1_P4.Text) * Val(B2_P4.Text)) - (Val(A2_P4.Text) * Val(B1_P4.Text))
                coef(2) = (Val(A2_P4.Text) * Val(D1_P4.Text)) - (Val(A1_P4.Text) * Val(D2_P4.Text))
                coef(3) = (Val(A2_P4.Text) * Val(C1_P4.Text)) - (Val(A1_P4.Text) * Val(C2_P4.Text))
                coef(4) = (Val(B1_P4.Text) * Val(D2_P4.Text)) - (Val(B2_P4.Text) * Val(D1_P4.Text))
                coef(5) = (Val(B1_P4.Text) * Val(C2_P4.Text)) - (Val(B2_P4.Text) * Val(C1_P4.Text))
                ' coef(1) is the component of the cross product of the two normals along the
                ' chosen axis. Zero means the planes are parallel, or the line lies perpendicular
                ' to that axis. In the second case another choice of t may still work. It is
                ' rounded to 10 decimals, because decimal coefficients of parallel planes leave a
                ' tiny residue.
                If Math.Round(coef(1), 10) = 0 Then
                    Comentarios_P4.Text = "LA RECTA DE INTERSECCIÓN NO PUEDE SER CALCULADA O NO EXISTE"
                    PcX_P4.Text = "---"
                    PcY_P4.Text = "---"
                    PcZ_P4.Text = "---"
                    VdX_P4.Text = "---"
                    VdY_P4.Text = "---"
                    VdZ_P4.Text = "---"
                Else
                    ' Example: x + y + z - 3 = 0 and x - y - 1 = 0 give coef(1) = -2, coef(4) =
                    ' -4, coef(2) = -2, coef(5) = 1 and coef(3) = 1. The point is therefore (2, 1,
                    ' 0) and the direction (-0.5, -0.5, 1), both rounded to 2 decimals.
                    PcX_P4.Text = Math.Round(coef(4) / coef(1), 2)
                    PcY_P4.Text = Math.Round(coef(2) / coef(1), 2)
                    PcZ_P4.Text = "0"
                    VdX_P4.Text = Math.Round(coef(5) / coef(1), 2)
                    VdY_P4.Text = Math.Round(coef(3) / coef(1), 2)
                    VdZ_P4.Text = "1"
                    ' The evaluation box spans the point ±2 on each axis, read back from the
                    ' rounded text. For the point (2, 1, 0) this gives x in 0..4, y in -1..3 and z
                    ' in -2..2.
                    Xini_P4.Text = Val(PcX_P4.Text) - 2
                    Xfin_P4.Text = Val(PcX_P4.Text) + 2
                    Yini_P4.Text = Val(PcY_P4.Text) - 2
                    Yfin_P4.Text = Val(PcY_P4.Text) + 2
                    Zini_P4.Text = Val(PcZ_P4.Text) - 2
                    Zfin_P4.Text = Val(PcZ_P4.Text) + 2
                End If
            End If
            ' The three options are tested with separate Ifs, so if more than one is checked, each
            ' of them runs and the last one in the order z, y, x leaves its values in the boxes.
            If OpcionTomarYt.Checked Then
                ' Here y = t, giving A1x + C1z = -D1 - B1t and A2x + C2z = -D2 - B2t, with
                ' determinant A1C2 - A2C1. x comes from coef(4) and coef(5), and z from coef(2)
                ' and coef(3).
                coef(1) = (Val(A1_P4.Text) * Val(C2_P4.Text)) - (Val(A2_P4.Text) * Val(C1_P4.Text))
                coef(2) = (Val(A2_P4.Text) * Val(D1_P4.Text)) - (Val(A1_P4.Text) * Val(D2_P4.Text))
                coef(3) = (Val(A2_P4.Text) * Val(B1_P4.Text)) - (Val(A1_P4.Text) * Val(B2_P4.Text))
                coef(4) = (Val(C1_P4.Text) * Val(D2_P4.Text)) - (Val(C2_P4.Text) * Val(D1_P4.Text))
                coef(5) = (Val(B2_P4.Text) * Val(C1_P4.Text)) - (Val(B1_P4.Text) * Val(C2_P4.Text))
                If Math.Round(coef(1), 10) = 0 Then
                    Comentarios_P4.Text = "LA RECTA DE INTERSECCIÓN NO PUEDE SER CALCULADA O NO EXISTE"
                    PcX_P4.Text = "---"
                    PcY_P4.Text = "---"
                    PcZ_P4.Text = "---"
                    VdX_P4.Text = "---"
                    VdY_P4.Text = "---"
                    VdZ_P4.Text = "---"
                Else
                    ' The point is taken where the line crosses y = 0, and the direction has y
                    ' component 1, since t is the y coordinate.
                    PcX_P4.Text = Math.Round(coef(4) / coef(1), 2)
                    PcY_P4.Text = "0"
                    PcZ_P4.Text = Math.Round(coef(2) / coef(1), 2)
                    VdX_P4.Text = Math.Round(coef(5) / coef(1), 2)
                    VdY_P4.Text = "1"
                    VdZ_P4.Text = Math.Round(coef(3) / coef(1), 2)
                    Xini_P4.Text = Val(PcX_P4.Text) - 2
                    Xfin_P4.Text = Val(PcX_P4.Text) + 2
                    Yini_P4.Text = Val(PcY_P4.Text) - 2
                    Yfin_P4.Text = Val(PcY_P4.Text) + 2
                    Zini_P4.Text = Val(PcZ_P4.Text) - 2
                    Zfin_P4.Text = Val(PcZ_P4.Text) + 2
                End If
            End If
            If OpcionTomarXt.Checked Then
                ' Here x = t, giving B1y + C1z = -D1 - A1t and B2y + C2z = -D2 - A2t, with
                ' determinant B1C2 - B2C1. The point's y and z are coef(4) and coef(2) over it.
                coef(1) = (Val(B1_P4.Text) * Val(C2_P4.Text)) - (Val(B2_P4.Text) * Val(C1_P4.Text))
                coef(2) = (Val(B2_P4.Text) * Val(D1_P4.Text)) - (Val(B1_P4.Text) * Val(D2_P4.Text))
                coef(3) = (Val(A1_P4.Text) * Val(B2_P4.Text)) - (Val(A2_P4.Text) * Val(B1_P4.Text))
                coef(4) = (Val(C1_P4.Text) * Val(D2_P4.Text)) - (Val(C2_P4.Text) * Val(D1_P4.Text))
                coef(5) = (Val(A2_P4.Text) * Val(C1_P4.Text)) - (Val(A1_P4.Text) * Val(C2_P4.Text))
                If Math.Round(coef(1), 10) = 0 Then
                    Comentarios_P4.Text = "LA RECTA DE INTERSECCIÓN NO PUEDE SER CALCULADA O NO EXISTE"
                    PcX_P4.Text = "---"
                    PcY_P4.Text = "---"
                    PcZ_P4.Text = "---"
                    VdX_P4.Text = "---"
                    VdY_P4.Text = "---"
                    VdZ_P4.Text = "---"
                Else
                    ' The point lies on x = 0, and the direction has x component 1.
                    PcX_P4.Text = "0"
                    PcY_P4.Text = Math.Round(coef(4) / coef(1), 2)
                    PcZ_P4.Text = Math.Round(coef(2) / coef(1), 2)
                    VdX_P4.Text = "1"
                    VdY_P4.Text = Math.Round(coef(5) / coef(1), 2)
                    VdZ_P4.Text = Math.Round(coef(3) / coef(1), 2)
                    Xini_P4.Text = Val(PcX_P4.Text) - 2
                    Xfin_P4.Text = Val(PcX_P4.Text) + 2
                    Yini_P4.Text = Val(PcY_P4.Text) - 2
                    Yfin_P4.Text = Val(PcY_P4.Text) + 2
                    Zini_P4.Text = Val(PcZ_P4.Text) - 2
                    Zfin_P4.Text = Val(PcZ_P4.Text) + 2
                End If
            End If
        End If
    End Sub

    Private Sub AgregarLugares_P4_Click(sender As Object, e As EventArgs) Handles AgregarLugares_P4.Click
        ' The three axis-pair options are saved because the special cases for plane 1 may force
        ' some of them on. They are put back before plane 2 is checked. Index 0 is unused.
        Dim OpcionesCapturadas(3) As Boolean
        OpcionesCapturadas(1) = OpcionUtilizarXY_P4.Checked
        OpcionesCapturadas(2) = OpcionUtilizarXZ_P4.Checked
        OpcionesCapturadas(3) = OpcionUtilizarYZ_P4.Checked
        'PERMITIR PLANOS TRASLAPADOS EN SOLO 1 DIMENSION Ó NINGUNA
        If Val(A1_P4.Text) = 0 And Val(B1_P4.Text) = 0 Then OpcionUtilizarXY_P4.Checked = True
        If Val(A1_P4.Text) = 0 And Val(C1_P4.Text) = 0 Then OpcionUtilizarXZ_P4.Checked = True
        If Val(B1_P4.Text) = 0 And Val(C1_P4.Text) = 0 Then OpcionUtilizarYZ_P4.Checked = True
        'PLANO 1
        If OpcionUtilizarXY_P4.Checked Then
            ' Items.Add with True adds the line already checked. The record is "N " followed by A,
            ' B, C and D, the x, y and z ranges, the point count, a letter and the label. The
            ' letter names the axis left out of the evaluation pair: Z for xy, Y for xz and X for
            ' yz.
            ListadoLugaresGeometricos.Items.Add("PLANO " & EtiquetaPlano1_P4.Text & ": " & A1_P4.Text & "x + " & B1_P4.Text & "y + " & C1_P4.Text & "z + " & D1_P4.Text & " = 0 , evaluado para" & Xini_P4.Text & "≤ x ≤" & Xfin_P4.Text & " " & Yini_P4.Text & "≤ y ≤" & Yfin_P4.Text, True)
            LugaresGeometricos(NLugares) = "N " & A1_P4.Text & "," & B1_P4.Text & "," & C1_P4.Text & "," & D1_P4.Text & "," & Xini_P4.Text & "," & Xfin_P4.Text & "," & Yini_P4.Text & "," & Yfin_P4.Text & "," & Zini_P4.Text & "," & Zfin_P4.Text & "," & NPuntos_P4.Text & ",Z," & EtiquetaPlano1_P4.Text
        End If
        If OpcionUtilizarXZ_P4.Checked Then
            ListadoLugaresGeometricos.Items.Add("PLANO " & EtiquetaPlano1_P4.Text & ": " & A1_P4.Text & "x + " & B1_P4.Text & "y + " & C1_P4.Text & "z + " & D1_P4.Text & " = 0 , evaluado para" & Xini_P4.Text & "≤ x ≤" & Xfin_P4.Text & " " & Zini_P4.Text & "≤ z ≤" & Zfin_P4.Text, True)
            LugaresGeometricos(NLugares) = "N " & A1_P4.Text & "," & B1_P4.Text & "," & C1_P4.Text & "," & D1_P4.Text & "," & Xini_P4.Text & "," & Xfin_P4.Text & "," & Yini_P4.Text & "," & Yfin_P4.Text & "," & Zini_P4.Text & "," & Zfin_P4.Text & "," & NPuntos_P4.Text & ",Y," & EtiquetaPlano1_P4.Text
        End If
        If OpcionUtilizarYZ_P4.Checked Then
            ListadoLugaresGeometricos.Items.Add("PLANO " & EtiquetaPlano1_P4.Text & ": " & A1_P4.Text & "x + " & B1_P4.Text & "y + " & C1_P4.Text & "z + " & D1_P4.Text & " = 0 , evaluado para" & Yini_P4.Text & "≤ y ≤" & Yfin_P4.Text & " " & Zini_P4.Text & "≤ z ≤" & Zfin_P4.Text, True)
            LugaresGeometricos(NLugares) = "N " & A1_P4.Text & "," & B1_P4.Text & "," & C1_P4.Text & "," & D1_P4.Text & "," & Xini_P4.Text & "," & Xfin_P4.Text & "," & Yini_P4.Text & "," & Yfin_P4.Text & "," & Zini_P4.Text & "," & Zfin_P4.Text & "," & NPuntos_P4.Text & ",X," & EtiquetaPlano1_P4.Text
        End If
        ' NLugares advances once per plane, after all of its checked options have been handled.
        NLugares = NLugares + 1
        OpcionUtilizarXY_P4.Checked = OpcionesCapturadas(1)
        OpcionUtilizarXZ_P4.Checked = OpcionesCapturadas(2)
        OpcionUtilizarYZ_P4.Checked = OpcionesCapturadas(3)
        'PLANO 2
        'PERMITIR PLANOS TRASLAPADOS EN SOLO 1 DIMENSION Ó NINGUNA
        If Val(A2_P4.Text) = 0 And Val(B2_P4.Text) = 0 Then OpcionUtilizarXY_P4.Checked = True
        If Val(A2_P4.Text) = 0 And Val(C2_P4.Text) = 0 Then OpcionUtilizarXZ_P4.Checked = True
        If Val(B2_P4.Text) = 0 And Val(C2_P4.Text) = 0 Then OpcionUtilizarYZ_P4.Checked = True
        If OpcionUtilizarXY_P4.Checked Then
            ListadoLugaresGeometricos.Items.Add("PLANO " & EtiquetaPlano2_P4.Text & ": " & A2_P4.Text & "x + " & B2_P4.Text & "y + " & C2_P4.Text & "z + " & D2_P4.Text & " = 0 , evaluado para" & Xini_P4.Text & "≤ x ≤" & Xfin_P4.Text & " " & Yini_P4.Text & "≤ y ≤" & Yfin_P4.Text, True)
            LugaresGeometricos(NLugares) = "N " & A2_P4.Text & "," & B2_P4.Text & "," & C2_P4.Text & "," & D2_P4.Text & "," & Xini_P4.Text & "," & Xfin_P4.Text & "," & Yini_P4.Text & "," & Yfin_P4.Text & "," & Zini_P4.Text & "," & Zfin_P4.Text & "," & NPuntos_P4.Text & ",Z," & EtiquetaPlano2_P4.Text
        End If
        If OpcionUtilizarXZ_P4.Checked Then
            ListadoLugaresGeometricos.Items.Add("PLANO " & EtiquetaPlano2_P4.Text & ": " & A2_P4.Text & "x + " & B2_P4.Text & "y + " & C2_P4.Text & "z + " & D2_P4.Text & " = 0 , evaluado para" & Xini_P4.Text & "≤ x ≤" & Xfin_P4.Text & " " & Zini_P4.Text & "≤ z ≤" & Zfin_P4.Text, True)
            LugaresGeometricos(NLugares) = "N " & A2_P4.Text & "," & B2_P4.Text & "," & C2_P4.Text & "," & D2_P4.Text & "," & Xini_P4.Text & "," & Xfin_P4.Text & "," & Yini_P4.Text & "," & Yfin_P4.Text & "," & Zini_P4.Text & "," & Zfin_P4.Text & "," & NPuntos_P4.Text & ",Y," & EtiquetaPlano2_P4.Text
        End If
        If OpcionUtilizarYZ_P4.Checked Then
            ListadoLugaresGeometricos.Items.Add("PLANO " & EtiquetaPlano2_P4.Text & ": " & A2_P4.Text & "x + " & B2_P4.Text & "y + " & C2_P4.Text & "z + " & D2_P4.Text & " = 0 , evaluado para" & Yini_P4.Text & "≤ y ≤" & Yfin_P4.Text & " " & Zini_P4.Text & "≤ z ≤" & Zfin_P4.Text, True)
            LugaresGeometricos(NLugares) = "N " & A2_P4.Text & "," & B2_P4.Text & "," & C2_P4.Text & "," & D2_P4.Text & "," & Xini_P4.Text & "," & Xfin_P4.Text & "," & Yini_P4.Text & "," & Yfin_P4.Text & "," & Zini_P4.Text & "," & Zfin_P4.Text & "," & NPuntos_P4.Text & ",X," & EtiquetaPlano2_P4.Text
        End If
        NLugares = NLugares + 1
        ' The line record is added only when the calculation did not fail, because the failure
        ' branch writes "---" into the point boxes.
        If PcX_P4.Text <> "---" Then
            'RECTA
            ListadoLugaresGeometricos.Items.Add("RECTA: " & EtiquetaRecta_P4.Text & "=<" & PcX_P4.Text & "," & PcY_P4.Text & "," & PcZ_P4.Text & ">+ t <" & VdX_P4.Text & "," & VdY_P4.Text & "," & VdZ_P4.Text & ">, 5 puntos para -2 ≤ t ≤ 2", True)
            ' The record is "L " followed by the point, the direction, then the parameter range -2
            ' to 2 and 5 points, matching the text shown in the list.
            LugaresGeometricos(NLugares) = "L " & PcX_P4.Text & "," & PcY_P4.Text & "," & PcZ_P4.Text & "," & VdX_P4.Text & "," & VdY_P4.Text & "," & VdZ_P4.Text & ",-2,2,5," & EtiquetaRecta_P4.Text
            NLugares = NLugares + 1
        End If
        BotonGraficar.Enabled = True
    End Sub

    Private Sub EliminarTodosLosLugares_Click(sender As Object, e As EventArgs) Handles EliminarTodosLosLugares.Click
        Dim Respuesta As Integer
        ' With the YesNo style MsgBox returns vbYes or vbNo, and only vbYes clears anything.
        Respuesta = MsgBox("¿EN VERDAD DESEA BORRAR TODOS LOS LUGARES GEOMÉTRICOS GENERADOS?" & ListadoLugaresGeometricos.SelectedIndex, MsgBoxStyle.YesNo)
        If Respuesta = vbYes Then
            ' Items are removed from the last index down, so each RemoveAt leaves the indices
            ' still to be visited unchanged.
            For Pos As Integer = ListadoLugaresGeometricos.Items.Count - 1 To 0 Step -1
                ListadoLugaresGeometricos.Items.RemoveAt(Pos)
            Next Pos
            ' LugaresGeometricos itself is not cleared. Restarting NLugares at 0 makes new records
            ' overwrite the old slots from the start.
            NLugares = 0
            BotonGraficar.Enabled = False
            EliminaLugar.Enabled = False
        End If
    End Sub

    Private Sub ListadoLugaresGeometricos_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListadoLugaresGeometricos.SelectedIndexChanged

    End Sub

    Private Sub OpcionDarEcuacionPlano_Click(sender As Object, e As EventArgs) Handles OpcionDarEcuacionPlano.Click
        ' Only one of the three plane input groups is enabled at a time. When the equation is
        ' typed directly, CalculaEcuacionPlano_P1 is disabled, while the normal-and-point and
        ' three-point modes enable it. Focus goes to the first box of the active group.
        GrupoEcuacionPlano.Enabled = True
        GrupoVectorPuntoPlano.Enabled = False
        GrupoTresPuntosPlano.Enabled = False
        CalculaEcuacionPlano_P1.Enabled = False
        A_P1.Focus()
    End Sub

    Private Sub OpcionIndicarVectorNormalPuntoPlano_Click(sender As Object, e As EventArgs) Handles OpcionIndicarVectorNormalPuntoPlano.Click
        GrupoEcuacionPlano.Enabled = False
        GrupoVectorPuntoPlano.Enabled = True
        GrupoTresPuntosPlano.Enabled = False
        CalculaEcuacionPlano_P1.Enabled = True
        XVN_P1.Focus()
    End Sub

    Private Sub OpcionIndicarTresPuntosPlano_Click(sender As Object, e As EventArgs) Handles OpcionIndicarTresPuntosPlano.Click
        GrupoEcuacionPlano.Enabled = False
        GrupoVectorPuntoPlano.Enabled = False
        GrupoTresPuntosPlano.Enabled = True
        CalculaEcuacionPlano_P1.Enabled = True
        XP1_P1.Focus()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' components is disposed only on an explicit Dispose call, not on the path where
            ' disposing is False.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Base disposal sits in Finally, so it runs even when disposing components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
