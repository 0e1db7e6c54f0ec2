Public Class PortTests

    <Fact>
    Sub Port_list_refreshes_without_duplicates()
        Using f = Abrir(), u As New Unidad()
            For vez = 1 To 2
                ' OnLinkClicked is not public, so reflection raises the click; repeating it shows
                ' a second refresh adds no duplicate.
                f.lnkPuertos.GetType().GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.lnkPuertos, {New LinkLabelLinkClickedEventArgs(f.lnkPuertos.Links(0))})
                Assert.Single(f.cmbPuertosCom.Items.Cast(Of String).Where(Function(p) p = Unidad.Puerto))
            Next
        End Using
    End Sub

    <Fact>
    Sub Choosing_the_port_opens_and_frees_it()
        Using u As New Unidad(), f = Abrir()
            ' An empty caption list means choosing the port raised no message box.
            Assert.Empty(Avisos(Sub() f.cmbPuertosCom.SelectedItem = Unidad.Puerto))
            Assert.False(f.ComActivo.IsOpen)
            Using p As New IO.Ports.SerialPort(Unidad.Puerto)
                ' Opening the port here succeeds only if the window released it.
                p.Open()
            End Using
        End Using
    End Sub

    <Fact>
    Sub Choosing_a_port_that_is_gone_tells_the_user()
        Dim f As frmMain
        Using u As New Unidad()
            ' The window is built while the port exists, and disposing the unit then removes its
            ' link before the port is chosen.
            f = Abrir()
        End Using
        Using f
            Assert.Single(Avisos(Sub() f.cmbPuertosCom.SelectedItem = Unidad.Puerto))
        End Using
    End Sub

    <Fact>
    Sub Read_device_fills_the_three_tabs()
        Dim valores = Campos()
        ' The second unit leaves the first request unanswered, so it is asked again.
        For Each conectar In New Func(Of Unidad)() {Function() New Unidad(Tramas(valores)), Function() New Unidad({"", Respuesta(valores(0)), Respuesta(valores(1)), Respuesta(valores(2))}, True)}
            Using u = conectar(), f = Abrir()
                f.cmbPuertosCom.SelectedItem = Unidad.Puerto
                ' A successful read shows a single box whose caption is empty.
                Assert.Equal({""}, Avisos(Sub() f.btnLeer.PerformClick()))
                Assert.Equal(valores, Controles(f).Select(Function(b) b.Select(AddressOf Valor).ToArray()))
            End Using
        Next
    End Sub

    <Fact>
    Sub Write_device_leaves_the_screen_in_the_unit()
        Dim valores = Campos()
        Using u As New Unidad(), f = Abrir()
            f.cmbPuertosCom.SelectedItem = Unidad.Puerto
            Dim pantalla = Controles(f)
            For b = 0 To 2
                For i = 0 To pantalla(b).Length - 1
                    Poner(pantalla(b)(i), valores(b)(i))
                Next
            Next
            Assert.Equal({""}, Avisos(Sub() f.btnEscribir.PerformClick()))
            Assert.Equal(Tramas(valores), File.ReadAllLines(u.Archivo))
        End Using
    End Sub

    <Fact>
    Sub Read_failures_are_reported()
        Dim valores = Campos()
        ' Index 3 is the first input's nudRemaEntrada1 field, which Campos sets to 10.
        valores(0)(3) = "300"
        Using u As New Unidad(Tramas(valores)(0)), f = Abrir()
            f.cmbPuertosCom.SelectedItem = Unidad.Puerto
            Assert.Equal({"Error", "Error"}, Avisos(Sub() f.btnLeer.PerformClick()))
            Dim corta As Boolean = True
            Assert.Equal({"Error"}, Avisos(Sub() corta = f.Procesar_Lectura("$MMB,1,0", 0)))
            Assert.False(corta)
        End Using
        ' A reply whose checksum never matches is not taken.
        Using u As New Unidad(Enumerable.Repeat(Respuesta(Campos()(0)).Replace("$MMB,1,1,", "$MMB,1,2,"), 9).ToArray(), True), f = Abrir()
            f.cmbPuertosCom.SelectedItem = Unidad.Puerto
            Assert.Equal({"Error"}, Avisos(Sub() f.btnLeer.PerformClick()))
            ' The failed read leaves the first input's type at index 0.
            Assert.Equal("0", Valor(f.cmbTipoEntrada1))
        End Using
    End Sub

End Class
