' Sends the form's input, output and analog settings to a device over a serial port when the write
' button is clicked. The click handler builds three comma-separated command frames from the
' controls and opens the port at 38400 through ConectarCom. It then sends each frame with
' EnviarTrama_EsperarRespuesta and checks each reply. A frame counts as one failure if it gets no
' usable reply, or a reply other than "$MMB" with second field "1". On both the normal and the
' exception path the port is closed with DesconectarCom and the progress bar, cursor and buttons
' are restored.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Private Sub btnEscribir_Click(sender As Object, e As EventArgs) Handles btnEscribir.Click
        Try
            Dim trama() As String
            ' Failure counter; it starts at 0 and can reach at most 3, one per frame, so a Byte
            ' cannot overflow here.
            Dim ErroresEscritura As Byte

            ' The upper bound 2 gives three slots (0 to 2). The loop and the progress bar both use
            ' trama.Length, so adding a frame means raising this bound and filling the new slot.
            trama = New String(2) {}
            ' If the port cannot be opened, the handler leaves before any frame is built or any
            ' control is changed, so there is no UI state to restore.
            If Not ConectarCom(38400) Then
                MsgBox("The selected port is occupied by another application", MsgBoxStyle.Information, "")
                Exit Sub
            End If

            ' "$DIN" frame with sixteen positional groups of four fields, one group per input:
            ' combo index, 0 when the open radio button is checked and 1 otherwise, time, and the
            ' nudRema value. The time's decimal comma becomes a dot because a comma is the field
            ' separator. For example, index 2, closed and 1,5 give "$DIN,2,1,1.5,…".
            trama(0) = ("$DIN," & cmbTipoEntrada1.SelectedIndex & ",") & IIf(rbnOpenEntrada1.Checked, "0", "1") & "," & nudTempoEntrada1.Value.ToString.Replace(",", ".") & "," & nudRemaEntrada1.Value & "," & cmbTipoEntrada2.SelectedIndex & "," & IIf(rbnOpenEntrada2.Checked, "0", "1") & "," & nudTempoEntrada2.Value.ToString.Replace(",", ".") & "," & nudRemaEntrada2.Value & "," & cmbTipoEntrada3.SelectedIndex & "," & IIf(rbnOpenEntrada3.Checked, "0", "1") & "," & nudTempoEntrada3.Value.ToString.Replace(",", ".") & "," & nudRemaEntrada3.Value & "," & cmbTipoEntrada4.SelectedIndex & "," & IIf(rbnOpenEntrada4.Checked, "0", "1") & "," & nudTempoEntrada4.Value.ToString.Replace(",", ".") & "," & nudRemaEntrada4.Value & "," & cmbTipoEntrada5.SelectedIndex & "," & IIf(rbnOpenEntrada5.Checked, "0", "1") & "," & nudTempoEntrada5.Value.ToString.Replace(",", ".") & "," & nudRemaEntrada5.Value & "," & cmbTipoEntrada6.SelectedIndex & "," & IIf(rbnOpenEntrada6.Checked, "0", "1") & "," & nudTempoEntrada6.Value.ToString.Replace(",", ".") & "," & nudRemaEntrada6.Value & "," & cmbTipoEntrada7.SelectedIndex & "," & IIf(rbnOpenEntrada7.Checked, "0", "1") & "," & nudTempoEntrada7.Value.ToString.Replace(",", ".") & "," & nudRemaEntrada7.Value & "," & cmbTipoEntrada8.SelectedIndex & "," & IIf(rbnOpenEntrada8.Checked, "0", "1") & "," & nudTempoEntrada8.Value.ToString.Replace(",", ".") & "," & nudRemaEntrada8.Value & "," & cmbTipoEntrada9.SelectedIndex & "," & IIf(rbnOpenEntrada9.Checked, "0", "1") & "," & nudTempoEntrada9.Value.ToString.Replace(",", ".") & "," & nudRemaEntrada9.Value & "," & cmbTipoEntrada10.SelectedIndex & "," & IIf(rbnOpenEntrada10.Checked, "0", "1") & "," & nudTempoEntrada10.Value.ToString.Replace(",", ".") & "," & nudRemaEntrada10.Value & "," & cmbTipoEntrada11.SelectedIndex & "," & IIf(rbnOpenEntrada11.Checked, "0", "1") & "," & nudTempoEntrada11.Value.ToString.Replace(",", ".") & "," & nudRemaEntrada11.Value & "," & cmbTipoEntrada12.SelectedIndex & "," & IIf(rbnOpenEntrada12.Checked, "0", "1") & "," & nudTempoEntrada12.Value.ToString.Replace(",", ".") & "," & nudRemaEntrada12.Value & "," & cmbTipoEntrada13.SelectedIndex & "," & IIf(rbnOpenEntrada13.Checked, "0", "1") & "," & nudTempoEntrada13.Value.ToString.Replace(",", ".") & "," & nudRemaEntrada13.Value & "," & cmbTipoEntrada14.SelectedIndex & "," & IIf(rbnOpenEntrada14.Checked, "0", "1") & "," & nudTempoEntrada14.Value.ToString.Replace(",", ".") & "," & nudRemaEntrada14.Value & "," & cmbTipoEntrada15.SelectedIndex & "," & IIf(rbnOpenEntrada15.Checked, "0", "1") & "," & nudTempoEntrada15.Value.ToString.Replace(",", ".") & "," & nudRemaEntrada15.Value & "," & cmbTipoEntrada16.SelectedIndex & "," & IIf(rbnOpenEntrada16.Checked, "0", "1") & "," & nudTempoEntrada16.Value.ToString.Replace(",", ".") & "," & nudRemaEntrada16.Value
            ' "$DOUT" frame with seventeen positional pairs, one per output: time with a dot
            ' decimal, then 0 for open or 1 for closed. For example, output 1 at 0,5 and open
            ' gives "$DOUT,0.5,0,…".
            trama(1) = ("$DOUT," & nudTiempoSalida1.Value.ToString.Replace(",", ".") & ",") & IIf(rbnOpenSalida1.Checked, "0", "1") & "," & nudTiempoSalida2.Value.ToString.Replace(",", ".") & "," & IIf(rbnOpenSalida2.Checked, "0", "1") & "," & nudTiempoSalida3.Value.ToString.Replace(",", ".") & "," & IIf(rbnOpenSalida3.Checked, "0", "1") & "," & nudTiempoSalida4.Value.ToString.Replace(",", ".") & "," & IIf(rbnOpenSalida4.Checked, "0", "1") & "," & nudTiempoSalida5.Value.ToString.Replace(",", ".") & "," & IIf(rbnOpenSalida5.Checked, "0", "1") & "," & nudTiempoSalida6.Value.ToString.Replace(",", ".") & "," & IIf(rbnOpenSalida6.Checked, "0", "1") & "," & nudTiempoSalida7.Value.ToString.Replace(",", ".") & "," & IIf(rbnOpenSalida7.Checked, "0", "1") & "," & nudTiempoSalida8.Value.ToString.Replace(",", ".") & "," & IIf(rbnOpenSalida8.Checked, "0", "1") & "," & nudTiempoSalida9.Value.ToString.Replace(",", ".") & "," & IIf(rbnOpenSalida9.Checked, "0", "1") & "," & nudTiempoSalida10.Value.ToString.Replace(",", ".") & "," & IIf(rbnOpenSalida10.Checked, "0", "1") & "," & nudTiempoSalida11.Value.ToString.Replace(",", ".") & "," & IIf(rbnOpenSalida11.Checked, "0", "1") & "," & nudTiempoSalida12.Value.ToString.Replace(",", ".") & "," & IIf(rbnOpenSalida12.Checked, "0", "1") & "," & nudTiempoSalida13.Value.ToString.Replace(",", ".") & "," & IIf(rbnOpenSalida13.Checked, "0", "1") & "," & nudTiempoSalida14.Value.ToString.Replace(",", ".") & "," & IIf(rbnOpenSalida14.Checked, "0", "1") & "," & nudTiempoSalida15.Value.ToString.Replace(",", ".") & "," & IIf(rbnOpenSalida15.Checked, "0", "1") & "," & nudTiempoSalida16.Value.ToString.Replace(",", ".") & "," & IIf(rbnOpenSalida16.Checked, "0", "1") & "," & nudTiempoSalida17.Value.ToString.Replace(",", ".") & "," & IIf(rbnOpenSalida17.Checked, "0", "1")

            ' "$ANALOG" frame with positional groups of max threshold, min threshold, factor and
            ' offset. The groups run V1 to V8, then I1 to I3, then I5 to I8, then VBat: sixteen
            ' groups, 64 values after the header, all with dot decimals.
            trama(2) = "$ANALOG," & nudUmbralMaxV1.Value.ToString.Replace(",", ".") & "," & nudUmbralMinV1.Value.ToString.Replace(",", ".") & "," & nudFactorV1.Value.ToString.Replace(",", ".") & "," & nudOffsetV1.Value.ToString.Replace(",", ".") & "," &
                        nudUmbralMaxV2.Value.ToString.Replace(",", ".") & "," & nudUmbralMinV2.Value.ToString.Replace(",", ".") & "," & nudFactorV2.Value.ToString.Replace(",", ".") & "," & nudOffsetV2.Value.ToString.Replace(",", ".") & "," &
                        nudUmbralMaxV3.Value.ToString.Replace(",", ".") & "," & nudUmbralMinV3.Value.ToString.Replace(",", ".") & "," & nudFactorV3.Value.ToString.Replace(",", ".") & "," & nudOffsetV3.Value.ToString.Replace(",", ".") & "," &
                        nudUmbralMaxV4.Value.ToString.Replace(",", ".") & "," & nudUmbralMinV4.Value.ToString.Replace(",", ".") & "," & nudFactorV4.Value.ToString.Replace(",", ".") & "," & nudOffsetV4.Value.ToString.Replace(",", ".") & "," &
                        nudUmbralMaxV5.Value.ToString.Replace(",", ".") & "," & nudUmbralMinV5.Value.ToString.Replace(",", ".") & "," & nudFactorV5.Value.ToString.Replace(",", ".") & "," & nudOffsetV5.Value.ToString.Replace(",", ".") & "," &
                        nudUmbralMaxV6.Value.ToString.Replace(",", ".") & "," & nudUmbralMinV6.Value.ToString.Replace(",", ".") & "," & nudFactorV6.Value.ToString.Replace(",", ".") & "," & nudOffsetV6.Value.ToString.Replace(",", ".") & "," &
                        nudUmbralMaxV7.Value.ToString.Replace(",", ".") & "," & nudUmbralMinV7.Value.ToString.Replace(",", ".") & "," & nudFactorV7.Value.ToString.Replace(",", ".") & "," & nudOffsetV7.Value.ToString.Replace(",", ".") & "," &
                        nudUmbralMaxV8.Value.ToString.Replace(",", ".") & "," & nudUmbralMinV8.Value.ToString.Replace(",", ".") & "," & nudFactorV8.Value.ToString.Replace(",", ".") & "," & nudOffsetV8.Value.ToString.Replace(",", ".") & "," &
                        nudUmbralMaxI1.Value.ToString.Replace(",", ".") & "," & nudUmbralMinI1.Value.ToString.Replace(",", ".") & "," & nudFactorI1.Value.ToString.Replace(",", ".") & "," & nudOffsetI1.Value.ToString.Replace(",", ".") & "," &
                        nudUmbralMaxI2.Value.ToString.Replace(",", ".") & "," & nudUmbralMinI2.Value.ToString.Replace(",", ".") & "," & nudFactorI2.Value.ToString.Replace(",", ".") & "," & nudOffsetI2.Value.ToString.Replace(",", ".") & "," &
                        nudUmbralMaxI3.Value.ToString.Replace(",", ".") & "," & nudUmbralMinI3.Value.ToString.Replace(",", ".") & "," & nudFactorI3.Value.ToString.Replace(",", ".") & "," & nudOffsetI3.Value.ToString.Replace(",", ".") & "," &
                        nudUmbralMaxI5.Value.ToString.Replace(",", ".") & "," & nudUmbralMinI5.Value.ToString.Replace(",", ".") & "," & nudFactorI5.Value.ToString.Replace(",", ".") & "," & nudOffsetI5.Value.ToString.Replace(",", ".") & "," &
                        nudUmbralMaxI6.Value.ToString.Replace(",", ".") & "," & nudUmbralMinI6.Value.ToString.Replace(",", ".") & "," & nudFactorI6.Value.ToString.Replace(",", ".") & "," & nudOffsetI6.Value.ToString.Replace(",", ".") & "," &
                        nudUmbralMaxI7.Value.ToString.Replace(",", ".") & "," & nudUmbralMinI7.Value.ToString.Replace(",", ".") & "," & nudFactorI7.Value.ToString.Replace(",", ".") & "," & nudOffsetI7.Value.ToString.Replace(",", ".") & "," &
                        nudUmbralMaxI8.Value.ToString.Replace(",", ".") & "," & nudUmbralMinI8.Value.ToString.Replace(",", ".") & "," & nudFactorI8.Value.ToString.Replace(",", ".") & "," & nudOffsetI8.Value.ToString.Replace(",", ".") & "," &
                        nudUmbralMaxVBat.Value.ToString.Replace(",", ".") & "," & nudUmbralMinVbat.Value.ToString.Replace(",", ".") & "," & nudFactorVbat.Value.ToString.Replace(",", ".") & "," & nudOffsetVbat.Value.ToString.Replace(",", ".")


            ' The bar's maximum is the number of frames. It is stepped once per frame before that
            ' frame is sent, so it is full while the last frame is in flight.
            pbarEstado.Maximum = trama.Length
            pbarEstado.Value = 0
            pbarEstado.Visible = True
            Me.Cursor = Cursors.WaitCursor
            ' Both buttons stay disabled until the loop finishes or the catch block runs, so
            ' neither handler can start again while this one holds the port.
            btnEscribir.Enabled = False
            btnLeer.Enabled = False

            Dim respuesta As String = ""
            Dim valores() As String
            ' Frames are sent in index order: inputs, then outputs, then analog. A failed frame
            ' does not stop the loop, so the later frames are still sent.
            For i As Byte = 0 To trama.Length - 1
                pbarEstado.Value += 1
                respuesta = EnviarTrama_EsperarRespuesta(trama(i))

                ' A reply is only parsed if it is non-empty and contains "*". "And" evaluates both
                ' sides, which works because respuesta is a string here.
                If respuesta.Length > 0 And respuesta.Contains("*") Then
                    ' Drops the last three characters. For example, "$MMB,1*AB" (length 9) becomes
                    ' Mid(…,1,6) = "$MMB,1". This assumes "*" is third from the end.
                    respuesta = Mid(respuesta, 1, respuesta.Length - 3)
                    ' With the trimmed example, valores(0) is "$MMB" and valores(1) is "1".
                    valores = Split(respuesta, ",")
                    'Se comprueba q el comando haya sido recibido correctamente
                    If (valores.Length < 2) Then
                        ' A reply with a single field cannot carry both the header and the status,
                        ' so it is a failure.
                        ErroresEscritura += 1
                    Else
                        ' Both indexes are valid here because the length check above ensures at
                        ' least two fields. Any other header, or a status such as "0" in "$MMB,0",
                        ' counts as a failure.
                        If Not (valores(0) = "$MMB" And valores(1) = "1") Then
                            ErroresEscritura += 1
                        End If
                    End If
                Else
                    ' An empty reply, or one without "*", counts as a failure without being
                    ' parsed.
                    ErroresEscritura += 1
                End If
            Next

            ' The port is closed once, after all three frames, and before any message box is
            ' shown.
            DesconectarCom()

            pbarEstado.Visible = False
            Me.Cursor = Cursors.Default
            btnEscribir.Enabled = True
            btnLeer.Enabled = True
            ' Reports the count rather than which frames failed. For example, if the inputs and
            ' analog frames are rejected, it shows "2 device write failures".
            If (ErroresEscritura > 0) Then
                MsgBox(ErroresEscritura & " device write failures", MsgBoxStyle.Critical, "Error")
            Else
                MsgBox("Write correct ", MsgBoxStyle.Information, "")
            End If

        Catch ex As Exception
            ' Restores the same progress bar, cursor and button state as the normal path,
            ' whichever step threw.
            pbarEstado.Visible = False
            Me.Cursor = Cursors.Default
            btnEscribir.Enabled = True
            btnLeer.Enabled = True

            ' DesconectarCom is called on every exception path, including an exception raised by
            ' ConectarCom itself or while building a frame.
            DesconectarCom()

            ' Only the exception text is shown. Any failure count gathered before the exception is
            ' not reported.
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

End Class
