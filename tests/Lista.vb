''' <summary>
''' Checks the list of places beside the tabs: clicking an item writes its details into
''' DatosAdicionalesLugarGeometrico, and deleting one or all items keeps the list and the records
''' from Registros in step. Items come from the tabs' own add buttons, so indexes follow how many
''' records each add writes. Removing B shifts C down in both list and records, answering No removes
''' nothing, and after deleting all, the next add lands in slot 0 again.
''' </summary>
Public Class Lista

    ''' <summary>
    ''' Adds the point (X,0,0) through the point tab; its record reads "P X,0,0,Etiqueta".
    ''' </summary>
    Private Shared Sub AgregaPunto(V As Ventana, X As String, Etiqueta As String)
        V.Escribe(V.Form.PX, X, V.Form.PY, "0", V.Form.PZ, "0", V.Form.EtiquetaPunto, Etiqueta)
        V.Clic(V.Form.AgregarPunto)
    End Sub

    <Fact>
    Public Sub ClicEnUnVectorMuestraMagnitudYCosenosDirectores()
        Using V As New Ventana()
            V.Pestana(V.Form.TabPage2)
            V.Escribe(V.Form.Vx, "3", V.Form.Vy, "4", V.Form.Vz, "0", V.Form.EtiquetaVector, "V")
            V.Clic(V.Form.AgregarVector)
            ' For <3,4,0> the magnitude is √(9+16) = 5, so the cosines are 3/5 = 0.6, 4/5 = 0.8
            ' and 0, and the angles are their arc cosines in degrees, rounded to two decimals:
            ' 53.13°, 36.87° and 90°.
            V.ClicEnLista(0)
            Assert.Equal("VECTOR V:" & vbCrLf & "MAGNITUD=5" & vbCrLf & "COSENOS DIRECTORES:" & vbCrLf &
                         "cos(α)=0.6 , α=53.13°" & vbCrLf & "cos(β)=0.8 , β=36.87°" & vbCrLf & "cos(γ)=0 , γ=90°",
                         V.Form.DatosAdicionalesLugarGeometrico.Text)
            Assert.True(V.Form.EliminaLugar.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub ClicEnUnaRectaYEnUnPlanoMuestraSusPuntosEvaluados()
        Using V As New Ventana()
            V.Pestana(V.Form.TabPage3)
            V.Escribe(V.Form.FV_PiX, "1", V.Form.FV_PiY, "0", V.Form.FV_PiZ, "0", V.Form.FV_VdX, "0", V.Form.FV_VdY, "1", V.Form.FV_VdZ, "0",
                      V.Form.Tini_R1, "0", V.Form.Tfin_R1, "2", V.Form.NP_R1, "3")
            V.Clic(V.Form.AgregarRecta1)
            ' With t from 0 to 2 and three points, t steps by (2 − 0)/(3 − 1) = 1; each point is
            ' (1,0,0) + t<0,1,0>, so y equals t while x stays 1.
            V.ClicEnLista(0)
            Dim Lineas = V.Form.DatosAdicionalesLugarGeometrico.Text.Split({vbCrLf}, StringSplitOptions.None)
            Assert.Equal({"RECTA L:", "VECTOR DIRECTOR = <0,1,0>", "PUNTO CONOCIDO (1,0,0)", "PUNTOS EVALUADOS:",
                          "PARA t=0" & vbTab & "x=1" & vbTab & "y=0" & vbTab & "z=0",
                          "PARA t=1" & vbTab & "x=1" & vbTab & "y=1" & vbTab & "z=0",
                          "PARA t=2" & vbTab & "x=1" & vbTab & "y=2" & vbTab & "z=0"}, Lineas)

            V.Pestana(V.Form.TabPage8)
            V.Escribe(V.Form.A_P1, "0", V.Form.B_P1, "0", V.Form.C_P1, "1", V.Form.D_P1, "-2", V.Form.NPuntos_P1, "2")
            V.Clic(V.Form.AgregarPlano_P1)
            ' The line added three items (line, its point, its direction vector), so the plane
            ' sits at index 3; z − 2 = 0 is evaluated at the corners of −2..2 with two values per
            ' axis.
            V.ClicEnLista(3)
            Lineas = V.Form.DatosAdicionalesLugarGeometrico.Text.Split({vbCrLf}, StringSplitOptions.None)
            Assert.Equal({"PLANO PL1:", "VECTOR NORMAL = <0,0,1>", "PUNTOS EVALUADOS:",
                          "x=-2" & vbTab & "y=-2" & vbTab & "z=2", "x=-2" & vbTab & "y=2" & vbTab & "z=2",
                          "x=2" & vbTab & "y=-2" & vbTab & "z=2", "x=2" & vbTab & "y=2" & vbTab & "z=2"}, Lineas)
        End Using
    End Sub

    <Fact>
    Public Sub EliminarSeleccionadoQuitaElLugarYSuRegistro()
        Using V As New Ventana()
            AgregaPunto(V, "1", "A")
            AgregaPunto(V, "2", "B")
            AgregaPunto(V, "3", "C")
            V.ClicEnLista(1)
            V.Dialogo(V.Form.EliminaLugar, DialogResult.Yes)
            Assert.Equal({"PUNTO: A(1,0,0)", "PUNTO: C(3,0,0)"}, V.Elementos())
            Assert.Equal({"P 1,0,0,A", "P 3,0,0,C"}, V.Registros())
            V.ClicEnLista(1)
            V.Dialogo(V.Form.EliminaLugar, DialogResult.No)
            Assert.Equal(2, V.Registros().Length)
        End Using
    End Sub

    <Fact>
    Public Sub EliminarTodosVaciaLaListaYLosRegistros()
        Using V As New Ventana()
            AgregaPunto(V, "1", "A")
            AgregaPunto(V, "2", "B")
            V.Dialogo(V.Form.EliminarTodosLosLugares, DialogResult.Yes)
            Assert.Empty(V.Elementos())
            Assert.Empty(V.Registros())
            Assert.False(V.Form.BotonGraficar.Enabled)
            AgregaPunto(V, "5", "E")
            Assert.Equal({"P 5,0,0,E"}, V.Registros())
        End Using
    End Sub
End Class
