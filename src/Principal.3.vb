' Runs a 3D geometry form. It builds the vector between two entered points and switches line input
' among vector, parametric and symmetric forms. It also appends a checked line to a list of
' geometric objects to plot. The point-to-vector step reads the A and B coordinate boxes, writes
' their difference to a result label and copies B into the origin boxes. Choosing a form enables
' that form's controls and disables the other two through the PonControles helpers. Adding a line
' validates the active form with a Verifica function, then writes three items to the listing and
' three encoded strings into LugaresGeometricos from index NLugares.
Partial Public Class Principal
    Inherits Form

    Private Sub CalcularBA_Click(sender As Object, e As EventArgs) Handles CalcularBA.Click
        ' The checks stop at the first empty box, in the order Ax, Ay, Az, Bx, By, Bz. Each shows
        ' a message naming the point by its label and moves focus to that box. Only emptiness is
        ' tested, so non-numeric text still reaches the arithmetic below.
        If Ax.Text = "" Then
            MsgBox("INDIQUE LA COMPONENTE x DEL PUNTO " + EtiquetaPuntoA.Text + "...")
            Ax.Focus()
        ElseIf Ay.Text = "" Then
            MsgBox("INDIQUE LA COMPONENTE y DEL PUNTO " + EtiquetaPuntoA.Text + "...")
            Ay.Focus()
        ElseIf Az.Text = "" Then
            MsgBox("INDIQUE LA COMPONENTE z DEL PUNTO " + EtiquetaPuntoA.Text + "...")
            Az.Focus()
        ElseIf Bx.Text = "" Then
            MsgBox("INDIQUE LA COMPONENTE x DEL PUNTO " + EtiquetaPuntoB.Text + "...")
            Bx.Focus()
        ElseIf By.Text = "" Then
            MsgBox("INDIQUE LA COMPONENTE y DEL PUNTO " + EtiquetaPuntoB.Text + "...")
            By.Focus()
        ElseIf Bz.Text = "" Then
            MsgBox("INDIQUE LA COMPONENTE z DEL PUNTO " + EtiquetaPuntoB.Text + "...")
            Bz.Focus()
        Else
            VectorCalculado = 2
            ' The vector from B to A is A minus B, taken component by component with Val. Val
            ' reads the leading number of the text and gives 0 when there is none. Example:
            ' A=(1,2,3) and B=(4,0,-1), with labels A and B, give "BA= [-3,2,4]", since 1-4=-3,
            ' 2-0=2 and 3-(-1)=4.
            VectorResultante.Text = EtiquetaPuntoB.Text + EtiquetaPuntoA.Text + "= [" & Val(Ax.Text) - Val(Bx.Text) & "," & Val(Ay.Text) - Val(By.Text) & "," & Val(Az.Text) - Val(Bz.Text) & "]"
            ' The vector's name is the two labels in tail-then-head order, matching the caption of
            ' this button.
            EtiquetaVector.Text = EtiquetaPuntoB.Text + EtiquetaPuntoA.Text
            ' The tail point B becomes the origin shown for the vector, so the O boxes hold the
            ' start of BA and not A.
            Ox.Text = Bx.Text
            Oy.Text = By.Text
            Oz.Text = Bz.Text
        End If

    End Sub

    ''' <summary>
    ''' Each button caption uses both labels, so a change to either label must rebuild both
    ''' captions. Labels "P" and "Q" give "CALCULAR PQ" and "CALCULAR QP".
    ''' </summary>
    Private Sub EtiquetaPuntoA_TextChanged(sender As Object, e As EventArgs) Handles EtiquetaPuntoA.TextChanged
        CalcularAB.Text = "CALCULAR " + EtiquetaPuntoA.Text + EtiquetaPuntoB.Text
        CalcularBA.Text = "CALCULAR " + EtiquetaPuntoB.Text + EtiquetaPuntoA.Text
    End Sub

    ''' <summary>
    ''' This is the same rebuild as the handler for label A, so the result does not depend on which
    ''' label changed.
    ''' </summary>
    Private Sub EtiquetaPuntoB_TextChanged(sender As Object, e As EventArgs) Handles EtiquetaPuntoB.TextChanged
        CalcularAB.Text = "CALCULAR " + EtiquetaPuntoA.Text + EtiquetaPuntoB.Text
        CalcularBA.Text = "CALCULAR " + EtiquetaPuntoB.Text + EtiquetaPuntoA.Text
    End Sub

    ''' <summary>
    ''' Exactly one form group is left enabled. Focus is set last because a disabled control cannot
    ''' take focus.
    ''' </summary>
    Private Sub OpcionFormaVectorial_Click(sender As Object, e As EventArgs) Handles OpcionFormaVectorial.Click
        PonControlesFormaVectorial(True)
        PonControlesFormaParametrica(False)
        PonControlesFormaSimetrica(False)
        FV_PiX.Focus()
    End Sub

    ''' <summary>
    ''' This enables only the parametric group and then places the cursor in its first point box.
    ''' </summary>
    Private Sub OpcionFormaParametrica_Click(sender As Object, e As EventArgs) Handles OpcionFormaParametrica.Click
        PonControlesFormaVectorial(False)
        PonControlesFormaParametrica(True)
        PonControlesFormaSimetrica(False)
        FP_PiX.Focus()
    End Sub

    ''' <summary>
    ''' This enables only the symmetric group. Which per-axis controls are visible still depends on
    ''' the include checkboxes.
    ''' </summary>
    Private Sub OpcionFormaSimetrica_Click(sender As Object, e As EventArgs) Handles OpcionFormaSimetrica.Click
        PonControlesFormaVectorial(False)
        PonControlesFormaParametrica(False)
        PonControlesFormaSimetrica(True)
        FS_PiX.Focus()
    End Sub

    ''' <summary>
    ''' Enabling resets the point and direction boxes to empty, so each switch into this form starts
    ''' blank. Disabling greys them out but keeps their text. The comma, bracket, sign and XYZ
    ''' controls only follow the Enabled state.
    ''' </summary>
    Public Sub PonControlesFormaVectorial(Opcion As Boolean)
        FV_Coma1.Enabled = Opcion
        FV_Coma2.Enabled = Opcion
        FV_Coma3.Enabled = Opcion
        FV_Coma4.Enabled = Opcion
        FV_CorcheteFinal.Enabled = Opcion
        FV_PiX.Enabled = Opcion
        FV_PiY.Enabled = Opcion
        FV_PiZ.Enabled = Opcion
        FV_SignoSuma.Enabled = Opcion
        FV_VdX.Enabled = Opcion
        FV_VdY.Enabled = Opcion
        FV_VdZ.Enabled = Opcion
        FV_XYZ.Enabled = Opcion
        If Opcion = True Then
            FV_PiX.Text = ""
            FV_PiY.Text = ""
            FV_PiZ.Text = ""
            FV_VdX.Text = ""
            FV_VdY.Text = ""
            FV_VdZ.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' This follows the same pattern for the parametric group: all its labels and boxes follow
    ''' Opcion, and only enabling clears the six entry boxes.
    ''' </summary>
    Public Sub PonControlesFormaParametrica(Opcion As Boolean)
        FP_MASX.Enabled = Opcion
        FP_MASY.Enabled = Opcion
        FP_MASZ.Enabled = Opcion
        FP_PiX.Enabled = Opcion
        FP_PiY.Enabled = Opcion
        FP_PiZ.Enabled = Opcion
        FP_tX.Enabled = Opcion
        FP_tY.Enabled = Opcion
        FP_tZ.Enabled = Opcion
        FP_VdX.Enabled = Opcion
        FP_VdY.Enabled = Opcion
        FP_VdZ.Enabled = Opcion
        FP_X.Enabled = Opcion
        FP_Y.Enabled = Opcion
        FP_Z.Enabled = Opcion
        If Opcion = True Then
            FP_PiX.Text = ""
            FP_PiY.Text = ""
            FP_PiZ.Text = ""
            FP_VdX.Text = ""
            FP_VdY.Text = ""
            FP_VdZ.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' This follows the same enable-and-clear pattern. It also covers the include checkboxes,
    ''' equals signs and constant-value controls of each axis. It never changes Visible, which the
    ''' include handlers control.
    ''' </summary>
    Public Sub PonControlesFormaSimetrica(Opcion As Boolean)
        FS_LineaX.Enabled = Opcion
        FS_LineaY.Enabled = Opcion
        FS_LineaZ.Enabled = Opcion
        FS_PiX.Enabled = Opcion
        FS_PiY.Enabled = Opcion
        FS_PiZ.Enabled = Opcion
        FS_VdX.Enabled = Opcion
        FS_VdY.Enabled = Opcion
        FS_VdZ.Enabled = Opcion
        FS_X.Enabled = Opcion
        FS_Y.Enabled = Opcion
        FS_Z.Enabled = Opcion
        FS_IncluirX.Enabled = Opcion
        FS_IncluirY.Enabled = Opcion
        FS_IncluirZ.Enabled = Opcion
        FS_IgualXY.Enabled = Opcion
        FS_IgualYZ.Enabled = Opcion
        FS_EtiquetaXConstante.Enabled = Opcion
        FS_EtiquetaYConstante.Enabled = Opcion
        FS_EtiquetaZConstante.Enabled = Opcion
        FS_XConstante.Enabled = Opcion
        FS_YConstante.Enabled = Opcion
        FS_ZConstante.Enabled = Opcion
        FS_EtiquetaTIgual.Enabled = Opcion
        If Opcion = True Then
            FS_PiX.Text = ""
            FS_PiY.Text = ""
            FS_PiZ.Text = ""
            FS_VdX.Text = ""
            FS_VdY.Text = ""
            FS_VdZ.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Checking X shows the X fraction (name, point, line, direction) and hides its constant-value
    ''' box and label; unchecking does the reverse. Both directions clear FS_PiX and FS_VdX.
    ''' </summary>
    Private Sub FS_IncluirX_CheckedChanged(sender As Object, e As EventArgs) Handles FS_IncluirX.CheckedChanged
        FS_X.Visible = FS_IncluirX.Checked
        FS_PiX.Visible = FS_IncluirX.Checked
        FS_LineaX.Visible = FS_IncluirX.Checked
        FS_VdX.Visible = FS_IncluirX.Checked
        FS_PiX.Text = ""
        FS_VdX.Text = ""
        FS_XConstante.Visible = Not (FS_IncluirX.Checked)
        FS_EtiquetaXConstante.Visible = Not (FS_IncluirX.Checked)
        ' The X-Y equals sign depends on both axes. It is hidden when Y is included without X and
        ' shown when both are included. Other combinations leave it as it was.
        If FS_IncluirX.Checked = False And FS_IncluirY.Checked = True Then
            FS_IgualXY.Visible = False
        End If
        If FS_IncluirX.Checked = True And FS_IncluirY.Checked = True Then
            FS_IgualXY.Visible = True
        End If
        ' The Y-Z equals sign is hidden when X and Y are both out, and shown when X and Z are both
        ' in.
        If FS_IncluirX.Checked = False And FS_IncluirY.Checked = False Then
            FS_IgualYZ.Visible = False
        End If
        If FS_IncluirX.Checked = True And FS_IncluirZ.Checked = True Then
            FS_IgualYZ.Visible = True
        End If
        'Deshabilitar Mostrar Z eje y sino cuando de desactiva X o Y
        If FS_IncluirX.Checked = False And FS_IncluirY.Checked = False Then
            FS_IncluirZ.Enabled = False
        Else
            FS_IncluirZ.Enabled = True
        End If
        'Deshabilitar Mostrar Y eje y sino cuando de desactiva X o Z
        If FS_IncluirX.Checked = False And FS_IncluirZ.Checked = False Then
            FS_IncluirY.Enabled = False
        Else
            FS_IncluirY.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' This mirrors the X handler. Here FS_IgualXY first follows Y alone, and the check further
    ''' down then hides it when X is out.
    ''' </summary>
    Private Sub FS_IncluirY_CheckedChanged(sender As Object, e As EventArgs) Handles FS_IncluirY.CheckedChanged
        FS_Y.Visible = FS_IncluirY.Checked
        FS_PiY.Visible = FS_IncluirY.Checked
        FS_LineaY.Visible = FS_IncluirY.Checked
        FS_VdY.Visible = FS_IncluirY.Checked
        FS_IgualXY.Visible = FS_IncluirY.Checked
        FS_PiY.Text = ""
        FS_VdY.Text = ""
        FS_YConstante.Visible = Not (FS_IncluirY.Checked)
        FS_EtiquetaYConstante.Visible = Not (FS_IncluirY.Checked)

        'Deshabilitar Mostrar Z eje y sino cuando de desactiva X o Y
        If FS_IncluirY.Checked = False And FS_IncluirX.Checked = False Then
            FS_IncluirZ.Enabled = False
        Else
            FS_IncluirZ.Enabled = True
        End If

        ' This overrides the earlier assignment: with Y in but X out there is no left-hand
        ' fraction, so the X-Y equals sign is hidden.
        If FS_IncluirY.Checked = True And FS_IncluirX.Checked = False Then
            FS_IgualXY.Visible = False
        End If

        If FS_IncluirY.Checked = False And FS_IncluirX.Checked = False Then
            FS_IgualYZ.Visible = False
        End If
        ' The Y-Z equals sign is shown once Y and Z are both included, independently of X.
        If FS_IncluirY.Checked = True And FS_IncluirZ.Checked = True Then
            FS_IgualYZ.Visible = True
        End If

        'Deshabilitar Mostrar X eje y sino cuando de desactiva Z o Y
        If FS_IncluirY.Checked = False And FS_IncluirZ.Checked = False Then
            FS_IncluirX.Enabled = False
        Else
            FS_IncluirX.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' The Z handler ties FS_IgualYZ directly to Z and does not revisit FS_IgualXY. That equals
    ''' sign depends only on X and Y.
    ''' </summary>
    Private Sub FS_IncluirZ_CheckedChanged(sender As Object, e As EventArgs) Handles FS_IncluirZ.CheckedChanged
        FS_Z.Visible = FS_IncluirZ.Checked
        FS_PiZ.Visible = FS_IncluirZ.Checked
        FS_LineaZ.Visible = FS_IncluirZ.Checked
        FS_VdZ.Visible = FS_IncluirZ.Checked
        FS_IgualYZ.Visible = FS_IncluirZ.Checked
        FS_PiZ.Text = ""
        FS_VdZ.Text = ""
        FS_ZConstante.Visible = Not (FS_IncluirZ.Checked)
        FS_EtiquetaZConstante.Visible = Not (FS_IncluirZ.Checked)
        'Deshabilitar Mostrar Y eje y sino cuando de desactiva Z o X
        If FS_IncluirZ.Checked = False And FS_IncluirX.Checked = False Then
            FS_IncluirY.Enabled = False
        Else
            FS_IncluirY.Enabled = True
        End If

        'Deshabilitar Mostrar X eje y sino cuando de desactiva Z o Y
        If FS_IncluirZ.Checked = False And FS_IncluirY.Checked = False Then
            FS_IncluirX.Enabled = False
        Else
            FS_IncluirX.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Each form is tested with its own If, not ElseIf. A successful add writes three checked
    ''' entries to the CheckedListBox and three records to LugaresGeometricos. The entries are the
    ''' line, its known point and its direction vector.
    ''' </summary>
    Private Sub AgregarRecta1_Click(sender As Object, e As EventArgs) Handles AgregarRecta1.Click
        If OpcionFormaVectorial.Checked = True Then
            If VerificaDatosCompletosFormaVectorialR1(True) Then
                ListadoLugaresGeometricos.Items.Add("RECTA: " + EtiquetaRecta1.Text + "= <" + FV_PiX.Text + "," + FV_PiY.Text + "," + FV_PiZ.Text + ">+ t <" + FV_VdX.Text + "," + FV_VdY.Text + "," + FV_VdZ.Text + ">," + NP_R1.Text + " puntos para " + Tini_R1.Text + "≤ t ≤" + Tfin_R1.Text, True)
                ' The line record holds the point, direction, t range, point count and label,
                ' separated by commas after "L ". Example: point (1,2,3), direction (0,1,0), t
                ' from 0 to 5, 10 points and label r give "L 1,2,3,0,1,0,0,5,10,r".
                LugaresGeometricos(NLugares) = "L " + FV_PiX.Text + "," + FV_PiY.Text + "," + FV_PiZ.Text + "," + FV_VdX.Text + "," + FV_VdY.Text + "," + FV_VdZ.Text + "," + Tini_R1.Text + "," + Tfin_R1.Text + "," + NP_R1.Text + "," + EtiquetaRecta1.Text
                'Listar los puntos del vector
                NLugares = NLugares + 1
                ListadoLugaresGeometricos.Items.Add("PUNTO: Pi_" + EtiquetaRecta1.Text + "(" + FV_PiX.Text + "," + FV_PiY.Text + "," + FV_PiZ.Text + ")", True)
                ' The known point is stored as a "P" record with its coordinates and the name Pi_
                ' plus the line label.
                LugaresGeometricos(NLugares) = "P " + FV_PiX.Text + "," + FV_PiY.Text + "," + FV_PiZ.Text + ",Pi_" + EtiquetaRecta1.Text
                NLugares = NLugares + 1
                ListadoLugaresGeometricos.Items.Add("VECTOR: Vd_" + EtiquetaRecta1.Text + "=<" + FV_VdX.Text + "," + FV_VdY.Text + "," + FV_VdZ.Text + ">, Origen: (" + FV_PiX.Text + "," + FV_PiY.Text + "," + FV_PiZ.Text + ")", True)
                ' The direction is stored as a "V" record whose first three numbers are the
                ' origin, the known point, followed by the components. With the example above this
                ' is "V 1,2,3,0,1,0,Vd_r".
                LugaresGeometricos(NLugares) = "V " + FV_PiX.Text + "," + FV_PiY.Text + "," + FV_PiZ.Text + "," + FV_VdX.Text + "," + FV_VdY.Text + "," + FV_VdZ.Text + ",Vd_" + EtiquetaRecta1.Text
                NLugares = NLugares + 1
                ' Plotting becomes available once at least one object has been recorded. It is
                ' never disabled again in this code.
                BotonGraficar.Enabled = True
            End If
        End If

        If OpcionFormaParametrica.Checked = True Then
            If VerificaDatosCompletosParametricaR1(True) Then
                ' This has the same text and record layout as the vector form, but the values are
                ' read from the FP boxes. The range and count come from the shared Tini_R1,
                ' Tfin_R1 and NP_R1 boxes.
                ListadoLugaresGeometricos.Items.Add("RECTA: " + EtiquetaRecta1.Text + "=<" + FP_PiX.Text + "," + FP_PiY.Text + "," + FP_PiZ.Text + ">+ t <" + FP_VdX.Text + "," + FP_VdY.Text + "," + FP_VdZ.Text + ">," + NP_R1.Text + " puntos para " + Tini_R1.Text + "≤ t ≤" + Tfin_R1.Text, True)
                LugaresGeometricos(NLugares) = "L " + FP_PiX.Text + "," + FP_PiY.Text + "," + FP_PiZ.Text + "," + FP_VdX.Text + "," + FP_VdY.Text + "," + FP_VdZ.Text + "," + Tini_R1.Text + "," + Tfin_R1.Text + "," + NP_R1.Text + "," + EtiquetaRecta1.Text
                'Listar los puntos del vector
                NLugares = NLugares + 1
                ListadoLugaresGeometricos.Items.Add("PUNTO: Pi_" + EtiquetaRecta1.Text + "(" + FP_PiX.Text + "," + FP_PiY.Text + "," + FP_PiZ.Text + ")", True)
                LugaresGeometricos(NLugares) = "P " + FP_PiX.Text + "," + FP_PiY.Text + "," + FP_PiZ.Text + ",Pi_" + EtiquetaRecta1.Text
                NLugares = NLugares + 1
                ListadoLugaresGeometricos.Items.Add("VECTOR: Vd_" + EtiquetaRecta1.Text + "=<" + FP_VdX.Text + "," + FP_VdY.Text + "," + FP_VdZ.Text + ">, Origen: (" + FP_PiX.Text + "," + FP_PiY.Text + "," + FP_PiZ.Text + ")", True)
                LugaresGeometricos(NLugares) = "V " + FP_PiX.Text + "," + FP_PiY.Text + "," + FP_PiZ.Text + "," + FP_VdX.Text + "," + FP_VdY.Text + "," + FP_VdZ.Text + ",Vd_" + EtiquetaRecta1.Text
                NLugares = NLugares + 1
                BotonGraficar.Enabled = True
            End If
        End If

        If OpcionFormaSimetrica.Checked = True Then
            If VerificaDatosCompletosFormaSimetricaR1(True) Then
                ' The symmetric form uses the same layout and reads all six FS boxes. The include
                ' handlers empty the point and direction boxes of an axis whenever its checkbox
                ' changes.
                ListadoLugaresGeometricos.Items.Add("RECTA: " + EtiquetaRecta1.Text + "=<" + FS_PiX.Text + "," + FS_PiY.Text + "," + FS_PiZ.Text + ">+ t <" + FS_VdX.Text + "," + FS_VdY.Text + "," + FS_VdZ.Text + ">," + NP_R1.Text + " puntos para " + Tini_R1.Text + "≤ t ≤" + Tfin_R1.Text, True)
                LugaresGeometricos(NLugares) = "L " + FS_PiX.Text + "," + FS_PiY.Text + "," + FS_PiZ.Text + "," + FS_VdX.Text + "," + FS_VdY.Text + "," + FS_VdZ.Text + "," + Tini_R1.Text + "," + Tfin_R1.Text + "," + NP_R1.Text + "," + EtiquetaRecta1.Text
                'Listar los puntos del vector
                NLugares = NLugares + 1
                ListadoLugaresGeometricos.Items.Add("PUNTO: Pi_" + EtiquetaRecta1.Text + "(" + FS_PiX.Text + "," + FS_PiY.Text + "," + FS_PiZ.Text + ")", True)
                LugaresGeometricos(NLugares) = "P " + FS_PiX.Text + "," + FS_PiY.Text + "," + FS_PiZ.Text + ",Pi_" + EtiquetaRecta1.Text
                NLugares = NLugares + 1
                ListadoLugaresGeometricos.Items.Add("VECTOR: Vd_" + EtiquetaRecta1.Text + "=<" + FS_VdX.Text + "," + FS_VdY.Text + "," + FS_VdZ.Text + ">, Origen: (" + FS_PiX.Text + "," + FS_PiY.Text + "," + FS_PiZ.Text + ")", True)
                LugaresGeometricos(NLugares) = "V " + FS_PiX.Text + "," + FS_PiY.Text + "," + FS_PiZ.Text + "," + FS_VdX.Text + "," + FS_VdY.Text + "," + FS_VdZ.Text + ",Vd_" + EtiquetaRecta1.Text
                NLugares = NLugares + 1
                BotonGraficar.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' The result starts as False and becomes True only in the final Else, when no check has fired.
    ''' Only the first empty field is reported and focused. Opcion False limits the checks to the
    ''' point and direction components.
    ''' </summary>
    Function VerificaDatosCompletosFormaVectorialR1(Opcion As Boolean) As Boolean
        VerificaDatosCompletosFormaVectorialR1 = False
        If FV_PiX.Text = "" Then
            MsgBox("DEBE INDICAR LA COMPONENTE X DEL VECTOR DEL ORIGEN AL PUNTO CONOCIDO")
            FV_PiX.Focus()
        ElseIf FV_PiY.Text = "" Then
            MsgBox("DEBE INDICAR LA COMPONENTE Y DEL VECTOR DEL ORIGEN AL PUNTO CONOCIDO")
            FV_PiY.Focus()
        ElseIf FV_PiZ.Text = "" Then
            MsgBox("DEBE INDICAR LA COMPONENTE Z DEL VECTOR DEL ORIGEN AL PUNTO CONOCIDO")
            FV_PiZ.Focus()
        ElseIf FV_VdX.Text = "" Then
            MsgBox("DEBE INDICAR LA COMPONENTE X DEL VECTOR DIRECTOR")
            FV_VdX.Focus()
        ElseIf FV_VdY.Text = "" Then
            MsgBox("DEBE INDICAR LA COMPONENTE Y DEL VECTOR DIRECTOR")
            FV_VdY.Focus()
        ElseIf FV_VdZ.Text = "" Then
            MsgBox("DEBE INDICAR LA COMPONENTE Z DEL VECTOR DIRECTOR")
            FV_VdZ.Focus()
        ElseIf Tini_R1.Text = "" And Opcion = True Then
            MsgBox("DEBE INDICAR EL VALOR INICIAL DE t PARA CALCULAR PUNTOS DE LA RECTA")
            Tini_R1.Focus()
        ElseIf Tfin_R1.Text = "" And Opcion = True Then
            MsgBox("DEBE INDICAR EL VALOR FINAL DE t PARA CALCULAR PUNTOS DE LA RECTA")
            Tfin_R1.Focus()
        ElseIf EtiquetaRecta1.Text = "" And Opcion = True Then
            MsgBox("DEBE INDICAR UNA ETIQUETA PARA LA RECTA")
            EtiquetaRecta1.Focus()
        ElseIf NP_R1.Text = "" And Opcion = True Then
            MsgBox("DEBE INDICAR CUANTOS PUNTOS DESEA GENERAR DE LA RECTA PARA EL INTERVALO DADO DE t")
            NP_R1.Focus()
        Else
            VerificaDatosCompletosFormaVectorialR1 = True
        End If
    End Function

    ''' <summary>
    ''' This performs the same ordered empty-field checks as the vector-form validator, reading the
    ''' FP boxes. It shares Tini_R1, Tfin_R1, EtiquetaRecta1 and NP_R1 with the other forms.
    ''' </summary>
    Function VerificaDatosCompletosParametricaR1(Opcion As Boolean) As Boolean
        VerificaDatosCompletosParametricaR1 = False
        If FP_PiX.Text = "" Then
            MsgBox("DEBE INDICAR LA COMPONENTE X DEL VECTOR DEL ORIGEN AL PUNTO CONOCIDO")
            FP_PiX.Focus()
        ElseIf FP_PiY.Text = "" Then
            MsgBox("DEBE INDICAR LA COMPONENTE Y DEL VECTOR DEL ORIGEN AL PUNTO CONOCIDO")
            FP_PiY.Focus()
        ElseIf FP_PiZ.Text = "" Then
            MsgBox("DEBE INDICAR LA COMPONENTE Z DEL VECTOR DEL ORIGEN AL PUNTO CONOCIDO")
            FP_PiZ.Focus()
        ElseIf FP_VdX.Text = "" Then
            MsgBox("DEBE INDICAR LA COMPONENTE X DEL VECTOR DIRECTOR")
            FP_VdX.Focus()
        ElseIf FP_VdY.Text = "" Then
            MsgBox("DEBE INDICAR LA COMPONENTE Y DEL VECTOR DIRECTOR")
            FP_VdY.Focus()
        ElseIf FP_VdZ.Text = "" Then
            MsgBox("DEBE INDICAR LA COMPONENTE Z DEL VECTOR DIRECTOR")
            FP_VdZ.Focus()
        ElseIf Tini_R1.Text = "" And Opcion = True Then
            MsgBox("DEBE INDICAR EL VALOR INICIAL DE t PARA CALCULAR PUNTOS DE LA RECTA")
            Tini_R1.Focus()
        ElseIf Tfin_R1.Text = "" And Opcion = True Then
            MsgBox("DEBE INDICAR EL VALOR FINAL DE t PARA CALCULAR PUNTOS DE LA RECTA")
            Tfin_R1.Focus()
        ElseIf EtiquetaRecta1.Text = "" And Opcion = True Then
            MsgBox("DEBE INDICAR UNA ETIQUETA PARA LA RECTA")
            EtiquetaRecta1.Focus()
        ElseIf NP_R1.Text = "" And Opcion = True Then
            MsgBox("DEBE INDICAR CUANTOS PUNTOS DESEA GENERAR DE LA RECTA PARA EL INTERVALO DADO DE t")
            NP_R1.Focus()
        Else
            VerificaDatosCompletosParametricaR1 = True
        End If
    End Function

End Class
