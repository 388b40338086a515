<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class Inicio
    <Fact>
    Public Sub LaVentanaAbreConSusOncePestanasYLogos()
        Using V As New Ventana()
            ' Reads tab captions in display order; renaming, adding, removing or moving any of the
            ' eleven tabs fails this.
            Dim Titulos = V.Form.OpcionesLugares.TabPages.Cast(Of TabPage)().Select(Function(p) p.Text).ToArray()
            Assert.Equal({"PUNTO", "VECTOR-1", "VECTOR-2", "RECTA-1", "RECTA-2", "RECTA-3", "RECTA-4",
                          "PLANO-1", "PLANO-2", "PLANO-3", "PLANO-4"}, Titulos)
            Assert.NotNull(V.Form.LogoIE.Image)
            Assert.NotNull(V.Form.LogoUV.Image)
            ' Contains checks direct children only, so both groups must sit on the form itself.
            Assert.True(V.Form.Controls.Contains(V.Form.GrupoGenerarNuevoLugarGeometrico))
            Assert.True(V.Form.Controls.Contains(V.Form.GrupoLugaresGeometricos))
        End Using
    End Sub
End Class
