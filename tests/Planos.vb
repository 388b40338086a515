''' <summary>
''' Exercises the plane tabs: a plane from its equation, from a normal and a point or from three
''' points, the distance from a point to a plane, and where a line meets a plane. Each test fills
''' fields, presses the calculate button, then checks the filled results and the records the add
''' button writes. Plane records read N, A, B, C, D, six range bounds, 5, an axis letter and the
''' label; the letter is X where the YZ range is in use and Z in the other cases shown. Windows
''' opened with "es-ES" show fractions still reach the records with a period, and empty or
''' degenerate input must show a message and leave results and records untouched.
''' </summary>
Public Class Planos

    <Fact>
    Public Sub Plano1DadaSuEcuacionAgregaPlanoYNormal()
        Using V As New Ventana("es-ES")
            V.Pestana(V.Form.TabPage8)
            ' In the default equation mode the calculate button is disabled, so A..D are typed and
            ' added directly.
            Assert.False(V.Form.CalculaEcuacionPlano_P1.Enabled)
            V.Escribe(V.Form.A_P1, "2", V.Form.B_P1, "0", V.Form.C_P1, "0", V.Form.D_P1, "-4")
            ' With B = C = 0 the plane 2x − 4 = 0 can only be drawn over y and z, so the YZ range
            ' gets checked; the normal's record starts on the plane at (−D/A,0,0) = (4/2,0,0) =
            ' (2,0,0) with components <2,0,0>.
            V.Clic(V.Form.AgregarPlano_P1)
            Assert.True(V.Form.OpcionIntervaloYZ_P1.Checked)
            Assert.Equal({"N 2,0,0,-4,-2,2,-2,2,-2,2,5,X,PL1", "V 2,0,0,2,0,0,N"}, V.Registros())
            V.Escribe(V.Form.D_P1, "-5")
            V.Clic(V.Form.AgregarPlano_P1)
            ' D = −5 moves the normal's origin to 5/2 = 2.5, written with a period under the comma
            ' culture; it is slot 3 because each add writes N then V.
            Assert.Equal("V 2.5,0,0,2,0,0,N", V.Registros()(3))
        End Using
    End Sub

    <Fact>
    Public Sub Plano1PorVectorNormalYUnPunto()
        Using V As New Ventana("es-ES")
            V.Pestana(V.Form.TabPage8)
            V.Clic(V.Form.OpcionIndicarVectorNormalPuntoPlano)
            V.Escribe(V.Form.XVN_P1, "1", V.Form.YVN_P1, "2", V.Form.ZVN_P1, "3", V.Form.XP_P1, "1", V.Form.YP_P1, "1", V.Form.ZP_P1, "1")
            V.Clic(V.Form.CalculaEcuacionPlano_P1)
            ' D is −(A·x + B·y + C·z) at the known point: −(1 + 2 + 3) = −6.
            Assert.Equal({"1", "2", "3", "-6"}, {V.Form.A_P1.Text, V.Form.B_P1.Text, V.Form.C_P1.Text, V.Form.D_P1.Text})
            V.Clic(V.Form.AgregarPlano_P1)
            ' The normal's origin is on the z axis at −D/C = 6/3 = 2, and the known point is added
            ' too, labelled P.
            Assert.Equal({"N 1,2,3,-6,-2,2,-2,2,-2,2,5,Z,PL1", "V 0,0,2,1,2,3,N", "P 1,1,1,P"}, V.Registros())
            V.Escribe(V.Form.ZP_P1, "1.5")
            V.Clic(V.Form.CalculaEcuacionPlano_P1)
            V.Clic(V.Form.AgregarPlano_P1)
            ' With z = 1.5, D = −(1 + 2 + 4.5) = −7.5 and the normal's origin moves to 7.5/3 =
            ' 2.5; the first add wrote three records, so these are slots 3 and 4.
            Assert.Equal({"N 1,2,3,-7.5,-2,2,-2,2,-2,2,5,Z,PL1", "V 0,0,2.5,1,2,3,N"}, V.Registros().Skip(3).Take(2))
        End Using
    End Sub

    <Fact>
    Public Sub Plano1PorTresPuntosNoColineales()
        Using V As New Ventana("es-ES")
            V.Pestana(V.Form.TabPage8)
            V.Clic(V.Form.OpcionIndicarTresPuntosPlano)
            V.Escribe(V.Form.XP1_P1, "1", V.Form.YP1_P1, "0", V.Form.ZP1_P1, "0", V.Form.XP2_P1, "0", V.Form.YP2_P1, "1", V.Form.ZP2_P1, "0",
                      V.Form.XP3_P1, "0", V.Form.YP3_P1, "0", V.Form.ZP3_P1, "1")
            V.Clic(V.Form.CalculaEcuacionPlano_P1)
            ' The expected normal equals (P2 − P1) × (P3 − P1) = <−1,1,0> × <−1,0,1> = <1,1,1>,
            ' and D = −(normal · P1) = −1.
            Assert.Equal({"1", "1", "1"}, {V.Form.XVN_P1.Text, V.Form.YVN_P1.Text, V.Form.ZVN_P1.Text})
            Assert.Equal({"1", "1", "1", "-1"}, {V.Form.A_P1.Text, V.Form.B_P1.Text, V.Form.C_P1.Text, V.Form.D_P1.Text})
            V.Clic(V.Form.AgregarPlano_P1)
            ' The three given points are added as well, labelled P, Q and R in input order.
            Assert.Equal({"N 1,1,1,-1,-2,2,-2,2,-2,2,5,Z,PL1", "V 0,0,1,1,1,1,N", "P 1,0,0,P", "P 0,1,0,Q", "P 0,0,1,R"}, V.Registros())
            V.Escribe(V.Form.ZP3_P1, "1.5")
            V.Clic(V.Form.CalculaEcuacionPlano_P1)
            V.Clic(V.Form.AgregarPlano_P1)
            ' Now <−1,1,0> × <−1,0,1.5> = <1.5,1.5,1> and D = −1.5, so the origin is at 1.5/1 =
            ' 1.5; the first add wrote five records, so N is slot 5 and V slot 6.
            Assert.Equal("V 0,0,1.5,1.5,1.5,1,N", V.Registros()(6))
        End Using
    End Sub

    <Fact>
    Public Sub Plano1ConPuntosColinealesOCampoVacioAvisaYNoLlenaNada()
        Using V As New Ventana()
            V.Pestana(V.Form.TabPage8)
            V.Clic(V.Form.OpcionIndicarTresPuntosPlano)
            V.Escribe(V.Form.XP1_P1, "0", V.Form.YP1_P1, "0", V.Form.ZP1_P1, "0", V.Form.XP2_P1, "1", V.Form.YP2_P1, "1", V.Form.ZP2_P1, "1",
                      V.Form.XP3_P1, "2", V.Form.YP3_P1, "2", V.Form.ZP3_P1, "2")
            ' (0,0,0), (1,1,1) and (2,2,2) lie on one line through the origin, so no plane is
            ' determined.
            Assert.Equal("LOS TRES PUNTOS SON COLINEALES, NO DETERMINAN UN PLANO", V.Dialogo(V.Form.CalculaEcuacionPlano_P1))
            V.Escribe(V.Form.XP2_P1, "0.1", V.Form.YP2_P1, "0.2", V.Form.ZP2_P1, "0.3", V.Form.XP3_P1, "0.3", V.Form.YP3_P1, "0.6", V.Form.ZP3_P1, "0.9")
            ' The second and third points are 1 and 3 times (0.1,0.2,0.3); despite floating-point
            ' residue they must still count as collinear.
            Assert.Equal("LOS TRES PUNTOS SON COLINEALES, NO DETERMINAN UN PLANO", V.Dialogo(V.Form.CalculaEcuacionPlano_P1))
            V.Clic(V.Form.OpcionIndicarVectorNormalPuntoPlano)
            V.Escribe(V.Form.XVN_P1, "1", V.Form.YVN_P1, "2", V.Form.ZVN_P1, "3", V.Form.XP_P1, "1", V.Form.YP_P1, "1")
            ' An empty ZP_P1 is reported before anything is computed, so A..D stay empty and
            ' adding then warns about A and writes no record.
            Assert.Equal("DEBE INDICAR PRIMERO LA COMPONENTE Z DEL PUNTO CONOCIDO", V.Dialogo(V.Form.CalculaEcuacionPlano_P1))
            Assert.Equal({"", "", "", ""}, {V.Form.A_P1.Text, V.Form.B_P1.Text, V.Form.C_P1.Text, V.Form.D_P1.Text})
            Assert.Equal("DEBE PRIMERO INDICAR O CALCULAR EL VALOR DE A DE LA ECUACION DEL PLANO", V.Dialogo(V.Form.AgregarPlano_P1))
            Assert.Empty(V.Registros())
        End Using
    End Sub

    <Fact>
    Public Sub Plano2DistanciaDePuntoAPlanoYSuSegmento()
        Using V As New Ventana()
            V.Pestana(V.Form.TabPage9)
            Assert.False(V.Form.AgregaLugar_P2.Enabled)
            V.Escribe(V.Form.A_P2, "0", V.Form.B_P2, "0", V.Form.C_P2, "1", V.Form.D_P2, "-2", V.Form.XP_P2, "1", V.Form.YP_P2, "1", V.Form.ZP_P2, "5")
            ' |A·x + B·y + C·z + D| / |n| = |5 − 2| / 1 = 3.
            V.Clic(V.Form.CalculaDistanciaPuntoPlano)
            Assert.Equal("3", V.Form.DistanciaPuntoPlano.Text)
            V.Clic(V.Form.OpcionUtilizarYZ_P2)
            ' The add button, disabled until a distance is computed, is now enabled.
            V.Clic(V.Form.AgregaLugar_P2)
            ' A = B = 0: only the XY range fits the plane z = 2, so it is forced.
            Assert.True(V.Form.OpcionUtilizarXY_P2.Checked)
            ' Records: the plane, the point labelled A, and segment U from the point to its foot
            ' (1,1,2) on the plane.
            Assert.Equal({"N 0,0,1,-2,-2,2,-2,2,-2,2,5,Z,PL1", "P 1,1,5,A", "U 1,1,5,1,1,2,DistPPL"}, V.Registros())
            Assert.Equal({"PLANO PL1: 0x + 0y + 1z + -2 = 0 , evaluado para-2≤ x ≤2 -2≤ y ≤2", "PUNTO:A(1,1,5)", "DISTANCIA ENTRE: (1,1,5) Y (1,1,2)"}, V.Elementos())
        End Using
    End Sub

    <Fact>
    Public Sub Plano2ConCampoVacioAvisaYNoCalcula()
        Using V As New Ventana()
            V.Pestana(V.Form.TabPage9)
            V.Escribe(V.Form.A_P2, "0", V.Form.B_P2, "0", V.Form.C_P2, "1", V.Form.D_P2, "-2", V.Form.XP_P2, "1", V.Form.ZP_P2, "5")
            ' The message names the first empty field, Y of the point; no distance is shown and
            ' adding stays disabled.
            Assert.Equal("DEBE INDICAR PRIMERO LA COMPONENTE Y DEL PUNTO...", V.Dialogo(V.Form.CalculaDistanciaPuntoPlano))
            Assert.Equal("", V.Form.DistanciaPuntoPlano.Text)
            Assert.False(V.Form.AgregaLugar_P2.Enabled)
        End Using
    End Sub

    ''' <summary>
    ''' Fills the line's point Pc and direction Vd and the plane's A..D, then computes where they
    ''' meet.
    ''' </summary>
    Private Shared Sub RectaYPlano(V As Ventana, Recta As String(), Plano As String())
        V.Escribe(V.Form.PcX_P3, Recta(0), V.Form.PcY_P3, Recta(1), V.Form.PcZ_P3, Recta(2), V.Form.VdX_P3, Recta(3), V.Form.VdY_P3, Recta(4), V.Form.VdZ_P3, Recta(5),
                  V.Form.A_P3, Plano(0), V.Form.B_P3, Plano(1), V.Form.C_P3, Plano(2), V.Form.D_P3, Plano(3))
        V.Clic(V.Form.CalculaInterseccionRectaPlano)
    End Sub

    <Fact>
    Public Sub Plano3RectaQueCortaAlPlano()
        Using V As New Ventana()
            V.Pestana(V.Form.TabPage10)
            Assert.False(V.Form.AgregarLugares_P3.Enabled)
            ' t = −(n·Pc + D)/(n·Vd) = −(0 − 3)/3 = 1 gives (0,0,0) + 1·<1,1,1> = (1,1,1).
            RectaYPlano(V, {"0", "0", "0", "1", "1", "1"}, {"1", "1", "1", "-3"})
            Assert.Equal({"1", "1", "1"}, {V.Form.XPI_P3.Text, V.Form.YPI_P3.Text, V.Form.ZPI_P3.Text})
            Assert.Equal("LA RECTA CORTA AL PLANO EN UN SOLO PUNTO", V.Form.Comentario_P3.Text)
            V.Clic(V.Form.AgregarLugares_P3)
            ' The line's t range −1..3 is the intersection's t = 1 ± 2, where the default is
            ' −2..2.
            Assert.Equal({"N 1,1,1,-3,-2,2,-2,2,-2,2,5,Z,PL1", "L 0,0,0,1,1,1,-1,3,5,L1", "P 1,1,1,PI"}, V.Registros())
        End Using
    End Sub

    <Fact>
    Public Sub Plano3RectaParalelaOContenidaNoTienePunto()
        Using V As New Ventana()
            V.Pestana(V.Form.TabPage10)
            ' n·Vd = 0 while n·Pc + D = 5, so the line never meets the plane; adding writes only
            ' plane and line, the line with the default range.
            RectaYPlano(V, {"0", "0", "5", "1", "0", "0"}, {"0", "0", "1", "0"})
            Assert.Equal("---", V.Form.XPI_P3.Text)
            Assert.Equal("LA RECTA ES PARALELA AL PLANO Y NO LO CORTA", V.Form.Comentario_P3.Text)
            V.Clic(V.Form.AgregarLugares_P3)
            Assert.Equal({"N 0,0,1,0,-2,2,-2,2,-2,2,5,Z,PL1", "L 0,0,5,1,0,0,-2,2,5,L1"}, V.Registros())
            ' Same direction with Pc on z = 0 makes n·Pc + D = 0 as well, so the whole line lies
            ' in the plane.
            RectaYPlano(V, {"0", "0", "0", "1", "0", "0"}, {"0", "0", "1", "0"})
            Assert.Equal("LA RECTA ESTA CONTENIDA EN EL PLANO", V.Form.Comentario_P3.Text)
            ' Decimal coefficients leave a tiny residue in n·Vd and in n·Pc + D.
            RectaYPlano(V, {"1", "1", "1", "1", "1", "1"}, {"0.1", "0.2", "-0.3", "0"})
            Assert.Equal("LA RECTA ESTA CONTENIDA EN EL PLANO", V.Form.Comentario_P3.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Plano3ConCampoVacioAvisaYNoCalcula()
        Using V As New Ventana()
            V.Pestana(V.Form.TabPage10)
            V.Escribe(V.Form.A_P3, "1", V.Form.B_P3, "1", V.Form.C_P3, "1", V.Form.D_P3, "-3", V.Form.PcX_P3, "0", V.Form.PcY_P3, "0", V.Form.PcZ_P3, "0")
            ' The first empty field, X of the direction, is reported; the result stays empty and
            ' adding stays disabled.
            Assert.Equal("DEBE INDICAR PRIMERO LA COMPONENTE X DEL VECTOR DIRECTOR DE LA RECTA...", V.Dialogo(V.Form.CalculaInterseccionRectaPlano))
            Assert.Equal("", V.Form.XPI_P3.Text)
            Assert.False(V.Form.AgregarLugares_P3.Enabled)
        End Using
    End Sub
End Class
