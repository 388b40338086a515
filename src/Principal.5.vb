' Solves two 3D problems typed into text boxes, the distance from a point to a line and the
' relation between two lines, and turns the results into plot records. Each calculate handler
' first runs its own empty-field check, then writes the shared t, x, y, z and distancia values and
' enables the matching add button. Each add handler reads those stored values together with the
' current box texts. For each item it appends a checked entry to ListadoLugaresGeometricos and an
' encoded record to LugaresGeometricos at index NLugares, which it then advances. AgregarR2 needs
' no calculation, and every add handler enables BotonGraficar.
Partial Public Class Principal
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Projects point A onto the line Pc + t·Vd. t(1) is the parameter of the foot of the
    ''' perpendicular, (x(1), y(1), z(1)) is that foot, and distancia is its distance to A. Boxes
    ''' are read with Val, which parses only a leading number with a period as the decimal mark.
    ''' </summary>
    Private Sub CalculaDistPL_Click(sender As Object, e As EventArgs) Handles CalculaDistPL.Click
        If VerificaDatosCompletosCalculaDisPL() = True Then

            ' t = Vd·(A − Pc) / |Vd|², with CalculaMagnitudVector of Vd multiplied by itself as
            ' the divisor. Example: A = (1,2,0), Pc = (0,0,0), Vd = (1,0,0) gives t = 1/1 = 1.
            t(1) = (Val(VdX_R3.Text) * (Val(PAX_R3.Text) - Val(PcX_R3.Text)) + Val(VdY_R3.Text) * (Val(PAY_R3.Text) - Val(PcY_R3.Text)) + Val(VdZ_R3.Text) * (Val(PAZ_R3.Text) - Val(PcZ_R3.Text))) / (CalculaMagnitudVector(Val(VdX_R3.Text), Val(VdY_R3.Text), Val(VdZ_R3.Text)) * CalculaMagnitudVector(Val(VdX_R3.Text), Val(VdY_R3.Text), Val(VdZ_R3.Text)))

            x(1) = Val(PcX_R3.Text) + t(1) * Val(VdX_R3.Text)
            y(1) = Val(PcY_R3.Text) + t(1) * Val(VdY_R3.Text)
            z(1) = Val(PcZ_R3.Text) + t(1) * Val(VdZ_R3.Text)
            ' The distance is the length of foot − A: in the example the foot is (1,0,0), so
            ' |(0,−2,0)| = 2.
            distancia = CalculaMagnitudVector(x(1) - Val(PAX_R3.Text), y(1) - Val(PAY_R3.Text), z(1) - Val(PAZ_R3.Text))

            ' Only the shown text is rounded to 2 decimals; distancia and the foot keep full
            ' precision.
            DisPL.Text = Math.Round(distancia, 2)
            ' AgregaLugaresR3 reads t(1) and the foot stored above, so it is enabled only once
            ' they exist.
            AgregaLugaresR3.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Checks the nine boxes in the order A, Pc, Vd, X before Y before Z. Only the first empty one
    ''' gets a message and the focus, and True comes back only when none is empty. Non-numeric text
    ''' passes this check and goes on to Val.
    ''' </summary>
    Public Function VerificaDatosCompletosCalculaDisPL() As Boolean

        Dim Terminar As Boolean = False


        If PAX_R3.Text = "" Then
            MsgBox("DEBE INDICAR PRIMERO LA COMPONENTE X DEL PUNTO...")
            PAX_R3.Focus()

        ElseIf PAY_R3.Text = "" Then
            MsgBox("DEBE INDICAR PRIMERO LA COMPONENTE Y DEL PUNTO...")
            PAY_R3.Focus()


        ElseIf PAZ_R3.Text = "" Then
            MsgBox("DEBE INDICAR PRIMERO LA COMPONENTE Z DEL PUNTO...")
            PAZ_R3.Focus()

        ElseIf PcX_R3.Text = "" Then
            MsgBox("DEBE INDICAR PRIMERO LA COMPONENTE X DEL VECTOR PUNTO CONOCIDO DE LA RECTA...")
            PcX_R3.Focus()

        ElseIf PcY_R3.Text = "" Then
            MsgBox("DEBE INDICAR PRIMERO LA COMPONENTE Y DEL VECTOR PUNTO CONOCIDO DE LA RECTA...")
            PcY_R3.Focus()

        ElseIf PcZ_R3.Text = "" Then
            MsgBox("DEBE INDICAR PRIMERO LA COMPONENTE Z DEL VECTOR PUNTO CONOCIDO DE LA RECTA...")
            PcZ_R3.Focus()

        ElseIf VdX_R3.Text = "" Then
            MsgBox("DEBE INDICAR PRIMERO LA COMPONENTE X DEL VECTOR DIRECTOR DE LA RECTA...")
            VdX_R3.Focus()

        ElseIf VdY_R3.Text = "" Then
            MsgBox("DEBE INDICAR PRIMERO LA COMPONENTE Y DEL VECTOR DIRECTOR DE LA RECTA...")
            VdY_R3.Focus()

        ElseIf VdZ_R3.Text = "" Then
            MsgBox("DEBE INDICAR PRIMERO LA COMPONENTE Z DEL VECTOR DIRECTOR DE LA RECTA...")
            VdZ_R3.Focus()

        Else
            Terminar = True
        End If


        Return Terminar
    End Function

    ''' <summary>
    ''' Adds three records: the line, point A, and the segment from A to the foot. The line is
    ''' sampled at 5 points over t(1) ± 2, so the drawn piece is centred on the foot; with t(1) = 1
    ''' the range is −1 ≤ t ≤ 3. Coordinates come from the boxes as they read now, while t(1) and
    ''' the foot come from the last calculation.
    ''' </summary>
    Private Sub AgregaLugaresR3_Click(sender As Object, e As EventArgs) Handles AgregaLugaresR3.Click


        ' The second argument True adds the entry already checked. The record layout is L Pc
        ' x,y,z, Vd x,y,z, t min, t max, point count, label.
        ListadoLugaresGeometricos.Items.Add("RECTA: " + EtiquetaRectaR3.Text + "=<" + PcX_R3.Text + "," + PcY_R3.Text + "," + PcZ_R3.Text + ">+ t <" + VdX_R3.Text + "," + VdY_R3.Text + "," + VdZ_R3.Text + ">, 5 puntos para " + CStr(Math.Round(t(1) - 2, 2)) + "≤ t ≤" + CStr(Math.Round(t(1) + 2, 2)), True)
        LugaresGeometricos(NLugares) = "L " + PcX_R3.Text + "," + PcY_R3.Text + "," + PcZ_R3.Text + "," + VdX_R3.Text + "," + VdY_R3.Text + "," + VdZ_R3.Text + "," + CStr(Math.Round(t(1) - 2, 2)) + "," + CStr(Math.Round(t(1) + 2, 2)) + ",5," + EtiquetaRectaR3.Text
        ' Each write is followed by this increment, which keeps the display list and
        ' LugaresGeometricos in step.
        NLugares = NLugares + 1

        ListadoLugaresGeometricos.Items.Add("PUNTO:" + EtiquetaPuntoR3.Text + "(" + PAX_R3.Text + "," + PAY_R3.Text + "," + PAZ_R3.Text + ")", True)
        LugaresGeometricos(NLugares) = "P " + PAX_R3.Text + "," + PAY_R3.Text + "," + PAZ_R3.Text + "," + EtiquetaPuntoR3.Text
        NLugares = NLugares + 1

        ListadoLugaresGeometricos.Items.Add("DISTANCIA ENTRE: (" + PAX_R3.Text + "," + PAY_R3.Text + "," + PAZ_R3.Text + ") Y (" + CStr(Math.Round(x(1), 2)) + "," + CStr(Math.Round(y(1), 2)) + "," + CStr(Math.Round(z(1), 2)) + ")", True)
        ' The segment record U has both ends rounded to 2 decimals and the fixed name DistPL, so
        ' its length is distancia.
        LugaresGeometricos(NLugares) = "U " + PAX_R3.Text + "," + PAY_R3.Text + "," + PAZ_R3.Text + "," + CStr(Math.Round(x(1), 2)) + "," + CStr(Math.Round(y(1), 2)) + "," + CStr(Math.Round(z(1), 2)) + ",DistPL"
        NLugares = NLugares + 1

        BotonGraficar.Enabled = True
    End Sub

    ''' <summary>
    ''' Adds the two-line records from the values CalculaPiDisL1L2 left. After the parallel and
    ''' same-line cases t(1) and t(2) are 0, so both lines are drawn over −2 ≤ t ≤ 2.
    ''' </summary>
    Private Sub AgregaLugaresR4_Click(sender As Object, e As EventArgs) Handles AgregaLugaresR4.Click


        ListadoLugaresGeometricos.Items.Add("RECTA: " + EtiquetaRectaL1.Text + "=<" + PcX_L1.Text + "," + PcY_L1.Text + "," + PcZ_L1.Text + ">+ t <" + VdX_L1.Text + "," + VdY_L1.Text + "," + VdZ_L1.Text + ">, 5 puntos para " + CStr(Math.Round(t(1) - 2, 2)) + "≤ t ≤" + CStr(Math.Round(t(1) + 2, 2)), True)
        LugaresGeometricos(NLugares) = "L " + PcX_L1.Text + "," + PcY_L1.Text + "," + PcZ_L1.Text + "," + VdX_L1.Text + "," + VdY_L1.Text + "," + VdZ_L1.Text + "," + CStr(Math.Round(t(1) - 2, 2)) + "," + CStr(Math.Round(t(1) + 2, 2)) + ",5," + EtiquetaRectaL1.Text
        NLugares = NLugares + 1


        ListadoLugaresGeometricos.Items.Add("RECTA: " + EtiquetaRectaL2.Text + "=<" + PcX_L2.Text + "," + PcY_L2.Text + "," + PcZ_L2.Text + ">+ t <" + VdX_L2.Text + "," + VdY_L2.Text + "," + VdZ_L2.Text + ">, 5 puntos para " + CStr(Math.Round(t(2) - 2, 2)) + "≤ t ≤" + CStr(Math.Round(t(2) + 2, 2)), True)
        LugaresGeometricos(NLugares) = "L " + PcX_L2.Text + "," + PcY_L2.Text + "," + PcZ_L2.Text + "," + VdX_L2.Text + "," + VdY_L2.Text + "," + VdZ_L2.Text + "," + CStr(Math.Round(t(2) - 2, 2)) + "," + CStr(Math.Round(t(2) + 2, 2)) + ",5," + EtiquetaRectaL2.Text
        NLugares = NLugares + 1

        ' "---" is what CalculaPiDisL1L2 writes when the lines do not meet. Otherwise these boxes
        ' hold the computed intersection or, for coincident lines, L1's known point.
        If PiX_L1L2.Text <> "---" Then

            ListadoLugaresGeometricos.Items.Add("PUNTO:" + EtiquetaPI.Text + "(" + PiX_L1L2.Text + "," + PiY_L1L2.Text + "," + PiZ_L1L2.Text + ")", True)
            LugaresGeometricos(NLugares) = "P " + PiX_L1L2.Text + "," + PiY_L1L2.Text + "," + PiZ_L1L2.Text + "," + EtiquetaPI.Text
            NLugares = NLugares + 1


        End If

        ' distancia is 0 for meeting or coincident lines, so this segment is added only for skew
        ' or distinct parallel lines. Its ends are the closest pair of points found on the two
        ' lines.
        If (distancia > 0) Then
            ListadoLugaresGeometricos.Items.Add("DISTANCIA ENTRE: (" + CStr(Math.Round(x(1), 2)) + "," + CStr(Math.Round(y(1), 2)) + "," + CStr(Math.Round(z(1), 2)) + ") Y (" + CStr(Math.Round(x(2), 2)) + "," + CStr(Math.Round(y(2), 2)) + "," + CStr(Math.Round(z(2), 2)) + ")", True)
            LugaresGeometricos(NLugares) = "U " + CStr(Math.Round(x(1), 2)) + "," + CStr(Math.Round(y(1), 2)) + "," + CStr(Math.Round(z(1), 2)) + "," + CStr(Math.Round(x(2), 2)) + "," + CStr(Math.Round(y(2), 2)) + "," + CStr(Math.Round(z(2), 2)) + ",DistLL"
            NLugares = NLugares + 1
        End If

        BotonGraficar.Enabled = True
    End Sub

    ''' <summary>
    ''' Builds a line straight from its boxes, using the t range and point count the user typed. It
    ''' then adds the known point as Pi_label and the direction as vector Vd_label drawn from that
    ''' point. No check runs first, so the texts enter the records exactly as typed.
    ''' </summary>
    Private Sub AgregarR2_Click(sender As Object, e As EventArgs) Handles AgregarR2.Click
        ListadoLugaresGeometricos.Items.Add("RECTA: " + EtiquetaRecta2.Text + "=<" + R2_PcX.Text + "," + R2_PcY.Text + "," + R2_PcZ.Text + ">+ t <" + R2_VdX.Text + "," + R2_VdY.Text + "," + R2_VdZ.Text + ">," + NP_R2.Text + " puntos para " + Tini_R2.Text + "≤ t ≤" + Tfin_R2.Text, True)
        LugaresGeometricos(NLugares) = "L " + R2_PcX.Text + "," + R2_PcY.Text + "," + R2_PcZ.Text + "," + R2_VdX.Text + "," + R2_VdY.Text + "," + R2_VdZ.Text + "," + Tini_R2.Text + "," + Tfin_R2.Text + "," + NP_R2.Text + "," + EtiquetaRecta2.Text
        NLugares = NLugares + 1

        ListadoLugaresGeometricos.Items.Add("PUNTO: Pi_" + EtiquetaRecta2.Text + "(" + R2_PcX.Text + "," + R2_PcY.Text + "," + R2_PcZ.Text + ")", True)
        LugaresGeometricos(NLugares) = "P " + R2_PcX.Text + "," + R2_PcY.Text + "," + R2_PcZ.Text + ",Pi_" + EtiquetaRecta2.Text
        NLugares = NLugares + 1

        ListadoLugaresGeometricos.Items.Add("VECTOR: Vd_" + EtiquetaRecta2.Text + "=<" + R2_VdX.Text + "," + R2_VdY.Text + "," + R2_VdZ.Text + ">, Origen: (" + R2_PcX.Text + "," + R2_PcY.Text + "," + R2_PcZ.Text + ")", True)
        LugaresGeometricos(NLugares) = "V " + R2_PcX.Text + "," + R2_PcY.Text + "," + R2_PcZ.Text + "," + R2_VdX.Text + "," + R2_VdY.Text + "," + R2_VdZ.Text + ",Vd_" + EtiquetaRecta2.Text
        NLugares = NLugares + 1

        BotonGraficar.Enabled = True
    End Sub

    ''' <summary>
    ''' Finds the closest points of L1: P1 + t1·d1 and L2: P2 + t2·d2 by making the joining vector
    ''' perpendicular to both directions. That gives coef(1)·t1 + coef(2)·t2 + coef(3) = 0 and
    ''' coef(4)·t1 + coef(5)·t2 + coef(6) = 0.
    ''' </summary>
    Private Sub CalculaPiDisL1L2_Click(sender As Object, e As EventArgs) Handles CalculaPiDisL1L2.Click
        If VerificaDatosCompletosCalculaPiDisL1L2() = True Then

            ' Every branch below sets distancia, t and the Pi boxes, which AgregaLugaresR4 reads.
            AgregaLugaresR4.Enabled = True

            distancia = 0
            Comentario.Text = ""

            ' From d1·(P1 + t1·d1 − P2 − t2·d2) = 0: coef(1) = |d1|², coef(2) = −d1·d2, coef(3) =
            ' d1·(P1 − P2).
            coef(1) = Val(VdX_L1.Text) * Val(VdX_L1.Text) + Val(VdY_L1.Text) * Val(VdY_L1.Text) + Val(VdZ_L1.Text) * Val(VdZ_L1.Text)
            coef(2) = -(Val(VdX_L1.Text) * Val(VdX_L2.Text) + Val(VdY_L1.Text) * Val(VdY_L2.Text) + Val(VdZ_L1.Text) * Val(VdZ_L2.Text))
            coef(3) = Val(VdX_L1.Text) * (Val(PcX_L1.Text) - Val(PcX_L2.Text)) + Val(VdY_L1.Text) * (Val(PcY_L1.Text) - Val(PcY_L2.Text)) + Val(VdZ_L1.Text) * (Val(PcZ_L1.Text) - Val(PcZ_L2.Text))

            ' The same vector dotted with d2 gives coef(4) = d1·d2, coef(5) = −|d2|², coef(6) =
            ' d2·(P1 − P2).
            coef(4) = -coef(2)
            coef(5) = -(Val(VdX_L2.Text) * Val(VdX_L2.Text) + Val(VdY_L2.Text) * Val(VdY_L2.Text) + Val(VdZ_L2.Text) * Val(VdZ_L2.Text))
            coef(6) = (Val(VdX_L2.Text) * (Val(PcX_L1.Text) - Val(PcX_L2.Text)) + Val(VdY_L2.Text) * (Val(PcY_L1.Text) - Val(PcY_L2.Text)) + Val(VdZ_L2.Text) * (Val(PcZ_L1.Text) - Val(PcZ_L2.Text)))

            ' This determinant equals (d1·d2)² - |d1|²|d2|², which is minus the squared length of
            ' d1×d2, so it is 0 when the direction vectors are parallel or one of them is zero.
            ' Decimal components leave a rounding residue, so parallel means at most 1E-12 of
            ' |d1|²|d2|².
            coef(7) = coef(1) * coef(5) - coef(2) * coef(4)

            If (Math.Abs(coef(7)) <= 0.000000000001 * coef(1) * -coef(5)) Then
                'SISTEMA DEFICIENTE...ANALIZAR
                ' coef(8..10) is (Pc2-Pc1)×d1, which is zero when the known point of L2 lies on L1;
                ' its length over |d1| = Sqrt(coef(1)) is the distance from that point to L1.
                ' Dividing Pc2-Pc1 by d1 axis by axis would give 0/0 on an axis where d1 is 0.
                coef(8) = (Val(PcY_L2.Text) - Val(PcY_L1.Text)) * Val(VdZ_L1.Text) - (Val(PcZ_L2.Text) - Val(PcZ_L1.Text)) * Val(VdY_L1.Text)
                coef(9) = (Val(PcZ_L2.Text) - Val(PcZ_L1.Text)) * Val(VdX_L1.Text) - (Val(PcX_L2.Text) - Val(PcX_L1.Text)) * Val(VdZ_L1.Text)
                coef(10) = (Val(PcX_L2.Text) - Val(PcX_L1.Text)) * Val(VdY_L1.Text) - (Val(PcY_L2.Text) - Val(PcY_L1.Text)) * Val(VdX_L1.Text)

                ' Rounding to 10 decimals counts a distance below 5E-11 as zero.
                If (Math.Round(CalculaMagnitudVector(coef(8), coef(9), coef(10)) / Math.Sqrt(coef(1)), 10) = 0) Then
                    'EL PUNTO CONOCIDO DE LA RECTA 2 ESTA EN LA RECTA 1, QUIERE DECIR QUE ES LA MISMA RECTA
                    t(1) = 0
                    t(2) = 0

                    Comentario.Text = "LAS DOS RECTAS SON LA MISMA, CUALQUIER PUNTO EN ELLAS ES SU INTERSECCION"
                    distancia = 0
                    DisL1L2.Text = Math.Round(distancia, 2)
                    t(1) = 0
                    t(2) = 0
                    ' Every point is common to both lines, so L1's known point is shown; since it
                    ' is not "---", AgregaLugaresR4 adds it as the intersection.
                    PiX_L1L2.Text = PcX_L1.Text
                    PiY_L1L2.Text = PcY_L1.Text
                    PiZ_L1L2.Text = PcZ_L1.Text
                Else
                    'DIFERENTES
                    'SON DOS PARALELAS DE IGUAL VECTOR DIRECTOR, Y POR TANTO CLARO QUE NO SE INTRSECTAN
                    t(1) = (Val(VdX_L1.Text) * (Val(PcX_L2.Text) - Val(PcX_L1.Text)) + Val(VdY_L1.Text) * (Val(PcY_L2.Text) - Val(PcY_L1.Text)) + Val(VdZ_L1.Text) * (Val(PcZ_L2.Text) - Val(PcZ_L1.Text))) / (CalculaMagnitudVector(Val(VdX_L1.Text), Val(VdY_L1.Text), Val(VdZ_L1.Text)) * CalculaMagnitudVector(Val(VdX_L1.Text), Val(VdY_L1.Text), Val(VdZ_L1.Text)))
                    ' t(1) projects P2 onto L1 as in CalculaDistPL. For parallel lines that foot
                    ' and P2 are a closest pair, so their distance is the gap. Example: L1 through
                    ' the origin along (1,0,0) and L2 through (0,3,0) along (2,0,0) give t(1) = 0,
                    ' foot (0,0,0), distance 3.
                    x(1) = Val(PcX_L1.Text) + t(1) * Val(VdX_L1.Text)
                    y(1) = Val(PcY_L1.Text) + t(1) * Val(VdY_L1.Text)
                    z(1) = Val(PcZ_L1.Text) + t(1) * Val(VdZ_L1.Text)
                    ' The distance is measured to the known point of L2, which is where the segment
                    ' that AgregaLugaresR4 adds ends.
                    x(2) = Val(PcX_L2.Text)
                    y(2) = Val(PcY_L2.Text)
                    z(2) = Val(PcZ_L2.Text)
                    distancia = CalculaMagnitudVector(x(1) - x(2), y(1) - y(2), z(1) - z(2))
                    DisL1L2.Text = Math.Round(distancia, 2)
                    PiX_L1L2.Text = "---"
                    PiY_L1L2.Text = "---"
                    PiZ_L1L2.Text = "---"
                    ' Resetting the parameters after use centres both plotted lines on their known
                    ' points.
                    t(1) = 0
                    t(2) = 0
                    Comentario.Text = "LAS DOS RECTAS SON PARALELAS Y NO SE INTERSECTAN"
                End If
            Else

                'ENTONCES EL SISTEMA SI TIENE SOLUCION, PUES LO PODEMOS RESOLVER
                t(2) = (coef(3) * coef(4) - coef(1) * coef(6)) / coef(7)
                ' Cramer's rule gives t2, then the first equation gives t1; coef(1) is nonzero
                ' here because a zero d1 makes coef(7) 0. Example: L1 = (0,0,0) + t(1,0,0), L2 =
                ' (0,1,1) + t(0,1,0) give coef(1..6) = 1, 0, 0, 0, −1, −1 and determinant −1, so
                ' t2 = −1 and t1 = 0.
                t(1) = (-coef(3) - coef(2) * t(2)) / coef(1)

                ' The example's closest points are (0,0,0) and (0,0,1), 1 apart, so those lines
                ' are skew.
                x(1) = Val(PcX_L1.Text) + t(1) * Val(VdX_L1.Text)
                x(2) = Val(PcX_L2.Text) + t(2) * Val(VdX_L2.Text)
                y(1) = Val(PcY_L1.Text) + t(1) * Val(VdY_L1.Text)
                y(2) = Val(PcY_L2.Text) + t(2) * Val(VdY_L2.Text)
                z(1) = Val(PcZ_L1.Text) + t(1) * Val(VdZ_L1.Text)
                z(2) = Val(PcZ_L2.Text) + t(2) * Val(VdZ_L2.Text)

                ' Rounding to 10 decimals drops the residue that decimal inputs leave when the lines
                ' meet, so the test below and the segment in AgregaLugaresR4 see 0.
                distancia = Math.Round(CalculaMagnitudVector(x(2) - x(1), y(2) - y(1), z(2) - z(1)), 10)
                DisL1L2.Text = Math.Round(distancia, 2)
                'PARA AMBOS CASOS DEBE DARNOS LAS DISTANCIAS ENTRE LAS RECTAS CON VECTORES DIRECTORES DISTINTOS, PERO LAS SOLUCIONES PARA t NO SON IGUALES, PUES O BIEN NO SE INTERSECTAN PERO NO SON PARALELAS, O SI SE INTERSECTAN EN UN SOLO PUNTO
                If (distancia = 0) Then
                    ' The closest points coincide, so L1's point is shown unrounded as the
                    ' intersection.
                    PiX_L1L2.Text = x(1)
                    PiY_L1L2.Text = y(1)
                    PiZ_L1L2.Text = z(1)

                    Comentario.Text = "LAS DOS RECTAS SON DISTINTAS Y SI SE INTERSECTAN"
                Else
                    PiX_L1L2.Text = "---"
                    PiY_L1L2.Text = "---"
                    PiZ_L1L2.Text = "---"
                    Comentario.Text = "LAS DOS RECTAS NO SON PARALELAS, PERO NO SE INTERSECTAN"
                End If

            End If
        End If
    End Sub

    ''' <summary>
    ''' Same ordered empty-field check as VerificaDatosCompletosCalculaDisPL, over the twelve
    ''' two-line boxes, L1's point and direction before L2's.
    ''' </summary>
    Public Function VerificaDatosCompletosCalculaPiDisL1L2() As Boolean

        Dim Terminar As Boolean = False


        If PcX_L1.Text = "" Then
            MsgBox("DEBE INDICAR PRIMERO LA COMPONENTE X DEL VECTOR PUNTO CONOCIDO DE LA RECTA 1...")
            PcX_L1.Focus()

        ElseIf PcY_L1.Text = "" Then
            MsgBox("DEBE INDICAR PRIMERO LA COMPONENTE Y DEL VECTOR PUNTO CONOCIDO DE LA RECTA 1...")
            PcY_L1.Focus()


        ElseIf PcZ_L1.Text = "" Then
            MsgBox("DEBE INDICAR PRIMERO LA COMPONENTE Z DEL VECTOR PUNTO CONOCIDO DE LA RECTA 1...")
            PcZ_L1.Focus()

        ElseIf VdX_L1.Text = "" Then
            MsgBox("DEBE INDICAR PRIMERO LA COMPONENTE X DEL VECTOR DIRECTOR DE LA RECTA 1...")
            VdX_L1.Focus()

        ElseIf VdY_L1.Text = "" Then
            MsgBox("DEBE INDICAR PRIMERO LA COMPONENTE Y DEL VECTOR DIRECTOR DE LA RECTA 1...")
            VdY_L1.Focus()

        ElseIf VdZ_L1.Text = "" Then
            MsgBox("DEBE INDICAR PRIMERO LA COMPONENTE Z DEL VECTOR DIRECTOR DE LA RECTA 1...")
            VdZ_L1.Focus()


        ElseIf PcX_L2.Text = "" Then
            MsgBox("DEBE INDICAR PRIMERO LA COMPONENTE X DEL VECTOR PUNTO CONOCIDO DE LA RECTA 2...")
            PcX_L2.Focus()


        ElseIf PcY_L2.Text = "" Then
            MsgBox("DEBE INDICAR PRIMERO LA COMPONENTE Y DEL VECTOR PUNTO CONOCIDO DE LA RECTA 2...")
            PcY_L2.Focus()


        ElseIf PcZ_L2.Text = "" Then
            MsgBox("DEBE INDICAR PRIMERO LA COMPONENTE Z DEL VECTOR PUNTO CONOCIDO DE LA RECTA 2...")
            PcZ_L2.Focus()

        ElseIf VdX_L2.Text = "" Then
            MsgBox("DEBE INDICAR PRIMERO LA COMPONENTE X DEL VECTOR DIRECTOR DE LA RECTA 2...")
            VdX_L2.Focus()

        ElseIf VdY_L2.Text = "" Then
            MsgBox("DEBE INDICAR PRIMERO LA COMPONENTE Y DEL VECTOR DIRECTOR DE LA RECTA 2...")
            VdY_L2.Focus()

        ElseIf VdZ_L2.Text = "" Then
            MsgBox("DEBE INDICAR PRIMERO LA COMPONENTE Z DEL VECTOR DIRECTOR DE LA RECTA 2...")
            VdZ_L2.Focus()
        Else
            Terminar = True
        End If


        Return Terminar
    End Function


End Class
