' Queries a device over the serial port held in ComActivo using NMEA-style text frames, each
' ending in an asterisk and a two-digit XOR checksum. The read button opens the port and sends
' three query frames in turn through EnviarTrama_EsperarRespuesta. That method appends the
' checksum, retries up to three times and keeps only replies whose checksum verifies. Each
' accepted reply loses its checksum, is split into comma fields and is handed to Procesar_Lectura
' with the query index. Failures are counted and reported after the port is closed and the
' controls are re-enabled.
Imports System.Globalization
Imports System.IO.Ports
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Envio y recepción de tramas"

    ''' <summary>
    ''' Maps both dot and comma to the current culture's decimal separator, so "3.5" and "3,5" read
    ''' alike. A value that also has a thousands separator ends up with two decimal marks. If
    ''' Entrada is Nothing, Replace throws and Nothing is returned.
    ''' </summary>
    Public Function CorreccionDecimal_EnCadena(Entrada As String) As String
        Try
            Dim DecimalSeparator As String = CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator
            Entrada = Entrada.Replace(".", DecimalSeparator).Replace(",", DecimalSeparator)
            Return Entrada
        Catch ex As Exception
            Console.WriteLine("CorreccionDecimal: " & ex.Message)
            Return Entrada
        End Try
    End Function


    Public Function Calcular_ChecksumNMEA(cadenaIn As String) As String

        Try


            ' Only text before the first asterisk counts, and every dollar sign is dropped, so
            ' "$AB*xx" is checksummed as "AB".
            Dim cadenaChecksum As String = Split(cadenaIn, "*")(0).Replace("$", "")
            Dim Checksum As UInt16 = 0

            For Each c In cadenaChecksum
                ' Convert.ToByte throws for characters above 255, which lands in the Catch and
                ' yields "*00". XOR of bytes stays within 0 to 255, so the result has at most two
                ' hex digits; "AB" gives 0x41 Xor 0x42 = 3.
                Checksum = Checksum Xor Convert.ToByte(c)
            Next

            Dim strHex = Hex(Checksum)
            ' Hex returns uppercase with no padding, so 3 becomes "*03", and empty input gives
            ' "*00".
            If strHex.Length = 1 Then
                Return "*0" & strHex
            Else
                Return "*" & strHex
            End If

        Catch ex As Exception
            Return "*00"
        End Try

    End Function

    ''' <summary>
    ''' Calcula el checksum de la trama y lo compara con el checksum recibido
    ''' </summary>
    ''' <param name="Trama">Trama a verificar</param>
    ''' <returns>True o False</returns>
    Public Function Verificar_ChecksumNMEA(trama As String) As Boolean
        Try

            If Not trama.Contains("*") Then Return False

            Dim cadenaSinChecksum As String = trama.Substring(0, trama.IndexOf("*"))
            Dim nuevoCheckSum As String = Calcular_ChecksumNMEA(cadenaSinChecksum)
            ' The received part runs from the first asterisk to the end, so any character after
            ' the two hex digits makes the comparison fail. Letter case is ignored.
            Dim ChecksumTrama As String = trama.Substring(trama.IndexOf("*"))

            If UCase(nuevoCheckSum) = UCase(ChecksumTrama) Then
                Return True
            Else
                Return False
            End If

        Catch ex As Exception
            Return False
        End Try
    End Function


    Public Function EnviarTrama_EsperarRespuesta(Trama As String) As String

        ' Any error jumps to L0 and ends the remaining attempts, except a ReadTo timeout, which goes
        ' on to the next attempt.
        On Error GoTo L0

        ' Three attempts, each waiting up to 2000 ms for a reply.
        Dim Intentos As Byte = 3
        Dim Espera As Integer = 2000

        Dim cadenaRespuesta As String = ""

        ' An empty frame is not sent and returns an empty string.
        If Trama.Length = 0 Then Return cadenaRespuesta


        'CALCULO DE CHECKSUM
        Trama &= Calcular_ChecksumNMEA(Trama)

        For t = 1 To Intentos

            Console.WriteLine(t & "/" & Intentos & " Envio trama: " & Trama)
            ' Cleared before each send, so a timeout leaves no earlier reply to validate.
            cadenaRespuesta = ""

            ' WriteLine appends the port's NewLine. ReadTo returns the text before CRLF and throws
            ' TimeoutException once Espera milliseconds pass.
            ComActivo.WriteLine(Trama)
            ComActivo.ReadTimeout = Espera
            cadenaRespuesta = ComActivo.ReadTo(vbCrLf)

            '' remover los terminadores ya que se usan para ComActivo.WriteLine(Trama)
            cadenaRespuesta = cadenaRespuesta.Replace(vbCrLf, "")

            Console.WriteLine("         Recibo trama:" & cadenaRespuesta)

            'VALIDACION
            If cadenaRespuesta.Length > 0 Then

                If Verificar_ChecksumNMEA(cadenaRespuesta) Then Return cadenaRespuesta

            End If
            ' Keeps the form responsive between attempts.
            System.Windows.Forms.Application.DoEvents()
        Next

        ' After three failed checksums no unverified reply is returned.
        Return ""

