' One window and one virtual port at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Friend Module Helpers

    ' The window as the program builds it, loaded.
    Function Abrir() As frmMain
        Dim f As New frmMain()
        f.Show()
        Return f
    End Function

    ' Runs accion while a timer closes every message box it opens; gives their captions.
    Function Avisos(accion As Action) As List(Of String)
        Dim titulos As New List(Of String)
        Using t As New Timer With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   For Each m As Form In Application.OpenForms.Cast(Of Form).Where(Function(x) x.Modal).ToArray()
                                       titulos.Add(m.Text)
                                       m.Close()
                                   Next
                               End Sub
            t.Start()
            accion()
        End Using
        Return titulos
    End Function

    Public ReadOnly Canales As String() = {"V1", "V2", "V3", "V4", "V5", "V6", "V7", "V8", "I1", "I2", "I3", "I5", "I6", "I7", "I8", "Vbat"}

    ' A distinct value for every field of the three blocks, in the protocol's order.
    Function Campos() As String()()
        Dim din = Enumerable.Range(1, 16).SelectMany(Function(n) {CStr(n Mod 3), CStr(n Mod 2), n & ".5", CStr(n * 10)})
        Dim dout = Enumerable.Range(1, 17).SelectMany(Function(n) {n & ".5", CStr(n Mod 2)})
        Dim analog = Enumerable.Range(1, 16).SelectMany(Function(k) {k & ".25", k & ".5", k & ".75", "-" & k & ".5"})
        Return {din.ToArray(), dout.ToArray(), analog.ToArray()}
    End Function

    ' The frames that carry them, as the program writes them.
    Function Tramas(valores As String()()) As String()
        Return {"$DIN," & String.Join(",", valores(0)), "$DOUT," & String.Join(",", valores(1)), "$ANALOG," & String.Join(",", valores(2))}
    End Function

    ' The controls that show those fields, in the same order; a contact is its N.O. button.
    Function Controles(f As frmMain) As Control()()
        Dim c = Function(nombre As String) f.Controls.Find(nombre, True).Single()
        Dim din = Enumerable.Range(1, 16).SelectMany(Function(n) {c("cmbTipoEntrada" & n), c("rbnOpenEntrada" & n), c("nudTempoEntrada" & n), c("nudRemaEntrada" & n)})
        Dim dout = Enumerable.Range(1, 17).SelectMany(Function(n) {c("nudTiempoSalida" & n), c("rbnOpenSalida" & n)})
        Dim analog = Canales.SelectMany(Function(k) {c("nudUmbralMax" & k), c("nudUmbralMin" & k), c("nudFactor" & k), c("nudOffset" & k)})
        Return {din.ToArray(), dout.ToArray(), analog.ToArray()}
    End Function

    ' The unit's reply to a query, carrying campos, with its checksum.
    Function Respuesta(campos As String()) As String
        Dim cuerpo = "$MMB,1," & String.Join(",", campos)
        Using f As New frmMain()
            Return cuerpo & f.Calcular_ChecksumNMEA(cuerpo)
        End Using
    End Function

    Function Valor(c As Control) As String
        If TypeOf c Is ComboBox Then Return CStr(CType(c, ComboBox).SelectedIndex)
        If TypeOf c Is RadioButton Then Return If(CType(c, RadioButton).Checked, "0", "1")
        Return CType(c, NumericUpDown).Value.ToString(CultureInfo.InvariantCulture)
    End Function

    Sub Poner(c As Control, v As String)
        If TypeOf c Is ComboBox Then
            CType(c, ComboBox).SelectedIndex = CInt(v)
        ElseIf TypeOf c Is RadioButton Then
            CType(If(v = "0", c, c.Parent.Controls(c.Name.Replace("Open", "Close"))), RadioButton).Checked = True
        Else
            CType(c, NumericUpDown).Value = Decimal.Parse(v, CultureInfo.InvariantCulture)
        End If
    End Sub

End Module

' The unit's stand-in on /dev/ttyS_COM1 (stubs/serial-port.sh), holding the given frames.
Friend Class Unidad
    Implements IDisposable

    Public Const Puerto As String = "/dev/ttyS_COM1"
    Public ReadOnly Archivo As String = Path.GetTempFileName()
    Private ReadOnly socat As Process

    Sub New(ParamArray tramas As String())
        Me.New(tramas, False)
    End Sub

    ' With contestar, the port's other end answers each frame it gets with the next of lineas, as
    ' it stands, in place of the stand-in; an empty line leaves its frame unanswered.
    Sub New(lineas As String(), contestar As Boolean)
        File.Delete(Archivo)
        If lineas.Length > 0 Then File.WriteAllLines(Archivo, lineas)
        Dim raiz = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../.."))
        Dim inicio As New ProcessStartInfo("bash", Path.Combine(raiz, "stubs/serial-port.sh") & " " & Archivo) With {.UseShellExecute = False}
        If contestar Then
            inicio = New ProcessStartInfo("socat", "pty,raw,echo=0,link=" & Puerto & " ""SYSTEM:eval $CONTESTAR""") With {.UseShellExecute = False}
            inicio.EnvironmentVariables("CONTESTAR") = "exec 3<" & Archivo & "; while read t; do read r <&3 && test ""$r"" && printf '%s\r\n' ""$r""; done"
        End If
        socat = Process.Start(inicio)
        Dim limite = Now.AddSeconds(10)
        While Not File.Exists(Puerto) AndAlso Now < limite
            Threading.Thread.Sleep(50)
        End While
    End Sub

    Sub Dispose() Implements IDisposable.Dispose
        socat.Kill()
        socat.WaitForExit()
        File.Delete(Puerto)
    End Sub

End Class
