''' <summary>
''' Covers the point tab, the vector tab (by components or from two points A and B) and the dot and
''' cross product tab. Each test types into fields, presses the buttons and checks the list text and
''' the records from Registros: a point reads "P x,y,z,label" and a vector "V origin x,y,z,
''' components x,y,z, label". Empty fields must show a message naming the missing component and add
''' nothing. Clic asserts each button is enabled before pressing it, so it also checks enable
''' states.
''' </summary>
Public Class PuntosVectores

    <Fact>
    Public Sub PuntoSeAgregaMarcadoConSuRegistro()
        Using V As New Ventana()
            V.Pestana(V.Form.TabPage1)
            V.Escribe(V.Form.PX, "1", V.Form.PY, "2", V.Form.PZ, "3")
            V.Clic(V.Form.AgregarPunto)
            Assert.Equal({"PUNTO: P(1,2,3)"}, V.Elementos())
            ' A new item is added already checked, so it is drawn by GRAFICAR MARCADOS without
            ' further steps.
            Assert.True(V.Form.ListadoLugaresGeometricos.GetItemChecked(0))
            Assert.Equal({"P 1,2,3,P"}, V.Registros())
            Assert.True(V.Form.BotonGraficar.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub PuntoConComponenteVaciaAvisaYNoAgrega()
        Using V As New Ventana()
            V.Pestana(V.Form.TabPage1)
            V.Escribe(V.Form.PX, "1", V.Form.PZ, "3")
            ' The message names the first empty component, Y; nothing reaches the list or the
            ' records.
            Assert.Equal("INDIQUE LA COMPONENTE Y DEL PUNTO...", V.Dialogo(V.Form.AgregarPunto))
            Assert.Empty(V.Elementos())
            Assert.Empty(V.Registros())
        End Using
    End Sub

    <Fact>
    Public Sub VectorPorSusComponentesDesdeElOrigen()
        Using V As New Ventana()
            V.Pestana(V.Form.TabPage2)
            V.Escribe(V.Form.Vx, "1", V.Form.Vy, "2", V.Form.Vz, "3", V.Form.EtiquetaVector, "V")
            V.Clic(V.Form.AgregarVector)
            Assert.Equal({"VECTOR: V= <1,2,3 >, Origen: (0,0,0)"}, V.Elementos())
            ' By components the origin is (0,0,0), so the record starts with three zeros.
            Assert.Equal({"V 0,0,0,1,2,3,V"}, V.Registros())
        End Using
    End Sub

    <Fact>
    Public Sub VectorDeDosPuntosABEsBMenosAYBAEsAMenosB()
        Using V As New Ventana("es-ES")
            V.Pestana(V.Form.TabPage2)
            V.Clic(V.Form.OpcionCalculaVectorDosPuntos)
            V.Escribe(V.Form.Ax, "1", V.Form.Ay, "2", V.Form.Az, "3", V.Form.Bx, "4", V.Form.By, "6", V.Form.Bz, "3")
            V.Clic(V.Form.CalcularBA)
            ' BA = A − B = (1 − 4, 2 − 6, 3 − 3) = (−3,−4,0), and its origin fields take B's
            ' coordinates.
            Assert.Equal("BA= [-3,-4,0]", V.Form.VectorResultante.Text)
            Assert.Equal({"4", "6", "3"}, {V.Form.Ox.Text, V.Form.Oy.Text, V.Form.Oz.Text})
            V.Clic(V.Form.CalcularAB)
            ' AB = B − A = (3,4,0), with origin A; the label field is filled with "AB".
            Assert.Equal("AB= [3,4,0]", V.Form.VectorResultante.Text)
            Assert.Equal("AB", V.Form.EtiquetaVector.Text)
            V.Clic(V.Form.AgregarVector)
            ' From two points the add writes the vector at origin A, then A and B as points, three
            ' list items in all.
            Assert.Equal({"V 1,2,3,3,4,0,AB", "P 1,2,3,A", "P 4,6,3,B"}, V.Registros())
            Assert.Equal(3, V.Elementos().Length)
            ' Under a decimal comma the fraction is still stored with a period.
            V.Escribe(V.Form.Bx, "4.5")
            V.Clic(V.Form.CalcularAB)
            V.Clic(V.Form.AgregarVector)
            ' Bx = 4.5 gives AB x = 4.5 − 1 = 3.5; the first add wrote three records, so this is
            ' slot 3.
            Assert.Equal("V 1,2,3,3.5,4,0,AB", V.Registros()(3))
        End Using
    End Sub

    <Fact>
    Public Sub VectorDeDosPuntosSinCalcularAvisa()
        Using V As New Ventana()
            V.Pestana(V.Form.TabPage2)
            V.Clic(V.Form.OpcionCalculaVectorDosPuntos)
            ' Before AB or BA is calculated there is no vector to add, so the add button warns.
            Assert.Equal("DEBE CALCULAR PRIMERO EL VECTORAB O EL VECTORBA", V.Dialogo(V.Form.AgregarVector))
            V.Escribe(V.Form.Ax, "1", V.Form.Ay, "2")
            ' The first empty field of A is z, named in the message; no record is written.
            Assert.Equal("INDIQUE LA COMPONENTE z DEL PUNTO A...", V.Dialogo(V.Form.CalcularAB))
            Assert.Empty(V.Registros())
        End Using
    End Sub

    <Fact>
    Public Sub ProductosDeVectoresPerpendicularesDan90Grados()
        Using V As New Ventana()
            V.Pestana(V.Form.TabPage6)
            V.Escribe(V.Form.XVA_P, "1", V.Form.YVA_P, "0", V.Form.ZVA_P, "0", V.Form.XVB_P, "0", V.Form.YVB_P, "1", V.Form.ZVB_P, "0")
            V.Clic(V.Form.CalculaProductos)
            ' <1,0,0>·<0,1,0> = 0, so the angle is arccos(0) = 90°, and the cross product is <0·0
            ' − 0·1, 0·0 − 1·0, 1·1 − 0·0> = <0,0,1>.
            Assert.Equal("0", V.Form.ProdPunto.Text)
            Assert.Equal("90°", V.Form.AnguloEntreVectores.Text)
            Assert.Equal({"0", "0", "1"}, {V.Form.XVC_P.Text, V.Form.YVC_P.Text, V.Form.ZVC_P.Text})
            V.Clic(V.Form.AgregarVectores2)
            ' The three vectors A, B and their cross product C are added from the origin.
            Assert.Equal({"V 0,0,0,1,0,0,A", "V 0,0,0,0,1,0,B", "V 0,0,0,0,0,1,C"}, V.Registros())
            ' The lengths read the components as Val does, as the products do: "1,5" is 1.
            V.Escribe(V.Form.XVA_P, "1,5", V.Form.XVB_P, "2", V.Form.YVB_P, "0")
            V.Clic(V.Form.CalculaProductos)
            ' A = <1,0,0> and B = <2,0,0> give dot 2 and lengths 1 and 2, so cos = 2/(1·2) = 1 and
            ' the angle is 0°.
            Assert.Equal("0°", V.Form.AnguloEntreVectores.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ProductosConComponenteVaciaAvisan()
        Using V As New Ventana()
            V.Pestana(V.Form.TabPage6)
            V.Escribe(V.Form.XVA_P, "1", V.Form.YVA_P, "0", V.Form.ZVA_P, "0", V.Form.XVB_P, "0")
            ' The first empty field, Y of B, is named, and no product is shown.
            Assert.Equal("DEBE INDICAR PRIMERO LA COMPONENTE Y DEL VECTOR B...", V.Dialogo(V.Form.CalculaProductos))
            Assert.Equal("", V.Form.ProdPunto.Text)
        End Using
    End Sub
End Class
