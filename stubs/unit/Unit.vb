' Stand-in for the unit that Offshore sets up, a device these machines lack. It reads the frames
' the program sends, one a line on standard input, and answers each on standard output as the
' unit does: "$DIN?", "$DOUT?" and "$ANALOG?" get "$MMB,1," and the fields it holds for that
' block; "$DIN,...", "$DOUT,..." and "$ANALOG,..." are stored and get "$MMB,1"; a bad checksum or
' an unknown command gets "$MMB,0". Every answer ends in its own "*HH" checksum and CR LF.
' The blocks are kept in the file named on the command line, one frame a line as the program
' writes them: loaded at start, saved after each write; with no file yet each block is zeros.
Module Unit

    Private ReadOnly Bloques As New Dictionary(Of String, String) From {
        {"DIN", String.Join(",", Enumerable.Repeat("0", 64))},
        {"DOUT", String.Join(",", Enumerable.Repeat("0", 34))},
        {"ANALOG", String.Join(",", Enumerable.Repeat("0", 64))}}

    Sub Main(args As String())
        Dim archivo As String = args(0)
        If File.Exists(archivo) Then
            For Each linea As String In File.ReadAllLines(archivo)
                Guardar(Split(linea, "*")(0).TrimStart("$"c))
            Next
        End If
        Dim trama As String = Console.ReadLine()
        While trama IsNot Nothing
            trama = trama.Trim()
            If trama.Length > 0 Then
                Console.Write(Responder(trama, archivo) & vbCrLf)
                Console.Out.Flush()
            End If
            trama = Console.ReadLine()
        End While
    End Sub

    Private Function Responder(trama As String, archivo As String) As String
        Dim cuerpo As String = Split(trama, "*")(0).TrimStart("$"c)
        If Not trama.StartsWith("$") OrElse Not trama.EndsWith(Checksum(cuerpo)) Then Return Trama_Unidad("MMB,0")
        Dim consulta As String = cuerpo.TrimEnd("?"c)
        If cuerpo.EndsWith("?") AndAlso Bloques.ContainsKey(consulta) Then Return Trama_Unidad("MMB,1," & Bloques(consulta))
        If Not Guardar(cuerpo) Then Return Trama_Unidad("MMB,0")
        File.WriteAllLines(archivo, Bloques.Select(Function(b) "$" & b.Key & "," & b.Value))
        Return Trama_Unidad("MMB,1")
    End Function

    ' Takes "NAME,fields" into the block of that name; False for any other name.
    Private Function Guardar(cuerpo As String) As Boolean
        Dim coma As Integer = cuerpo.IndexOf(","c)
        If coma < 0 OrElse Not Bloques.ContainsKey(cuerpo.Substring(0, coma)) Then Return False
        Bloques(cuerpo.Substring(0, coma)) = cuerpo.Substring(coma + 1)
        Return True
    End Function

    Private Function Trama_Unidad(cuerpo As String) As String
        Return "$" & cuerpo & Checksum(cuerpo)
    End Function

    Private Function Checksum(cuerpo As String) As String
        Dim suma As Integer = 0
        For Each c As Char In cuerpo
            suma = suma Xor AscW(c)
        Next
        Return "*" & Hex(suma And &HFF).PadLeft(2, "0"c)
    End Function

End Module
