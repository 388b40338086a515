' STAND-IN for G3D.exe, the separate 3D plotting program that GRAFICAR MARCADOS starts. It draws
' nothing: it reads Datos.txt from its working directory and prints every record it would draw,
' one line each, by its letter (P point, V vector, L line, N plane, U segment) with its values,
' then how many it read. With no Datos.txt it says so and exits with 1.
Module G3D

    Function Main() As Integer
        Const Archivo As String = "Datos.txt"
        If Not File.Exists(Archivo) Then
            Console.WriteLine("G3D: NO EXISTE " & Archivo & " EN " & Directory.GetCurrentDirectory())
            Return 1
        End If
        Dim NLeidos As Integer = 0
        For Each Registro As String In File.ReadAllLines(Archivo)
            If Registro.Trim() = "" Then Continue For
            Console.WriteLine(NombreDelLugar(Registro.Substring(0, 1)) & " " & Registro.Substring(1).Trim())
            NLeidos += 1
        Next
        Console.WriteLine("G3D: " & NLeidos & " LUGARES LEIDOS")
        Return 0
    End Function

    Function NombreDelLugar(Letra As String) As String
        Select Case Letra
            Case "P" : Return "P PUNTO"
            Case "V" : Return "V VECTOR"
            Case "L" : Return "L RECTA"
            Case "N" : Return "N PLANO"
            Case "U" : Return "U SEGMENTO"
            Case Else : Return Letra & " DESCONOCIDO"
        End Select
    End Function

End Module