L0:
        Console.WriteLine(Trama & ". Error: " & Err.Number & " ==> " & Err.Description)
        ' Resume Next continues after ReadTo with cadenaRespuesta still empty, so that attempt
        ' fails validation.
        If TypeOf Err.GetException() Is TimeoutException Then Resume Next
        ' Any other error returns whatever cadenaRespuesta holds at that moment.
        Return cadenaRespuesta

    End Function


#End Region

    Private Sub btnLeer_Click(sender As Object, e As EventArgs) Handles btnLeer.Click
        Try

            'Verificar que exista el puerto
            If Not ConectarCom(38400) Then
                MsgBox("The selected port is occupied by another application", MsgBoxStyle.Information, "")
                Exit Sub
            End If

            Dim errores As Byte = 0

            ' The bar advances once per query, matching the three entries of Leer.
            pbarEstado.Maximum = 3
            pbarEstado.Value = 0
            pbarEstado.Visible = True
            btnLeer.Enabled = False
            btnEscribir.Enabled = False
            Me.Cursor = Cursors.WaitCursor

            Dim RespuestaTrama As String = ""
            Dim Leer(2) As String

            Leer(0) = "$DIN?"
            Leer(1) = "$DOUT?"
            Leer(2) = "$ANALOG?"

            ' q tells Procesar_Lectura which of the three queries the reply answers.
            For q As Byte = 0 To Leer.Length - 1
                pbarEstado.Value += 1
                RespuestaTrama = EnviarTrama_EsperarRespuesta(Leer(q))
                If RespuestaTrama.Length > 0 And RespuestaTrama.Contains("*") Then

                    ' Cuts the last three characters, the asterisk and two hex digits. For
                    ' example, "$MMB,1,5*HH" becomes "$MMB,1,5" and splits into three fields.
                    RespuestaTrama = Mid(RespuestaTrama, 1, RespuestaTrama.Length - 3)
                    Dim Linea As String() = Split(RespuestaTrama, ",")

                    If Linea.Length < 2 Then
                        errores += 1
                    Else
                        ' A reply is processed only when its header is $MMB and its second field
                        ' is 1. Anything else counts as one failure.
                        If Linea(0) = "$MMB" And Linea(1) = "1" Then
                            If Not Procesar_Lectura(RespuestaTrama, q) Then
                                errores += 1
                            End If
                        Else
                            errores += 1
                        End If
                    End If

                Else
                    errores += 1
                End If
            Next

            ' The port is closed before any message box appears.
            DesconectarCom()

            pbarEstado.Visible = False
            btnLeer.Enabled = True
            btnEscribir.Enabled = True
            Me.Cursor = Cursors.Default

            If errores > 0 Then
                MsgBox(errores & " read failures", MsgBoxStyle.Critical, "Error")
            Else
                MsgBox("Read: Correct", MsgBoxStyle.Information, "")
            End If


        Catch ex As Exception
            ' Restores the controls and closes the port so a failed read leaves the form usable.
            pbarEstado.Visible = False
            btnLeer.Enabled = True
            btnEscribir.Enabled = True
            Me.Cursor = Cursors.Default
            DesconectarCom()
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Error")
        End Try

    End Sub

End Class
