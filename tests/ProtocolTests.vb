''' <summary>
''' Calls the checksum and decimal helpers of a frmMain that is never shown.
''' </summary>
Public Class ProtocolTests

    <Fact>
    Sub Checksum_is_the_xor_between_dollar_and_star()
        Using f As New frmMain()
            ' The leading '$' is skipped: 'A' (0x41) xor 'B' (0x42) gives 0x03.
            Assert.Equal("*03", f.Calcular_ChecksumNMEA("$AB"))
            Assert.True(f.Verificar_ChecksumNMEA("$AB*03"))
            ' Without a star and two hex digits at the end, the frame fails.
            Assert.False(f.Verificar_ChecksumNMEA("$AB"))
            Assert.False(f.Verificar_ChecksumNMEA("$AB*03x"))
            Assert.False(f.Verificar_ChecksumNMEA("$AB*04"))
        End Using
    End Sub

    <Fact>
    Sub Decimals_take_the_current_cultures_separator()
        Dim cultura = Threading.Thread.CurrentThread.CurrentCulture
        ' es-ES writes decimals with a comma.
        Threading.Thread.CurrentThread.CurrentCulture = New CultureInfo("es-ES")
        Try
            Using f As New frmMain()
                Assert.Equal("1,5", f.CorreccionDecimal_EnCadena("1.5"))
                Assert.Equal("1,5", f.CorreccionDecimal_EnCadena("1,5"))
            End Using
        Finally
            ' Restores the thread's culture so later tests keep their own.
            Threading.Thread.CurrentThread.CurrentCulture = cultura
        End Try
    End Sub

End Class
