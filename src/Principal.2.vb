Imports System.IO
Partial Public Class Principal
    Inherits Form

    ''' <summary>
    ''' Slots 0 to 100; NLugares is the next free slot, and writing past slot 100 throws
    ''' IndexOutOfRangeException.
    ''' </summary>
    Dim LugaresGeometricos(100) As String 'Arreglo de tamaño fijo para 101 LUGARES GEOMETRICOS 

    ''' <summary>
    ''' coef(1) holds a magnitude or a step, coef(2) a direction cosine or a second step.
    ''' </summary>
    Dim coef(10) As Double
    Dim t(3) As Double 'Llama al arreglo t para 2 ecuaciones. 'Llama a las coordenadas x, y, z de 5 puntos
    ''' <summary>
    ''' Only index 1 of these arrays and of t is used, as loop counters and evaluated coordinates.
    ''' </summary>
    Dim x(5) As Double, y(5) As Double, z(5) As Double

    ''' <summary>
    ''' Filled by ExtraerParametros starting at index 1; index 0 stays unused.
    ''' </summary>
    Dim ParametrosNum(15) As Double
    Dim ParametrosTxt(5) As String

    Public Sub New()
        InitializeComponent()
    End Sub

    '<summary>
    'Habilita o deshabilita los controles con los que se dan
    'las componentes en 'X', 'Y', 'Z' del vector.
    '</summary>
    Sub PonControlesComponentesVector(Opcion As Boolean)
        Vx.Enabled = Opcion
        Vy.Enabled = Opcion
        Vz.Enabled = Opcion
        E1.Enabled = Opcion
        E2.Enabled = Opcion
        E3.Enabled = Opcion
        E4.Enabled = Opcion
        E5.Enabled = Opcion
        E6.Enabled = Opcion
        E7.Enabled = Opcion
        VectorResultante.Enabled = Opcion
        EtiquetaVector.Text = ""
        VectorResultante.Text = ""
        If Opcion = True Then
            ' Switching back to entering components resets the origin to 0, replacing point A
            ' copied in by CalcularAB.
            Ox.Text = 0
            Oy.Text = 0
            Oz.Text = 0
        End If
    End Sub


    'Resumen
    'Para hacer que se pueda calcular las componentes del vector
    'conociendo 2 puntos.
    'Resumen
    Public Sub PonControlesCalcularVectorDosPuntos(Opcion As Boolean)
        E9.Enabled = Opcion
        E10.Enabled = Opcion
        E11.Enabled = Opcion
        E12.Enabled = Opcion
        E13.Enabled = Opcion
        E14.Enabled = Opcion
        E15.Enabled = Opcion
        E17.Enabled = Opcion
        E18.Enabled = Opcion
        E19.Enabled = Opcion
        E20.Enabled = Opcion
        E21.Enabled = Opcion
        E22.Enabled = Opcion
        E23.Enabled = Opcion
        CalcularAB.Enabled = Opcion
        CalcularBA.Enabled = Opcion
        EtiquetaPuntoA.Enabled = Opcion
        EtiquetaPuntoB.Enabled = Opcion
        Ax.Enabled = Opcion
        Ay.Enabled = Opcion
        Az.Enabled = Opcion
        Bx.Enabled = Opcion
        By.Enabled = Opcion
        Bz.Enabled = Opcion
        VectorResultante.Enabled = Opcion
    End Sub

    Private Sub OpcionDarComponentesVector_Click(sender As Object, e As EventArgs) Handles OpcionDarComponentesVector.Click
        PonControlesComponentesVector(True)
        ' Both calls set VectorResultante.Enabled, so the second call decides its final state.
        PonControlesCalcularVectorDosPuntos(False)
    End Sub

    Private Sub OpcionCalculaVectorDosPuntos_Click(sender As Object, e As EventArgs) Handles OpcionCalculaVectorDosPuntos.Click
        PonControlesComponentesVector(False)
        PonControlesCalcularVectorDosPuntos(True)
    End Sub

    Private Sub AgregarPunto_Click(sender As Object, e As EventArgs) Handles AgregarPunto.Click
        If PX.Text = "" Then
            MsgBox("INDIQUE LA COMPONENTE X DEL PUNTO...")
            PX.Focus()
        ElseIf PY.Text = "" Then
            MsgBox("INDIQUE LA COMPONENTE Y DEL PUNTO...")
            PY.Focus()
        ElseIf PZ.Text = "" Then
            MsgBox("INDIQUE LA COMPONENTE Z DEL PUNTO...")
            PZ.Focus()
        ElseIf EtiquetaPunto.Text = "" Then
            MsgBox("INDIQUE LA ETIQUETA CON QUE MARCARÁ EL PUNTO...")
            EtiquetaPunto.Focus()
        Else
            ListadoLugaresGeometricos.Items.Add("PUNTO: " & EtiquetaPunto.Text & "(" & PX.Text & "," & PY.Text & "," & PZ.Text & ")", True) 'permite agregar el punto de referencia. el "True" lo agrega palomeado. agrega al listado y al arreglo cuando se presione el botón
            ' Record format read by ExtraerParametros and written to the data file: "P
            ' x,y,z,label". Fields are split on commas, so a comma inside a value or label shifts
            ' every later field.
            LugaresGeometricos(NLugares) = "P " & PX.Text & "," & PY.Text & "," & PZ.Text & "," & EtiquetaPunto.Text
            NLugares += 1 'Acumula cuando se agrega un punto nuevo
            BotonGraficar.Enabled = True 'Se pone habilitado el botón de graficar
        End If

    End Sub

    Private Sub BotonGraficar_Click(sender As Object, e As EventArgs) Handles BotonGraficar.Click
        'Graficar / Crea un archivo de datos en el que el programa de graficación lea los datos y dibuje el archivo.
        Dim NombreArchivoDatos As String = "Datos.txt" 'Siempre crea el archivo "Datos.txt"
        Dim StreamArchivo As FileStream  'Aquí inicia la creación del archivo.
        ' File.Create overwrites any existing Datos.txt; the path is relative, so the file goes to
        ' the current working directory.
        StreamArchivo = System.IO.File.Create(NombreArchivoDatos)
        Dim Lugar As Integer
        Dim NDatos As Integer
        Dim BytesDatos() As Byte
        Dim LugaresSeleccionados As String = ""
        NDatos = 0
        ' Lugar indexes both the list's checked state and LugaresGeometricos, so the two must keep
        ' the same order and the same count.
        For Lugar = 0 To NLugares - 1
            If ListadoLugaresGeometricos.GetItemChecked(Lugar) = True Then 'GetItemChecked / Si está palomeado, graficará. - 1 porque el arreglo empieza en cero.
                If NDatos > 0 Then
                    LugaresSeleccionados = LugaresSeleccionados & vbCrLf 'vbCrLf / Si ya se agregó por lo menos un dato, separa por líneas para que se pueda leer por líneas y no por todo el texto.
                End If
                LugaresSeleccionados = LugaresSeleccionados & LugaresGeometricos(Lugar) 'Los lugares encontrados que se seleccionaron.
                NDatos = NDatos + 1
            End If
        Next
        ' GetBytes adds no byte-order mark; the True flag only affects GetPreamble. Records are
        ' joined by CRLF with none after the last one, and with nothing checked the file is empty.
        BytesDatos = New System.Text.UTF8Encoding(True).GetBytes(LugaresSeleccionados)
        StreamArchivo.Write(BytesDatos, 0, BytesDatos.Length)
        StreamArchivo.Close() 'Cerrar el archivo
        ' The file is closed first so the plotting program can open it; Shell returns without
        ' waiting for G3D.exe to finish.
        Shell("G3D.exe", AppWinStyle.NormalFocus) 'Ejecuta el programa de graficación G3D, que lee el archivo de datos. Siempre debe tener el mismo nombre del programa G3D.
    End Sub

    Private Sub AgregarVector_Click(sender As Object, e As EventArgs) Handles AgregarVector.Click
        Dim ParametrosVector(5) As String
        'Agrega el vector con las componentes en x,y,z
        If OpcionDarComponentesVector.Checked = True Then
            If Vx.Text = "" Then
                MsgBox("INDIQUE LA COMPONENTE X DEL VECTOR...")
                Vx.Focus()
            ElseIf Vy.Text = "" Then
                MsgBox("INDIQUE LA COMPONENTE Y DEL VECTOR...")
                Vy.Focus()
            ElseIf Vz.Text = "" Then
                MsgBox("INDIQUE LA COMPONENTE Z DEL VECTOR...")
                Vz.Focus()
            ElseIf EtiquetaVector.Text = "" Then
                MsgBox("INDIQUE LA ETIQUETA CON QUE MARCARÁ EL VECTOR...")
                EtiquetaVector.Focus()
            ElseIf Ox.Text = "" Then
                MsgBox("INDIQUE LA COMPONENTE x DEL PUNTO A PARTIR DEL CUAL SE DIBUJARÁ EL VECTOR...")
                Ox.Focus()
            ElseIf Oy.Text = "" Then
                MsgBox("INDIQUE LA COMPONENTE y DEL PUNTO A PARTIR DEL CUAL SE DIBUJARÁ EL VECTOR...")
                Oy.Focus()
            ElseIf Oz.Text = "" Then
                MsgBox("INDIQUE LA COMPONENTE z DEL PUNTO A PARTIR DEL CUAL SE DIBUJARÁ EL VECTOR...")
                Oz.Focus()
            Else
                ListadoLugaresGeometricos.Items.Add("VECTOR: " & EtiquetaVector.Text & "= <" & Vx.Text & "," & Vy.Text & "," & Vz.Text & " >, Origen: (" & Ox.Text & "," & Oy.Text & "," & Oz.Text & ")", True) '"True" Hace que cuando agrega algo, en el listado quede palomeado.
                ' Vector record: origin, then components, then label; the list click reads the
                ' origin as ParametrosNum(1..3) and the components as ParametrosNum(4..6).
                LugaresGeometricos(NLugares) = "V " & Ox.Text & "," & Oy.Text & "," & Oz.Text & "," & Vx.Text & "," & Vy.Text & "," & Vz.Text & "," & EtiquetaVector.Text
                NLugares += 1
                BotonGraficar.Enabled = True
                If OpcionCalculaVectorDosPuntos.Checked = True Then 'Esta opción es para que cuando se haga el calculo, se guarden los puntos para graficarlos.
                    ListadoLugaresGeometricos.Items.Add("PUNTO: " & EtiquetaPuntoA.Text & "(" & Ax.Text & "," & Ay.Text & "," & Az.Text & ")", True) 'Enlista los puntos necesarios para calcular el vector.
                    LugaresGeometricos(NLugares) = "P " & Ax.Text & "," & Ay.Text & "," & Az.Text & "," & EtiquetaPuntoA.Text
                    NLugares += 1

                    ListadoLugaresGeometricos.Items.Add("PUNTO: " & EtiquetaPuntoB.Text & "(" & Bx.Text & "," & By.Text & "," & Bz.Text & ")", True)
                    LugaresGeometricos(NLugares) = "P " & Bx.Text & "," & By.Text & "," & Bz.Text & "," & EtiquetaPuntoB.Text
                    NLugares += 1
                End If
            End If
        End If

        If OpcionCalculaVectorDosPuntos.Checked = True Then
            ' An empty VectorResultante means no vector has been calculated since the last mode
            ' switch, because PonControlesComponentesVector clears it.
            If VectorResultante.Text = "" Then
                MsgBox("DEBE CALCULAR PRIMERO EL VECTOR" & EtiquetaPuntoA.Text & EtiquetaPuntoB.Text & " O EL VECTOR" & EtiquetaPuntoB.Text & EtiquetaPuntoA.Text)
            Else
                ' 1 means the last calculation was AB = B − A, as set by CalcularAB; 2 gives A −
                ' B.
                If VectorCalculado = 1 Then
                    ParametrosVector(1) = Val(Bx.Text) - Val(Ax.Text)
                    ParametrosVector(2) = Val(By.Text) - Val(Ay.Text)
                    ParametrosVector(3) = Val(Bz.Text) - Val(Az.Text)
                End If
                If VectorCalculado = 2 Then
                    ParametrosVector(1) = Val(Ax.Text) - Val(Bx.Text)
                    ParametrosVector(2) = Val(Ay.Text) - Val(By.Text)
                    ParametrosVector(3) = Val(Az.Text) - Val(Bz.Text)
                End If
                ListadoLugaresGeometricos.Items.Add("VECTOR: " & EtiquetaVector.Text & "= <" & ParametrosVector(1) & "," & ParametrosVector(2) & "," & ParametrosVector(3) & " >, Origen: (" & Ox.Text & "," & Oy.Text & "," & Oz.Text & ")", True) 'Cuando se vaya a graficar muestra la ecuación del valor.
                LugaresGeometricos(NLugares) = "V " & Ox.Text & "," & Oy.Text & "," & Oz.Text & "," & ParametrosVector(1) & "," & ParametrosVector(2) & "," & ParametrosVector(3) & "," & EtiquetaVector.Text
                NLugares += 1
                ListadoLugaresGeometricos.Items.Add("PUNTO: " & EtiquetaPuntoA.Text & "(" & Ax.Text & "," & Ay.Text & "," & Az.Text & ")", True) 'Agrega los puntos a graficar
                LugaresGeometricos(NLugares) = "P " & Ax.Text & "," & Ay.Text & "," & Az.Text & "," & EtiquetaPuntoA.Text
                NLugares += 1

                ListadoLugaresGeometricos.Items.Add("PUNTO: " & EtiquetaPuntoB.Text & "(" & Bx.Text & "," & By.Text & "," & Bz.Text & ")", True)
                LugaresGeometricos(NLugares) = "P " & Bx.Text & "," & By.Text & "," & Bz.Text & "," & EtiquetaPuntoB.Text
                NLugares += 1
                BotonGraficar.Enabled = True
            End If
        End If
    End Sub

    Private Sub CalcularAB_Click(sender As Object, e As EventArgs) Handles CalcularAB.Click
        If Ax.Text = "" Then
            MsgBox("INDIQUE LA COMPONENTE x DEL PUNTO " & EtiquetaPuntoA.Text & "...")
            Ax.Focus()
        ElseIf Ay.Text = "" Then
            MsgBox("INDIQUE LA COMPONENTE y DEL PUNTO " & EtiquetaPuntoA.Text & "...")
            Ay.Focus()
        ElseIf Az.Text = "" Then
            MsgBox("INDIQUE LA COMPONENTE z DEL PUNTO " & EtiquetaPuntoA.Text & "...")
            Az.Focus()

        ElseIf Bx.Text = "" Then
            MsgBox("INDIQUE LA COMPONENTE x DEL PUNTO " & EtiquetaPuntoB.Text & "...")
            Bx.Focus()
        ElseIf By.Text = "" Then
            MsgBox("INDIQUE LA COMPONENTE y DEL PUNTO " & EtiquetaPuntoB.Text & "...")
            By.Focus()
        ElseIf Bz.Text = "" Then
            MsgBox("INDIQUE LA COMPONENTE z DEL PUNTO " & EtiquetaPuntoB.Text & "...")
            Bz.Focus()
        Else
            VectorCalculado = 1
            ' A(1,2,3) and B(4,6,3) give AB = [3,4,0].
            VectorResultante.Text = EtiquetaPuntoA.Text & EtiquetaPuntoB.Text & "= [" & Val(Bx.Text) - Val(Ax.Text) & "," & Val(By.Text) - Val(Ay.Text) & "," & Val(Bz.Text) - Val(Az.Text) & "]"
            EtiquetaVector.Text = EtiquetaPuntoA.Text & EtiquetaPuntoB.Text 'Le da el nombre AB al vector
            ' The vector AB is drawn starting from point A.
            Ox.Text = Ax.Text
            Oy.Text = Ay.Text
            Oz.Text = Az.Text
        End If
    End Sub

    Private Sub Principal_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' NLugares is both the number of stored records and the index of the next free slot.
        NLugares = 0 'Inicialización, en cero para que empiece a contar los lugares geométricos
        VectorCalculado = 0
        ' Numbers become text with a period, the decimal mark that Val reads, so a fraction adds no
        ' comma to the comma-separated records where regional settings use a decimal comma.
        Threading.Thread.CurrentThread.CurrentCulture = Globalization.CultureInfo.InvariantCulture
    End Sub
    Private Sub EliminaLugar_Click(sender As Object, e As EventArgs) Handles EliminaLugar.Click 'Elimina los datos de lo que se agrego.
        Dim UserChoice As Integer
        Dim i As Integer

        UserChoice = MsgBox("¿DESEA BORRAR ESTE LUGAR GEOMÉTRICO?" & ListadoLugaresGeometricos.SelectedIndex, MsgBoxStyle.YesNo)

        If UserChoice = vbYes Then

            ' Moves each later record up one slot so array index keeps matching list index; this
            ' runs before RemoveAt, which changes Items.Count and SelectedIndex. The last pass
            ' reads the slot at Items.Count, so it needs Items.Count ≤ 100.
            For i = ListadoLugaresGeometricos.SelectedIndex To ListadoLugaresGeometricos.Items.Count - 1 'Para borrar, todo lo que queda por abajo debe de subir.
                LugaresGeometricos(i) = LugaresGeometricos(i + 1)
            Next
            ' At zero records there is nothing to write, so Graficar is disabled.
            NLugares = NLugares - 1
            If NLugares = 0 Then
                BotonGraficar.Enabled = False
            End If
            ListadoLugaresGeometricos.Items.RemoveAt(ListadoLugaresGeometricos.SelectedIndex)
            EliminaLugar.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Fills ParametrosNum(1..NParNum), then ParametrosTxt(1..NParTxt), from a record "T
    ''' n1,n2,...,txt1,...", splitting on commas; the last text field takes the rest of the line.
    ''' Index 0 of both arrays is never written. Callers must pass the exact field counts for the
    ''' record type, or Substring gets a negative length and throws.
    ''' </summary>
    Public Sub ExtraerParametros(Texto As String, NParNum As Integer, NParTxt As Integer) 'Datos , Parámetros numéricos, Parámetros de texto
        Dim Var As String
        Dim i As Integer
        Dim LocComa As Integer
        Dim LocEspacio As Integer

        'Extrae los parámetros númericos
        LocEspacio = InStr(Texto, " ")

        For i = 1 To NParNum
            LocComa = InStr(Texto, ",")
            ' First pass: LocEspacio is the 1-based InStr position of the space, which is also the
            ' 0-based start of the first number; later passes reset it to 0. For "V 1,2,3" the
            ' space is at 2 and the comma at 4, so Substring(2, 1) gives "1" and Substring(4)
            ' leaves "2,3".
            Var = Texto.Substring(LocEspacio, LocComa - LocEspacio - 1)
            ParametrosNum(i) = Val(Var)
            Texto = Texto.Substring(LocComa)
            LocEspacio = 0
        Next i

        'Extrae los parámetros de texto
        For i = 1 To NParTxt
            If i < NParTxt Then
                LocComa = InStr(Texto, ",")
                Var = Texto.Substring(LocEspacio, LocComa - LocEspacio - 1)
            Else
                Var = Texto.Substring(LocEspacio)
            End If
            ParametrosTxt(i) = Var
            ' With a single text field, LocComa still holds the position from the last numeric
            ' pass; clamping it to the length makes Substring return an empty string instead of
            ' throwing.
            If LocComa > Texto.Length Then
                LocComa = Texto.Length
            End If
            Texto = Texto.Substring(LocComa)
            LocEspacio = 0
        Next i
    End Sub

    Private Sub ListadoLugaresGeometricos_Click(sender As Object, e As EventArgs) Handles ListadoLugaresGeometricos.Click
        ' With no item selected, SelectedIndex is -1, and every array lookup below would fail.
        If ListadoLugaresGeometricos.Items.Count > 0 AndAlso ListadoLugaresGeometricos.SelectedIndex >= 0 Then
            EliminaLugar.Enabled = True
            DatosAdicionalesLugarGeometrico.Text = ""

            'Evalúa sí es un vector
            If InStr(ListadoLugaresGeometricos.Items(ListadoLugaresGeometricos.SelectedIndex), "VECTOR") Then
                ExtraerParametros(LugaresGeometricos(ListadoLugaresGeometricos.SelectedIndex), 6, 1)
                DatosAdicionalesLugarGeometrico.Text = "VECTOR " & ParametrosTxt(1) & ":"

                coef(1) = CalculaMagnitudVector(ParametrosNum(4), ParametrosNum(5), ParametrosNum(6))
                DatosAdicionalesLugarGeometrico.Text = DatosAdicionalesLugarGeometrico.Text & vbCrLf & "MAGNITUD=" & Math.Round(coef(1), 2)

                'Si la magnitud del vector no es cero, continuará y calculará los cosenos directores
                If coef(1) <> 0 Then 'El signo "<>" significa diferente de "0"
                    DatosAdicionalesLugarGeometrico.Text = DatosAdicionalesLugarGeometrico.Text & vbCrLf & "COSENOS DIRECTORES:"
                    'cos alpha
                    coef(2) = ParametrosNum(4) / coef(1)
                    ' 57.2957 ≈ 180/π converts radians to degrees. For magnitude 5 and x component
                    ' 3, cos α = 0.6 and α ≈ 53.13°.
                    DatosAdicionalesLugarGeometrico.Text = DatosAdicionalesLugarGeometrico.Text & vbCrLf & "cos(α)=" & Math.Round(coef(2), 2) & " , α=" & Math.Round(57.2957 * Math.Acos(coef(2)), 2) & "°"

                    'cos beta
                    coef(2) = ParametrosNum(5) / coef(1)
                    DatosAdicionalesLugarGeometrico.Text = DatosAdicionalesLugarGeometrico.Text & vbCrLf & "cos(β)=" & Math.Round(coef(2), 2) & " , β=" & Math.Round(57.2957 * Math.Acos(coef(2)), 2) & "°"

                    'cos gamma
                    coef(2) = ParametrosNum(6) / coef(1)
                    DatosAdicionalesLugarGeometrico.Text = DatosAdicionalesLugarGeometrico.Text & vbCrLf & "cos(γ)=" & Math.Round(coef(2), 2) & " , γ=" & Math.Round(57.2957 * Math.Acos(coef(2)), 2) & "°"
                End If

            End If
            'Evalúa si es una RECTA
            If InStr(ListadoLugaresGeometricos.Items(ListadoLugaresGeometricos.SelectedIndex), "RECTA") Then
                ' Line record: known point (1..3), direction (4..6), t start and end (7, 8),
                ' number of points (9), then the label.
                ExtraerParametros(LugaresGeometricos(ListadoLugaresGeometricos.SelectedIndex), 9, 1) 'Extrae los componentes de la recta
                DatosAdicionalesLugarGeometrico.Text = "RECTA " & ParametrosTxt(1) & ":"
                DatosAdicionalesLugarGeometrico.Text = DatosAdicionalesLugarGeometrico.Text & vbCrLf & "VECTOR DIRECTOR = <" & ParametrosNum(4) & "," & ParametrosNum(5) & "," & ParametrosNum(6) & ">"
                DatosAdicionalesLugarGeometrico.Text = DatosAdicionalesLugarGeometrico.Text & vbCrLf & "PUNTO CONOCIDO (" & ParametrosNum(1) & "," & ParametrosNum(2) & "," & ParametrosNum(3) & ")"

                DatosAdicionalesLugarGeometrico.Text = DatosAdicionalesLugarGeometrico.Text & vbCrLf & "PUNTOS EVALUADOS:"

                'Calcula el incremento entre evaluaciones
                coef(1) = (ParametrosNum(8) - ParametrosNum(7)) / (ParametrosNum(9) - 1)

                For t(1) = ParametrosNum(7) To ParametrosNum(8) Step coef(1)
                    x(1) = ParametrosNum(1) + t(1) * ParametrosNum(4)
                    y(1) = ParametrosNum(2) + t(1) * ParametrosNum(5)
                    z(1) = ParametrosNum(3) + t(1) * ParametrosNum(6)
                    DatosAdicionalesLugarGeometrico.Text = DatosAdicionalesLugarGeometrico.Text & vbCrLf & "PARA t=" & Math.Round(t(1), 2) & vbTab & "x=" & Math.Round(x(1), 2) & vbTab & "y=" & Math.Round(y(1), 2) & vbTab & "z=" & Math.Round(z(1), 2)
                Next

            End If

            'Evalúa si es un PLANO
            If InStr(ListadoLugaresGeometricos.Items(ListadoLugaresGeometricos.SelectedIndex), "PLANO") Then
                ' Plane record: A, B, C, D of Ax + By + Cz + D = 0 in (1..4), x range (5, 6), y
                ' range (7, 8), z range (9, 10), points per axis (11); text 1 names the variable
                ' solved for, text 2 is the label.
                ExtraerParametros(LugaresGeometricos(ListadoLugaresGeometricos.SelectedIndex), 11, 2) 'Si es plano extrae 11 datos numéricos y 2 de texto
                DatosAdicionalesLugarGeometrico.Text = "PLANO " & ParametrosTxt(2) & ":"
                DatosAdicionalesLugarGeometrico.Text = DatosAdicionalesLugarGeometrico.Text & vbCrLf & "VECTOR NORMAL = <" & ParametrosNum(1) & "," & ParametrosNum(2) & "," & ParametrosNum(3) & ">"

                DatosAdicionalesLugarGeometrico.Text = DatosAdicionalesLugarGeometrico.Text & vbCrLf & "PUNTOS EVALUADOS:"
                'Evalúa si el plano es en 'x'
                If ParametrosTxt(1) = "X" Then
                    'Estos datos van a darle el paso, el incremento tanto en y como en z.
                    coef(1) = (ParametrosNum(8) - ParametrosNum(7)) / (ParametrosNum(11) - 1)
                    coef(2) = (ParametrosNum(10) - ParametrosNum(9)) / (ParametrosNum(11) - 1)

                    'Para graficar, las instrucciones que daremos serán por vector, en cada componente, tiene su contador.
                    For y(1) = ParametrosNum(7) To ParametrosNum(8) Step coef(1)
                        For z(1) = ParametrosNum(9) To ParametrosNum(10) Step coef(2)
                            'se despeja x
                            x(1) = -(ParametrosNum(2) * y(1) + ParametrosNum(3) * z(1) + ParametrosNum(4)) / ParametrosNum(1)
                            DatosAdicionalesLugarGeometrico.Text = DatosAdicionalesLugarGeometrico.Text & vbCrLf & "x=" & Math.Round(x(1), 2) & vbTab & "y=" & Math.Round(y(1), 2) & vbTab & "z=" & Math.Round(z(1), 2)
                        Next
                    Next
                End If
                'Evalúa si el plano es en 'y'
                If ParametrosTxt(1) = "Y" Then
                    'Estos datos van a darle el paso, el incremento tanto en x como en z.
                    coef(1) = (ParametrosNum(6) - ParametrosNum(5)) / (ParametrosNum(11) - 1)
                    coef(2) = (ParametrosNum(10) - ParametrosNum(9)) / (ParametrosNum(11) - 1)

                    'Para graficar, las instrucciones que daremos serán por vector, en cada componente, tiene su contador.
                    For x(1) = ParametrosNum(5) To ParametrosNum(6) Step coef(1)
                        For z(1) = ParametrosNum(9) To ParametrosNum(10) Step coef(2)
                            'se despeja 'y'
                            y(1) = -(ParametrosNum(1) * x(1) + ParametrosNum(3) * z(1) + ParametrosNum(4)) / ParametrosNum(2)
                            DatosAdicionalesLugarGeometrico.Text = DatosAdicionalesLugarGeometrico.Text & vbCrLf & "x=" & Math.Round(x(1), 2) & vbTab & "y=" & Math.Round(y(1), 2) & vbTab & "z=" & Math.Round(z(1), 2)
                        Next
                    Next
                End If
                'Evalúa si el plano es en 'z'
                If ParametrosTxt(1) = "Z" Then
                    'Estos datos van a darle el paso, el incremento tanto en x como en y.
                    coef(1) = (ParametrosNum(6) - ParametrosNum(5)) / (ParametrosNum(11) - 1)
                    coef(2) = (ParametrosNum(8) - ParametrosNum(7)) / (ParametrosNum(11) - 1)

                    'Para graficar, las instrucciones que daremos serán por vector, en cada componente, tiene su contador.
                    For x(1) = ParametrosNum(5) To ParametrosNum(6) Step coef(1)
                        For y(1) = ParametrosNum(7) To ParametrosNum(8) Step coef(2)
                            'se despeja 'z'
                            z(1) = -(ParametrosNum(1) * x(1) + ParametrosNum(2) * y(1) + ParametrosNum(4)) / ParametrosNum(3)
                            DatosAdicionalesLugarGeometrico.Text = DatosAdicionalesLugarGeometrico.Text & vbCrLf & "x=" & Math.Round(x(1), 2) & vbTab & "y=" & Math.Round(y(1), 2) & vbTab & "z=" & Math.Round(z(1), 2)
                        Next
                    Next
                End If
            End If
        Else
            EliminaLugar.Enabled = False
        End If
        ' Graficar stays enabled while any item is checked, whichever item was clicked.
        If ListadoLugaresGeometricos.CheckedItems.Count > 0 Then
            BotonGraficar.Enabled = True
        Else
            BotonGraficar.Enabled = False 'Botón de graficar deshabilitado
        End If
    End Sub

End Class
