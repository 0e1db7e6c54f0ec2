' Fills this form's controls from comma-separated frames and checks whether the chosen serial port
' can be opened. Procesar_Lectura splits a frame and uses the caller's index to pick one of three
' fixed field layouts: input settings, output settings, or analog channel calibration. It writes
' each field straight into its matching combo box, radio button pair or numeric box. Any
' conversion or range error is caught, shown to the user in a message box and returned as False.
' The port-selection handler opens the port at a fixed speed and closes it again at once. Dispose
' releases the designer components before the base form.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Funciones logicas"
    ''' <summary>
    ''' Returns True when the chosen layout has been applied in full, or when indice is not 0, 1 or
    ''' 2, since that case matches no branch and changes nothing. The first two fields of every
    ''' frame, Valor(0) and Valor(1), are never read, so data starts at Valor(2) in every layout.
    ''' Controls are written one at a time in field order. If a field fails partway through, the
    ''' controls already written keep their new values and the later ones keep their old values.
    ''' </summary>
    Public Function Procesar_Lectura(ByVal trama As String, ByVal indice As Byte) As Boolean
        Try
            ' Split on the comma keeps each field exactly as sent, with no trimming. An empty
            ' frame gives one element, so the first access to Valor(2) throws
            ' IndexOutOfRangeException, which the Catch turns into a message and a False result. A
            ' frame with too few fields fails the same way, but only at the first missing index.
            Dim Valor() As String = Split(trama, ",")
            Select Case indice
                ' Input n uses four fields starting at 4*(n-1)+2: type, contact state, delay and
                ' remanence. For example, input 3 reads fields 10 to 13, and input 16 ends at
                ' field 65, so this frame needs at least 66 fields.
                Case 0
                    ' SelectedIndex is an Integer, so the string field is converted implicitly. A
                    ' non-numeric field throws InvalidCastException. A number outside the combo's
                    ' item range throws ArgumentOutOfRangeException. A value of -1 is accepted and
                    ' clears the selection. Every later input keeps this same pattern.
                    cmbTipoEntrada1.SelectedIndex = Valor(2)
                    ' The test compares strings, so only the exact text "0" selects Open. "1",
                    ' "00", " 0" and an empty field all select Close. Checking one button of a
                    ' pair unchecks the other when both sit in the same container, so the pair
                    ' always shows the last state read.
                    If Valor(3) = "0" Then
                        rbnOpenEntrada1.Checked = True
                    Else
                        rbnCloseEntrada1.Checked = True
                    End If
                    ' NumericUpDown.Value throws ArgumentOutOfRangeException when the converted
                    ' number lies outside the control's Minimum to Maximum range. The whole frame
                    ' is then reported as an error, even though the earlier inputs were already
                    ' applied.
                    nudTempoEntrada1.Value = CorreccionDecimal_EnCadena(Valor(4))
                    ' The remanence is assigned straight from the string without
                    ' CorreccionDecimal_EnCadena, so it goes through implicit conversion instead.
                    nudRemaEntrada1.Value = Valor(5)
                    '--------------
                    cmbTipoEntrada2.SelectedIndex = Valor(6)
                    If Valor(7) = "0" Then
                        rbnOpenEntrada2.Checked = True
                    Else
                        rbnCloseEntrada2.Checked = True
                    End If
                    nudTempoEntrada2.Value = CorreccionDecimal_EnCadena(Valor(8))
                    nudRemaEntrada2.Value = Valor(9)
                    '--------------
                    cmbTipoEntrada3.SelectedIndex = Valor(10)
                    If Valor(11) = "0" Then
                        rbnOpenEntrada3.Checked = True
                    Else
                        rbnCloseEntrada3.Checked = True
                    End If
                    nudTempoEntrada3.Value = CorreccionDecimal_EnCadena(Valor(12))
                    nudRemaEntrada3.Value = Valor(13)
                    '--------------
                    cmbTipoEntrada4.SelectedIndex = Valor(14)
                    If Valor(15) = "0" Then
                        rbnOpenEntrada4.Checked = True
                    Else
                        rbnCloseEntrada4.Checked = True
                    End If
                    nudTempoEntrada4.Value = CorreccionDecimal_EnCadena(Valor(16))
                    nudRemaEntrada4.Value = Valor(17)
                    '--------------
                    cmbTipoEntrada5.SelectedIndex = Valor(18)
                    If Valor(19) = "0" Then
                        rbnOpenEntrada5.Checked = True
                    Else
                        rbnCloseEntrada5.Checked = True
                    End If
                    nudTempoEntrada5.Value = CorreccionDecimal_EnCadena(Valor(20))
                    nudRemaEntrada5.Value = Valor(21)
                    '--------------
                    cmbTipoEntrada6.SelectedIndex = Valor(22)
                    If Valor(23) = "0" Then
                        rbnOpenEntrada6.Checked = True
                    Else
                        rbnCloseEntrada6.Checked = True
                    End If
                    nudTempoEntrada6.Value = CorreccionDecimal_EnCadena(Valor(24))
                    nudRemaEntrada6.Value = Valor(25)
                    '-----------
                    cmbTipoEntrada7.SelectedIndex = Valor(26)
                    If Valor(27) = "0" Then
                        rbnOpenEntrada7.Checked = True
                    Else
                        rbnCloseEntrada7.Checked = True
                    End If
                    nudTempoEntrada7.Value = CorreccionDecimal_EnCadena(Valor(28))
                    nudRemaEntrada7.Value = Valor(29)
                    '------
                    cmbTipoEntrada8.SelectedIndex = Valor(30)
                    If Valor(31) = "0" Then
                        rbnOpenEntrada8.Checked = True
                    Else
                        rbnCloseEntrada8.Checked = True
                    End If
                    nudTempoEntrada8.Value = CorreccionDecimal_EnCadena(Valor(32))
                    nudRemaEntrada8.Value = Valor(33)
                    '-------
                    cmbTipoEntrada9.SelectedIndex = Valor(34)
                    If Valor(35) = "0" Then
                        rbnOpenEntrada9.Checked = True
                    Else
                        rbnCloseEntrada9.Checked = True
                    End If
                    nudTempoEntrada9.Value = CorreccionDecimal_EnCadena(Valor(36))
                    nudRemaEntrada9.Value = Valor(37)
                    '-----
                    cmbTipoEntrada10.SelectedIndex = Valor(38)
                    If Valor(39) = "0" Then
                        rbnOpenEntrada10.Checked = True
                    Else
                        rbnCloseEntrada10.Checked = True
                    End If
                    nudTempoEntrada10.Value = CorreccionDecimal_EnCadena(Valor(40))
                    nudRemaEntrada10.Value = Valor(41)
                    '-----
                    cmbTipoEntrada11.SelectedIndex = Valor(42)
                    If Valor(43) = "0" Then
                        rbnOpenEntrada11.Checked = True
                    Else
                        rbnCloseEntrada11.Checked = True
                    End If
                    nudTempoEntrada11.Value = CorreccionDecimal_EnCadena(Valor(44))
                    nudRemaEntrada11.Value = Valor(45)
                    '------
                    cmbTipoEntrada12.SelectedIndex = Valor(46)
                    If Valor(47) = "0" Then
                        rbnOpenEntrada12.Checked = True
                    Else
                        rbnCloseEntrada12.Checked = True
                    End If
                    nudTempoEntrada12.Value = CorreccionDecimal_EnCadena(Valor(48))
                    nudRemaEntrada12.Value = Valor(49)
                    '------
                    cmbTipoEntrada13.SelectedIndex = Valor(50)
                    If Valor(51) = "0" Then
                        rbnOpenEntrada13.Checked = True
                    Else
                        rbnCloseEntrada13.Checked = True
                    End If
                    nudTempoEntrada13.Value = CorreccionDecimal_EnCadena(Valor(52))
                    nudRemaEntrada13.Value = Valor(53)
                    '-------
                    cmbTipoEntrada14.SelectedIndex = Valor(54)
                    If Valor(55) = "0" Then
                        rbnOpenEntrada14.Checked = True
                    Else
                        rbnCloseEntrada14.Checked = True
                    End If
                    nudTempoEntrada14.Value = CorreccionDecimal_EnCadena(Valor(56))
                    nudRemaEntrada14.Value = Valor(57)
                    '--------
                    cmbTipoEntrada15.SelectedIndex = Valor(58)
                    If Valor(59) = "0" Then
                        rbnOpenEntrada15.Checked = True
                    Else
                        rbnCloseEntrada15.Checked = True
                    End If
                    nudTempoEntrada15.Value = CorreccionDecimal_EnCadena(Valor(60))
                    nudRemaEntrada15.Value = Valor(61)
                    '---------
                    cmbTipoEntrada16.SelectedIndex = Valor(62)
                    If Valor(63) = "0" Then
                        rbnOpenEntrada16.Checked = True
                    Else
                        rbnCloseEntrada16.Checked = True
                    End If
                    nudTempoEntrada16.Value = CorreccionDecimal_EnCadena(Valor(64))
                    nudRemaEntrada16.Value = Valor(65)
                ' Output n uses two fields starting at 2*(n-1)+2: a time, then a contact state,
                ' with no type or remanence field. For example, output 5 reads fields 10 and 11,
                ' and output 17 reads fields 34 and 35. This frame therefore needs at least 36
                ' fields, and any fields beyond index 35 are ignored.
                Case 1
                    nudTiempoSalida1.Value = CorreccionDecimal_EnCadena(Valor(2))
                    ' Same exact-text rule as the inputs: only "0" selects Open, and any other
                    ' text, including an empty field, selects Close.
                    If Valor(3) = "0" Then
                        rbnOpenSalida1.Checked = True
                    Else
                        rbnCloseSalida1.Checked = True
                    End If
                    '------
                    nudTiempoSalida2.Value = CorreccionDecimal_EnCadena(Valor(4))
                    If Valor(5) = "0" Then
                        rbnOpenSalida2.Checked = True
                    Else
                        rbnCloseSalida2.Checked = True
                    End If
                    '------
                    nudTiempoSalida3.Value = CorreccionDecimal_EnCadena(Valor(6))
                    If Valor(7) = "0" Then
                        rbnOpenSalida3.Checked = True
                    Else
                        rbnCloseSalida3.Checked = True
                    End If
                    '-------
                    nudTiempoSalida4.Value = CorreccionDecimal_EnCadena(Valor(8))
                    If Valor(9) = "0" Then
                        rbnOpenSalida4.Checked = True
                    Else
                        rbnCloseSalida4.Checked = True
                    End If
                    '-------
                    nudTiempoSalida5.Value = CorreccionDecimal_EnCadena(Valor(10))
                    If Valor(11) = "0" Then
                        rbnOpenSalida5.Checked = True
                    Else
                        rbnCloseSalida5.Checked = True
                    End If
                    '------------------   
                    nudTiempoSalida6.Value = CorreccionDecimal_EnCadena(Valor(12))
                    If Valor(13) = "0" Then
                        rbnOpenSalida6.Checked = True
                    Else
                        rbnCloseSalida6.Checked = True
                    End If
                    '----------
                    nudTiempoSalida7.Value = CorreccionDecimal_EnCadena(Valor(14))
                    If Valor(15) = "0" Then
                        rbnOpenSalida7.Checked = True
                    Else
                        rbnCloseSalida7.Checked = True
                    End If
                    '------
                    nudTiempoSalida8.Value = CorreccionDecimal_EnCadena(Valor(16))
                    If Valor(17) = "0" Then
                        rbnOpenSalida8.Checked = True
                    Else
                        rbnCloseSalida8.Checked = True
                    End If
                    '------
                    nudTiempoSalida9.Value = CorreccionDecimal_EnCadena(Valor(18))
                    If Valor(19) = "0" Then
                        rbnOpenSalida9.Checked = True
                    Else
                        rbnCloseSalida9.Checked = True
                    End If
                    '-----
                    nudTiempoSalida10.Value = CorreccionDecimal_EnCadena(Valor(20))
                    If Valor(21) = "0" Then
                        rbnOpenSalida10.Checked = True
                    Else
                        rbnCloseSalida10.Checked = True
                    End If
                    '-----
                    nudTiempoSalida11.Value = CorreccionDecimal_EnCadena(Valor(22))
                    If Valor(23) = "0" Then
                        rbnOpenSalida11.Checked = True
                    Else
                        rbnCloseSalida11.Checked = True
                    End If

                    nudTiempoSalida12.Value = CorreccionDecimal_EnCadena(Valor(24))
                    If Valor(25) = "0" Then
                        rbnOpenSalida12.Checked = True
                    Else
                        rbnCloseSalida12.Checked = True
                    End If

                    nudTiempoSalida13.Value = CorreccionDecimal_EnCadena(Valor(26))
                    If Valor(27) = "0" Then
                        rbnOpenSalida13.Checked = True
                    Else
                        rbnCloseSalida13.Checked = True
                    End If

                    nudTiempoSalida14.Value = CorreccionDecimal_EnCadena(Valor(28))
                    If Valor(29) = "0" Then
                        rbnOpenSalida14.Checked = True
                    Else
                        rbnCloseSalida14.Checked = True
                    End If

                    nudTiempoSalida15.Value = CorreccionDecimal_EnCadena(Valor(30))
                    If Valor(31) = "0" Then
                        rbnOpenSalida15.Checked = True
                    Else
                        rbnCloseSalida15.Checked = True
                    End If

                    nudTiempoSalida16.Value = CorreccionDecimal_EnCadena(Valor(32))
                    If Valor(33) = "0" Then
                        rbnOpenSalida16.Checked = True
                    Else
                        rbnCloseSalida16.Checked = True
                    End If

                    nudTiempoSalida17.Value = CorreccionDecimal_EnCadena(Valor(34))
                    If Valor(35) = "0" Then
                        rbnOpenSalida17.Checked = True
                    Else
                        rbnCloseSalida17.Checked = True
                    End If

                ' Each analog channel uses four consecutive fields: maximum threshold, minimum
                ' threshold, factor and offset. Channel blocks follow the order of the assignments
                ' below, starting at field 2. For example, the fifth voltage channel starts at
                ' 4*4+2 = 18, and the last block, for battery voltage, covers fields 62 to 65.
                ' This frame needs at least 66 fields.
                Case 2
                    ' Each value is checked only against its own control's Minimum and Maximum.
                    ' Nothing here compares the maximum threshold with the minimum, so a frame
                    ' whose maximum is below its minimum is shown as received.
                    nudUmbralMaxV1.Value = CorreccionDecimal_EnCadena(Valor(2))
                    nudUmbralMinV1.Value = CorreccionDecimal_EnCadena(Valor(3))
                    nudFactorV1.Value = CorreccionDecimal_EnCadena(Valor(4))
                    nudOffsetV1.Value = CorreccionDecimal_EnCadena(Valor(5))
                    '----------
                    nudUmbralMaxV2.Value = CorreccionDecimal_EnCadena(Valor(6))
                    nudUmbralMinV2.Value = CorreccionDecimal_EnCadena(Valor(7))
                    nudFactorV2.Value = CorreccionDecimal_EnCadena(Valor(8))
                    nudOffsetV2.Value = CorreccionDecimal_EnCadena(Valor(9))
                    '----------------
                    nudUmbralMaxV3.Value = CorreccionDecimal_EnCadena(Valor(10))
                    nudUmbralMinV3.Value = CorreccionDecimal_EnCadena(Valor(11))
                    nudFactorV3.Value = CorreccionDecimal_EnCadena(Valor(12))
                    nudOffsetV3.Value = CorreccionDecimal_EnCadena(Valor(13))
                    '--------------
                    nudUmbralMaxV4.Value = CorreccionDecimal_EnCadena(Valor(14))
                    nudUmbralMinV4.Value = CorreccionDecimal_EnCadena(Valor(15))
                    nudFactorV4.Value = CorreccionDecimal_EnCadena(Valor(16))
                    nudOffsetV4.Value = CorreccionDecimal_EnCadena(Valor(17))
                    '--------------
                    nudUmbralMaxV5.Value = CorreccionDecimal_EnCadena(Valor(18))
                    nudUmbralMinV5.Value = CorreccionDecimal_EnCadena(Valor(19))
                    nudFactorV5.Value = CorreccionDecimal_EnCadena(Valor(20))
                    nudOffsetV5.Value = CorreccionDecimal_EnCadena(Valor(21))
                    '---------
                    nudUmbralMaxV6.Value = CorreccionDecimal_EnCadena(Valor(22))
                    nudUmbralMinV6.Value = CorreccionDecimal_EnCadena(Valor(23))
                    nudFactorV6.Value = CorreccionDecimal_EnCadena(Valor(24))
                    nudOffsetV6.Value = CorreccionDecimal_EnCadena(Valor(25))
                    '------
                    nudUmbralMaxV7.Value = CorreccionDecimal_EnCadena(Valor(26))
                    nudUmbralMinV7.Value = CorreccionDecimal_EnCadena(Valor(27))
                    nudFactorV7.Value = CorreccionDecimal_EnCadena(Valor(28))
                    nudOffsetV7.Value = CorreccionDecimal_EnCadena(Valor(29))
                    '----
                    nudUmbralMaxV8.Value = CorreccionDecimal_EnCadena(Valor(30))
                    nudUmbralMinV8.Value = CorreccionDecimal_EnCadena(Valor(31))
                    nudFactorV8.Value = CorreccionDecimal_EnCadena(Valor(32))
                    nudOffsetV8.Value = CorreccionDecimal_EnCadena(Valor(33))
                    '---
                    nudUmbralMaxI1.Value = CorreccionDecimal_EnCadena(Valor(34))
                    nudUmbralMinI1.Value = CorreccionDecimal_EnCadena(Valor(35))
                    nudFactorI1.Value = CorreccionDecimal_EnCadena(Valor(36))
                    nudOffsetI1.Value = CorreccionDecimal_EnCadena(Valor(37))
                    '-----
                    nudUmbralMaxI2.Value = CorreccionDecimal_EnCadena(Valor(38))
                    nudUmbralMinI2.Value = CorreccionDecimal_EnCadena(Valor(39))
                    nudFactorI2.Value = CorreccionDecimal_EnCadena(Valor(40))
                    nudOffsetI2.Value = CorreccionDecimal_EnCadena(Valor(41))
                    '-----
                    nudUmbralMaxI3.Value = CorreccionDecimal_EnCadena(Valor(42))
                    nudUmbralMinI3.Value = CorreccionDecimal_EnCadena(Valor(43))
                    nudFactorI3.Value = CorreccionDecimal_EnCadena(Valor(44))
                    nudOffsetI3.Value = CorreccionDecimal_EnCadena(Valor(45))
                    '-----
                    nudUmbralMaxI5.Value = CorreccionDecimal_EnCadena(Valor(46))
                    nudUmbralMinI5.Value = CorreccionDecimal_EnCadena(Valor(47))
                    nudFactorI5.Value = CorreccionDecimal_EnCadena(Valor(48))
                    nudOffsetI5.Value = CorreccionDecimal_EnCadena(Valor(49))
                    '------
                    nudUmbralMaxI6.Value = CorreccionDecimal_EnCadena(Valor(50))
                    nudUmbralMinI6.Value = CorreccionDecimal_EnCadena(Valor(51))
                    nudFactorI6.Value = CorreccionDecimal_EnCadena(Valor(52))
                    nudOffsetI6.Value = CorreccionDecimal_EnCadena(Valor(53))
                    '------
                    nudUmbralMaxI7.Value = CorreccionDecimal_EnCadena(Valor(54))
                    nudUmbralMinI7.Value = CorreccionDecimal_EnCadena(Valor(55))
                    nudFactorI7.Value = CorreccionDecimal_EnCadena(Valor(56))
                    nudOffsetI7.Value = CorreccionDecimal_EnCadena(Valor(57))
                    '---
                    nudUmbralMaxI8.Value = CorreccionDecimal_EnCadena(Valor(58))
                    nudUmbralMinI8.Value = CorreccionDecimal_EnCadena(Valor(59))
                    nudFactorI8.Value = CorreccionDecimal_EnCadena(Valor(60))
                    nudOffsetI8.Value = CorreccionDecimal_EnCadena(Valor(61))
                    '-----
                    nudUmbralMaxVBat.Value = CorreccionDecimal_EnCadena(Valor(62))
                    nudUmbralMinVbat.Value = CorreccionDecimal_EnCadena(Valor(63))
                    nudFactorVbat.Value = CorreccionDecimal_EnCadena(Valor(64))
                    nudOffsetVbat.Value = CorreccionDecimal_EnCadena(Valor(65))
            End Select
            ' Reached after any complete branch, and also for an index outside 0 to 2, so True
            ' does not prove that any control changed.
            Return True
        Catch ex As Exception
            ' The message box is modal and blocks until the user closes it, so the method returns
            ' False only after that. The text shows only the exception message, not which field or
            ' control caused it.
            MsgBox("Error: " & ex.Message, MsgBoxStyle.Critical, "Error")
            Return False
        End Try

    End Function


#End Region

#Region "Acciones en controles generales"
    ''' <summary>
    ''' Runs on every change of the combo's selection, including changes made from code, such as
    ''' filling or reselecting the list. Each change therefore opens and closes the port once.
    ''' </summary>
    Private Sub cmbPuertosCom_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbPuertosCom.SelectedIndexChanged

        Try
            ' The check always uses 38400 baud.
            ' A False result is reported to the user as the port being taken by another
            ' application. No other cause is told apart.
            If Not ConectarCom(38400) Then
                ' The title argument is an empty string, so the message box opens with a blank
                ' caption.
                MsgBox("The selected port is occupied by another application", MsgBoxStyle.Information, "")
            Else
                ' Closing right after a successful open keeps the check from holding the port, so
                ' a later connection made elsewhere can open it again.
                DesconectarCom()
            End If
        Catch ex As Exception

        End Try

    End Sub
#End Region

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes sure the base form's Dispose still runs, even if disposing the
        ' component container throws.
        Try
            ' disposing is True when Dispose is called from code and False when called from a
            ' finalizer. Managed components are released only in the first case. components stays
            ' Nothing when the designer created no components needing it, so the check avoids a
            ' NullReferenceException.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Passes the same flag on, so the base form releases its own handles and child
            ' controls using the same managed-or-finalizer rule.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
