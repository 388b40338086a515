' Drives the real Principal window as a user would: shown, on the chosen tab, clicking its buttons.
Public Class Ventana
    Implements IDisposable

    Public ReadOnly Form As Principal
    Private ReadOnly CulturaAnterior As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture

    ''' <summary>Cultura: the regional settings the window starts under, e.g. "es-ES" for a decimal comma.</summary>
    Public Sub New(Optional Cultura As String = Nothing)
        If Cultura IsNot Nothing Then Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo(Cultura)
        Form = New Principal()
        Form.Show()
        Application.DoEvents()
    End Sub

    ''' <summary>Shows a tab, so its controls are visible and can be clicked.</summary>
    Public Sub Pestana(Pagina As TabPage)
        Form.OpcionesLugares.SelectedTab = Pagina
        Application.DoEvents()
    End Sub

    ''' <summary>Types each value into its control: Escribe(control1, "1", control2, "2", ...).</summary>
    Public Sub Escribe(ParamArray Pares() As Object)
        For i As Integer = 0 To Pares.Length - 1 Step 2
            CType(Pares(i), Control).Text = CStr(Pares(i + 1))
        Next
    End Sub

    Public Sub Clic(Boton As ButtonBase)
        Assert.True(Boton.Enabled, Boton.Name & " debe estar habilitado")
        If TypeOf Boton Is RadioButton Then
            CType(Boton, RadioButton).PerformClick()
        Else
            CType(Boton, Button).PerformClick()
        End If
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Clicks a button that opens a message box, answers the box, and returns what it said; fails
    ''' when no box opens.
    ''' </summary>
    Public Function Dialogo(Boton As ButtonBase, Optional Respuesta As DialogResult = DialogResult.OK) As String
        Dim Texto As String = Nothing
        Dim Reloj As New Timer With {.Interval = 50}
        AddHandler Reloj.Tick,
            Sub()
                For Each Abierta As Form In Application.OpenForms
                    If Abierta IsNot Form AndAlso Abierta.Modal Then
                        Reloj.Stop()
                        Texto = TextoDelDialogo(Abierta)
                        Abierta.DialogResult = Respuesta
                        Exit For
                    End If
                Next
            End Sub
        Reloj.Start()
        Clic(Boton)
        Reloj.Dispose()
        Assert.NotNull(Texto)
        Return Texto
    End Function

    Private Shared Function TextoDelDialogo(Dialogo As Form) As String
        For Each Campo In Dialogo.GetType().GetFields(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
            If Campo.FieldType Is GetType(String) AndAlso Campo.Name.ToLower().Contains("text") Then
                Return CStr(Campo.GetValue(Dialogo))
            End If
        Next
        Return Dialogo.Text
    End Function

    ''' <summary>Selects an item of the list and clicks it, as the mouse does.</summary>
    Public Sub ClicEnLista(Indice As Integer)
        Form.ListadoLugaresGeometricos.SelectedIndex = Indice
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).
            Invoke(Form.ListadoLugaresGeometricos, {EventArgs.Empty})
        Application.DoEvents()
    End Sub

    Public Function Elementos() As String()
        Return Form.ListadoLugaresGeometricos.Items.Cast(Of Object)().Select(Function(o) o.ToString()).ToArray()
    End Function

    ''' <summary>The records of LugaresGeometricos in use, slot 0 to NLugares - 1.</summary>
    Public Function Registros() As String()
        Dim Campos = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic
        Dim Todos = CType(GetType(Principal).GetField("LugaresGeometricos", Campos).GetValue(Form), String())
        Return Todos.Take(CInt(GetType(Principal).GetField("NLugares", Campos).GetValue(Form))).ToArray()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Dispose()
        Application.DoEvents()
        Threading.Thread.CurrentThread.CurrentCulture = CulturaAnterior
    End Sub
End Class
