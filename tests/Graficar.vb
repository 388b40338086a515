Public Class Graficar

    <Fact>
    Public Sub GraficarMarcadosEscribeSoloLosMarcadosEnOrdenYArrancaG3D()
        ' GRAFICAR MARCADOS writes Datos.txt in the working directory and starts G3D.exe from there:
        ' the stand-in sits beside the tests.
        Dim Anterior As String = Environment.CurrentDirectory
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        Try
            File.Delete("Datos.txt")
            Using V As New Ventana()
                For Each X In {"1", "2", "3"}
                    V.Escribe(V.Form.PX, X, V.Form.PY, "0", V.Form.PZ, "0", V.Form.EtiquetaPunto, "P" & X)
                    V.Clic(V.Form.AgregarPunto)
                Next
                V.Form.ListadoLugaresGeometricos.SetItemChecked(1, False)
                V.Clic(V.Form.BotonGraficar)
            End Using
            Assert.Equal("P 1,0,0,P1" & vbCrLf & "P 3,0,0,P3", File.ReadAllText("Datos.txt"))
        Finally
            Environment.CurrentDirectory = Anterior
        End Try
    End Sub
End Class
