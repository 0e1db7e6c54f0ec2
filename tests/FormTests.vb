Public Class FormTests

    <Fact>
    Sub Start_opens_the_whole_window()
        Using u As New Unidad(), f = Abrir()
            Assert.Contains(Unidad.Puerto, f.cmbPuertosCom.Items.Cast(Of String))
            Assert.Equal("OFFSHORE", f.lblMovimiento.Text)
            Assert.Equal(FormBorderStyle.None, f.FormBorderStyle)
            Assert.NotNull(f.Icon)
            Dim paginas = f.TabControl1.TabPages.Cast(Of TabPage)()
            Assert.Equal({"INPUTS", "OUTPUTS", "ANALOG INPUTS"}, paginas.Select(Function(p) p.Text.Trim()))
            ' Sixteen inputs, seventeen outputs and sixteen analog channels, the same counts that
            ' Controles walks.
            Assert.Equal({16, 17, 16}, paginas.Select(Function(p) p.Controls.OfType(Of GroupBox).Count()))
            Assert.All(Controles(f)(0).OfType(Of ComboBox), Sub(c) Assert.Equal("Disabled", c.Text))
        End Using
    End Sub

    <Fact>
    Sub Minimize_button_minimizes_the_window()
        Using f = Abrir()
            f.btnMinimizar2.PerformClick()
            Dim limite = Now.AddSeconds(2)
            ' Pumps messages for up to two seconds so the minimize request can take effect before
            ' the state is checked.
            While f.WindowState <> FormWindowState.Minimized AndAlso Now < limite
                Application.DoEvents()
            End While
            Assert.Equal(FormWindowState.Minimized, f.WindowState)
        End Using
    End Sub

    <Fact>
    Sub Dragging_the_title_bar_moves_the_window()
        Using f = Abrir()
            Dim antes = f.Location
            Dim p = f.lblMovimiento.PointToScreen(New Point(5, 5))
            ' Presses at 5,5 inside the title label, moves 100 right and 56 down, then releases,
            ' pausing half a second between steps.
            Dim xdotool = Process.Start("xdotool", String.Format("mousemove {0} {1} mousedown 1 sleep 0.5 mousemove {2} {3} sleep 0.5 mouseup 1 sleep 0.5", p.X, p.Y, p.X + 100, p.Y + 56))
            ' Pumps messages while xdotool runs, so the window sees each mouse event as it
            ' happens.
            While Not xdotool.HasExited
                Application.DoEvents()
            End While
            Assert.Equal(antes + New Size(100, 56), f.Location)
        End Using
    End Sub

    <Fact>
    Sub Close_button_ends_the_window()
        Dim f = Abrir()
        f.btnCerrar2.PerformClick()
        ' Clicking close disposes the window, so no Using is needed.
        Assert.True(f.IsDisposed)
    End Sub

End Class
