''' <summary>
''' Drives the line tabs and the two-plane tab: converting a line among vector, parametric and
''' symmetric forms, building a line from a vector and a point or from two points, the distance from
''' a point to a line, how two lines relate, and the line where two planes meet. Line records read
''' L, point Pc, direction Vd, t start, t end, 5 and the label; the asserted t ranges are −2..2 by
''' default and t ± 2 around a computed point. Tests under "es-ES" check that fractions reach the
''' records with a period, and empty fields must show a message and keep the add buttons disabled.
''' </summary>
Public Class Rectas

    <Fact>
    Public Sub Recta1DeterminaLasOtrasFormasYAgregaRectaPuntoYVector()
        Using V As New Ventana()
            V.Pestana(V.Form.TabPage3)
            V.Escribe(V.Form.FV_PiX, "1", V.Form.FV_PiY, "2", V.Form.FV_PiZ, "3", V.Form.FV_VdX, "4", V.Form.FV_VdY, "0", V.Form.FV_VdZ, "6")
            ' From the vector form, the point and direction are copied into the parametric fields
            ' as typed.
            V.Clic(V.Form.DeterminaFormasRestantes)
            Assert.Equal({"1", "2", "3", "4", "0", "6"}, {V.Form.FP_PiX.Text, V.Form.FP_PiY.Text, V.Form.FP_PiZ.Text, V.Form.FP_VdX.Text, V.Form.FP_VdY.Text, V.Form.FP_VdZ.Text})
            ' A zero direction component turns that axis of the symmetric form into a constant.
            Assert.False(V.Form.FS_IncluirY.Checked)
            Assert.Equal("2", V.Form.FS_YConstante.Text)
            ' With Y constant, the symmetric form keeps only x and z, as (x − 1)/4 = (z − 3)/6.
            Assert.Equal({"1", "4", "3", "6"}, {V.Form.FS_PiX.Text, V.Form.FS_VdX.Text, V.Form.FS_PiZ.Text, V.Form.FS_VdZ.Text})
            V.Clic(V.Form.AgregarRecta1)
            ' Adding the line also adds its point as Pi_L and its direction as Vd_L, drawn from
            ' that point.
            Assert.Equal({"L 1,2,3,4,0,6,-2,2,5,L", "P 1,2,3,Pi_L", "V 1,2,3,4,0,6,Vd_L"}, V.Registros())
            Assert.Equal("PUNTO: Pi_L(1,2,3)", V.Elementos()(1))
            V.Clic(V.Form.OpcionFormaParametrica)
            Assert.True(V.Form.FP_PiX.Enabled)
            Assert.False(V.Form.FV_PiX.Enabled)
            ' Choosing a form enables only that form's fields, so the other forms act as read-only
            ' results.
            Assert.False(V.Form.FS_PiX.Enabled)
            ' A component that is not a plain number is read as Val reads it, here as 1.
            V.Escribe(V.Form.FP_PiX, "1", V.Form.FP_PiY, "2", V.Form.FP_PiZ, "3", V.Form.FP_VdX, "1/2", V.Form.FP_VdY, "0", V.Form.FP_VdZ, "6")
            V.Clic(V.Form.DeterminaFormasRestantes)
            Assert.True(V.Form.FS_IncluirX.Checked)
            ' The copied text stays "1/2" while the value taken from it is nonzero, so x stays in
            ' the symmetric form.
            Assert.Equal("1/2", V.Form.FS_VdX.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Recta1SimetricaConEjeConstanteSinValorAvisa()
        Using V As New Ventana()
            V.Pestana(V.Form.TabPage3)
            V.Clic(V.Form.OpcionFormaSimetrica)
            V.Form.FS_IncluirX.Checked = False
            ' With X left out, its constant is required before adding.
            Assert.Equal("DEBE INDICAR QUE VALOR CONSTANTE TIENE X PARA ESTA RECTA", V.Dialogo(V.Form.AgregarRecta1))
            V.Escribe(V.Form.FS_XConstante, "7", V.Form.FS_PiY, "1", V.Form.FS_PiZ, "2", V.Form.FS_VdY, "3", V.Form.FS_VdZ, "4")
            V.Clic(V.Form.AgregarRecta1)
            ' The constant becomes the point's x and the direction's x is 0: point (7,1,2),
            ' direction <0,3,4>.
            Assert.Equal("L 7,1,2,0,3,4,-2,2,5,L", V.Registros()(0))
        End Using
    End Sub

    <Fact>
    Public Sub Recta2DesdeVectorYPuntoODesdeDosPuntos()
        Using V As New Ventana()
            V.Pestana(V.Form.TabPage4)
            ' Adding is disabled until an equation has been calculated.
            Assert.False(V.Form.AgregarR2.Enabled)
            V.Escribe(V.Form.R2_VdX, "1", V.Form.R2_VdY, "2", V.Form.R2_VdZ, "3", V.Form.R2_PcX, "4", V.Form.R2_PcY, "5", V.Form.R2_PcZ, "6")
            V.Clic(V.Form.CalculaEcuacionR2)
            ' The equation shows the known point in the first brackets and the direction after t.
            Assert.Equal("<x,y,z>=<4,5,6> + t <1,2,3>", V.Form.EcuacionVectorial.Text)
            V.Clic(V.Form.AgregarR2)
            Assert.Equal({"L 4,5,6,1,2,3,-2,2,5,L", "P 4,5,6,Pi_L", "V 4,5,6,1,2,3,Vd_L"}, V.Registros())

            V.Clic(V.Form.OpcionCalculaVectorialConAyB)
            ' Switching to two points disables the add button again and the direction fields,
            ' which are now computed.
            Assert.False(V.Form.AgregarR2.Enabled)
            Assert.False(V.Form.R2_VdX.Enabled)
            V.Escribe(V.Form.R2_PAX, "1", V.Form.R2_PAY, "2", V.Form.R2_PAZ, "3", V.Form.R2_PBX, "4", V.Form.R2_PBY, "6")
            ' Bz is the first empty field, so it is named and adding stays disabled.
            Assert.Equal("DEBE INCICAR PRIMERO LA COMPONENTE Z DEL PUNTO B...", V.Dialogo(V.Form.CalculaEcuacionR2))
            Assert.False(V.Form.AgregarR2.Enabled)
            V.Escribe(V.Form.R2_PBZ, "8")
            V.Clic(V.Form.CalculaEcuacionR2)
            ' From A = (1,2,3) and B = (4,6,8): AB = (3,4,5), from point A.
            Assert.Equal("<x,y,z>=<1,2,3> + t <3,4,5>", V.Form.EcuacionVectorial.Text)
            V.Clic(V.Form.R2_UsarB)
            V.Clic(V.Form.R2_UsarBA)
            V.Clic(V.Form.CalculaEcuacionR2)
            ' Using B with BA gives (4,6,8) + t<−3,−4,−5>, the same line from the other end.
            Assert.Equal("<x,y,z>=<4,6,8> + t <-3,-4,-5>", V.Form.EcuacionVectorial.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Recta3DistanciaDePuntoARectaYSuSegmento()
        Using V As New Ventana("es-ES")
            V.Pestana(V.Form.TabPage7)
            V.Escribe(V.Form.PAX_R3, "3", V.Form.PAY_R3, "4", V.Form.PAZ_R3, "0", V.Form.PcX_R3, "0", V.Form.PcY_R3, "0", V.Form.PcZ_R3, "0",
                      V.Form.VdX_R3, "1", V.Form.VdY_R3, "0", V.Form.VdZ_R3, "0")
            V.Clic(V.Form.CalculaDistPL)
            ' |(P − Pc) × Vd| / |Vd| = |<3,4,0> × <1,0,0>| / 1 = |<0,0,−4>| = 4.
            Assert.Equal("4", V.Form.DisPL.Text)
            V.Clic(V.Form.AgregaLugaresR3)
            ' The foot of the perpendicular is (3,0,0), at t = 3, so the line's range is 3 ± 2 =
            ' 1..5 and segment U joins P to the foot.
            Assert.Equal({"L 0,0,0,1,0,0,1,5,5,L", "P 3,4,0,P", "U 3,4,0,3,0,0,DistPL"}, V.Registros())
            V.Escribe(V.Form.PAX_R3, "3.5")
            V.Clic(V.Form.CalculaDistPL)
            V.Clic(V.Form.AgregaLugaresR3)
            ' With x = 3.5 the foot is at t = 3.5, so the range is 1.5..5.5; the first add wrote
            ' three records, so the line is slot 3.
            Assert.Equal("L 0,0,0,1,0,0,1.5,5.5,5,L", V.Registros()(3))
        End Using
    End Sub

    <Fact>
    Public Sub Recta3ConCampoVacioAvisaYNoHabilitaAgregar()
        Using V As New Ventana()
            V.Pestana(V.Form.TabPage7)
            V.Escribe(V.Form.PAX_R3, "3", V.Form.PAY_R3, "4", V.Form.PAZ_R3, "0", V.Form.PcX_R3, "0")
            ' The first empty field, Y of the known point, is named and adding stays disabled.
            Assert.Equal("DEBE INDICAR PRIMERO LA COMPONENTE Y DEL VECTOR PUNTO CONOCIDO DE LA RECTA...", V.Dialogo(V.Form.CalculaDistPL))
            Assert.False(V.Form.AgregaLugaresR3.Enabled)
        End Using
    End Sub

    ''' <summary>
    ''' Fills point and direction of both lines, then computes their distance and intersection.
    ''' </summary>
    Private Shared Sub DosRectas(V As Ventana, L1 As String(), L2 As String())
        V.Escribe(V.Form.PcX_L1, L1(0), V.Form.PcY_L1, L1(1), V.Form.PcZ_L1, L1(2), V.Form.VdX_L1, L1(3), V.Form.VdY_L1, L1(4), V.Form.VdZ_L1, L1(5),
                  V.Form.PcX_L2, L2(0), V.Form.PcY_L2, L2(1), V.Form.PcZ_L2, L2(2), V.Form.VdX_L2, L2(3), V.Form.VdY_L2, L2(4), V.Form.VdZ_L2, L2(5))
        V.Clic(V.Form.CalculaPiDisL1L2)
    End Sub

    <Fact>
    Public Sub Recta4ParalelasAgreganElSegmentoHastaElPuntoDeL2()
        Using V As New Ventana()
            V.Pestana(V.Form.TabPage5)
            DosRectas(V, {"0", "0", "0", "1", "0", "0"}, {"0", "1", "0", "2", "0", "0"})
            ' <2,0,0> is parallel to <1,0,0>, and the distance from (0,1,0) to the x axis is 1.
            Assert.Equal("1", V.Form.DisL1L2.Text)
            Assert.Equal("LAS DOS RECTAS SON PARALELAS Y NO SE INTERSECTAN", V.Form.Comentario.Text)
            Assert.Equal("---", V.Form.PiX_L1L2.Text)
            V.Clic(V.Form.AgregaLugaresR4)
            ' Parallel lines add both lines with default ranges and segment U from L1's point to
            ' L2's point.
            Assert.Equal({"L 0,0,0,1,0,0,-2,2,5,L1:", "L 0,1,0,2,0,0,-2,2,5,L2:", "U 0,0,0,0,1,0,DistLL"}, V.Registros())
            ' Decimal directions leave a tiny determinant that still means parallel.
            DosRectas(V, {"0", "0", "0", "0.1", "0.1", "0.1"}, {"1", "0", "0", "0.3", "0.3", "0.3"})
            Assert.Equal("LAS DOS RECTAS SON PARALELAS Y NO SE INTERSECTAN", V.Form.Comentario.Text)
            ' Distance from (1,0,0) to the line along <1,1,1>: |<1,0,0> × <1,1,1>| / √3 =
            ' |<0,−1,1>| / √3 = √2/√3 ≈ 0.8165, shown as 0.82.
            Assert.Equal("0.82", V.Form.DisL1L2.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Recta4SeCortanSonLaMismaOSeCruzan()
        Using V As New Ventana()
            V.Pestana(V.Form.TabPage5)
            DosRectas(V, {"0", "0", "0", "1", "0", "0"}, {"1", "1", "0", "0", "1", "0"})
            Assert.Equal("LAS DOS RECTAS SON DISTINTAS Y SI SE INTERSECTAN", V.Form.Comentario.Text)
            ' The x axis and the line (1,1,0) + s<0,1,0> meet at (1,0,0), at t = 1 on L1 and s =
            ' −1 on L2.
            Assert.Equal({"1", "0", "0"}, {V.Form.PiX_L1L2.Text, V.Form.PiY_L1L2.Text, V.Form.PiZ_L1L2.Text})
            V.Clic(V.Form.AgregaLugaresR4)
            ' Each line's range is its parameter at the meeting point ± 2: −1..3 for L1 and −3..1
            ' for L2, and the meeting point is added as P.
            Assert.Equal({"L 0,0,0,1,0,0,-1,3,5,L1:", "L 1,1,0,0,1,0,-3,1,5,L2:", "P 1,0,0,P"}, V.Registros())
            ' Decimal inputs leave a tiny residual distance between lines that meet.
            DosRectas(V, {"0.1", "0.1", "0.1", "0.1", "0.2", "0.3"}, {"0.07", "-0.05", "0.16", "0.2", "0.7", "0.1"})
            Assert.Equal("LAS DOS RECTAS SON DISTINTAS Y SI SE INTERSECTAN", V.Form.Comentario.Text)

            DosRectas(V, {"0", "0", "0", "1", "1", "1"}, {"1", "1", "1", "2", "2", "2"})
            Assert.Equal("LAS DOS RECTAS SON LA MISMA, CUALQUIER PUNTO EN ELLAS ES SU INTERSECCION", V.Form.Comentario.Text)
            ' Parallel directions with L2's point (1,1,1) on L1 make the lines coincide, at
            ' distance 0.
            Assert.Equal("0", V.Form.DisL1L2.Text)
            ' Along an axis the other components of the direction are 0.
            DosRectas(V, {"0", "0", "0", "1", "0", "0"}, {"2", "0", "0", "3", "0", "0"})
            Assert.Equal("LAS DOS RECTAS SON LA MISMA, CUALQUIER PUNTO EN ELLAS ES SU INTERSECCION", V.Form.Comentario.Text)

            DosRectas(V, {"0", "0", "0", "1", "0", "0"}, {"0", "0", "1", "0", "1", "0"})
            Assert.Equal("LAS DOS RECTAS NO SON PARALELAS, PERO NO SE INTERSECTAN", V.Form.Comentario.Text)
            ' The x axis and the line (0,0,1) + s<0,1,0> are not parallel and never meet; they are
            ' 1 apart along z.
            Assert.Equal("1", V.Form.DisL1L2.Text)
            Assert.Equal("---", V.Form.PiX_L1L2.Text)
        End Using
    End Sub

    ''' <summary>
    ''' Fills A..D of both planes and computes their line of intersection.
    ''' </summary>
    Private Shared Sub DosPlanos(V As Ventana, P1 As String(), P2 As String())
        V.Escribe(V.Form.A1_P4, P1(0), V.Form.B1_P4, P1(1), V.Form.C1_P4, P1(2), V.Form.D1_P4, P1(3),
                  V.Form.A2_P4, P2(0), V.Form.B2_P4, P2(1), V.Form.C2_P4, P2(2), V.Form.D2_P4, P2(3))
        V.Clic(V.Form.CalculaRectaInterseccionPlanos)
    End Sub

    <Fact>
    Public Sub Plano4RectaDeInterseccionDeDosPlanos()
        Using V As New Ventana("es-ES")
            V.Pestana(V.Form.TabPage11)
            Assert.False(V.Form.AgregarLugares_P4.Enabled)
            DosPlanos(V, {"1", "0", "-1", "-2"}, {"0", "1", "-1", "0"})
            ' In the default choice z = t: x − z = 2 and y − z = 0 give x = 2 + t and y = t, so
            ' point (2,0,0) at t = 0 and direction <1,1,1>.
            Assert.Equal({"2", "0", "0", "1", "1", "1"}, {V.Form.PcX_P4.Text, V.Form.PcY_P4.Text, V.Form.PcZ_P4.Text, V.Form.VdX_P4.Text, V.Form.VdY_P4.Text, V.Form.VdZ_P4.Text})
            V.Clic(V.Form.AgregarLugares_P4)
            ' Each plane's x range is the line point's x ± 2, here 0..4, while y and z keep −2..2.
            Assert.Equal({"N 1,0,-1,-2,0,4,-2,2,-2,2,5,Z,PL1", "N 0,1,-1,0,0,4,-2,2,-2,2,5,Z,PL2", "L 2,0,0,1,1,1,-2,2,5,L"}, V.Registros())

            V.Clic(V.Form.OpcionTomarXt)
            DosPlanos(V, {"1", "0", "-1", "-2"}, {"0", "1", "-1", "0"})
            ' Taking x = t gives z = t − 2 and y = z, so at t = 0 the point is (0,−2,−2).
            Assert.Equal({"0", "-2", "-2", "1", "1", "1"}, {V.Form.PcX_P4.Text, V.Form.PcY_P4.Text, V.Form.PcZ_P4.Text, V.Form.VdX_P4.Text, V.Form.VdY_P4.Text, V.Form.VdZ_P4.Text})
            V.Clic(V.Form.OpcionTomarZt)
            DosPlanos(V, {"2", "0", "-1", "-1"}, {"0", "1", "-1", "0"})
            ' With z = t: 2x − z = 1 gives x = 0.5 + 0.5t and y = t, so point (0.5,0,0) and
            ' direction <0.5,1,1>; the x range is 0.5 ± 2 = −1.5..2.5.
            Assert.Equal({"0.5", "-1.5", "2.5"}, {V.Form.PcX_P4.Text, V.Form.Xini_P4.Text, V.Form.Xfin_P4.Text})
            V.Clic(V.Form.AgregarLugares_P4)
            ' Earlier adds wrote three records; this add writes two planes and then the line in
            ' slot 5.
            Assert.Equal("L 0.5,0,0,0.5,1,1,-2,2,5,L", V.Registros()(5))
        End Using
    End Sub

    <Fact>
    Public Sub Plano4ParalelosNoTienenRectaYSoloSeAgreganLosPlanos()
        Using V As New Ventana()
            V.Pestana(V.Form.TabPage11)
            DosPlanos(V, {"1", "1", "1", "0"}, {"2", "2", "2", "-1"})
            Assert.Equal("---", V.Form.PcX_P4.Text)
            ' Normals <1,1,1> and <2,2,2> are parallel, so there is no single line; results show
            ' ---.
            Assert.Equal("LA RECTA DE INTERSECCIÓN NO PUEDE SER CALCULADA O NO EXISTE", V.Form.Comentarios_P4.Text)
            V.Clic(V.Form.AgregarLugares_P4)
            Assert.Equal(2, V.Registros().Length)
            ' The add button stays enabled with no line and writes only the two planes.
            Assert.All(V.Registros(), Sub(r) Assert.StartsWith("N ", r))
            V.Clic(V.Form.OpcionTomarXt)
            ' These normals are multiples of <0.1,0.2,0.3>; despite floating-point residue the
            ' planes still count as parallel.
            DosPlanos(V, {"0.1", "0.2", "0.3", "0"}, {"0.3", "0.6", "0.9", "-1"})
            Assert.Equal("---", V.Form.PcX_P4.Text)
            V.Escribe(V.Form.D2_P4, "")
            ' An empty D of plane 2 is named and the add button stays disabled.
            Assert.Equal("DEBE PRIMERO INDICAR EL VALOR DE D DE LA ECUACION DEL PLANO 2", V.Dialogo(V.Form.CalculaRectaInterseccionPlanos))
            Assert.False(V.Form.AgregarLugares_P4.Enabled)
        End Using
    End Sub
End Class
