' Handles the main window's frame and its serial link: dragging, minimizing and closing the form,
' listing ports, and opening and closing the shared port ComActivo. Load and the ports link both
' refill cmbPuertosCom from the machine's serial port names, and ConectarCom reads the choice from
' that combo, so a port must be listed and selected before connecting. Mi_Sleep gives ConectarCom
' a pause before its single retry without freezing the window. DesconectarCom drops pending data
' and closes the port.
Imports System.IO.Ports


Partial Public Class frmMain

    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' On a mouse press over the panel, label or logo, releases mouse capture and then sends a
    ''' message to this form's own handle.
    ''' </summary>
    Private Sub lblTitulo_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel32.MouseDown, lblMovimiento.MouseDown, picLogoTelsaRex.MouseDown
        ReleaseCapture()
        SendMessage(Me.Handle, &H112&, &HF012&, 0)
    End Sub

    Private Sub btnCerrar2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar2.Click
        Try
            Me.Dispose()
            Application.Exit()
        Catch ex As Exception
            Me.Dispose()
            Application.Exit()
        End Try
    End Sub

    Private Sub btnMinimizar2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMinimizar2.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub


    ''' <summary>
    ''' If any combo is empty, setting index 0 throws, and the catch skips every assignment after
    ''' it.
    ''' </summary>
    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            Call RellenarComboComs(cmbPuertosCom)
            cmbTipoEntrada1.SelectedIndex = 0
            cmbTipoEntrada2.SelectedIndex = 0
            cmbTipoEntrada3.SelectedIndex = 0

            cmbTipoEntrada4.SelectedIndex = 0
            cmbTipoEntrada5.SelectedIndex = 0
            cmbTipoEntrada6.SelectedIndex = 0
            cmbTipoEntrada7.SelectedIndex = 0
            cmbTipoEntrada8.SelectedIndex = 0
            cmbTipoEntrada9.SelectedIndex = 0

            cmbTipoEntrada10.SelectedIndex = 0
            cmbTipoEntrada11.SelectedIndex = 0
            cmbTipoEntrada12.SelectedIndex = 0
            cmbTipoEntrada13.SelectedIndex = 0
            cmbTipoEntrada14.SelectedIndex = 0
            cmbTipoEntrada15.SelectedIndex = 0
            cmbTipoEntrada16.SelectedIndex = 0

        Catch ex As Exception
            MsgBox(Err.Description, MsgBoxStyle.Critical)
        End Try
    End Sub


    ''' <summary>
    ''' Clears the list before adding, so repeated refreshes never duplicate entries.
    ''' </summary>
    Public Sub RellenarComboComs(ByRef combcoms As System.Windows.Forms.ComboBox)
        Try
            combcoms.Items.Clear()
            For Each sPort As String In My.Computer.Ports.SerialPortNames
                combcoms.Items.Add(sPort)
            Next
        Catch ex As Exception
            MsgBox(Err.Description, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub lnkPuertos_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkPuertos.LinkClicked
        Call RellenarComboComs(cmbPuertosCom)
    End Sub

    ''' <summary>
    ''' Pumps messages until the deadline passes, so the UI keeps responding; a zero or negative
    ''' value returns at once.
    ''' </summary>
    Public Sub Mi_Sleep(ByVal MiliSegundosIn As Integer)
        Try
            Dim hora0 As Date = Now
            Dim hora1 As Date = hora0.AddMilliseconds(MiliSegundosIn)
            While Now < hora1
                Try : Application.DoEvents() : Catch ex As Exception : End Try
            End While
        Catch ex As Exception
        End Try
    End Sub

    Public Function ConectarCom(Optional ByVal BaudrateIn As Integer = 38400) As Boolean
        Try
            ' An already open port returns True without applying new settings.
            If (ComActivo.IsOpen) Then Return True
            If InStr(cmbPuertosCom.Text, "COM") = 0 Then
                MsgBox("You must select a valid serial port", MsgBoxStyle.Exclamation)
                Return False
            End If
            ComActivo.WriteTimeout = 1000
            ComActivo.PortName = cmbPuertosCom.SelectedItem
            ComActivo.BaudRate = BaudrateIn
            ComActivo.DataBits = 8
            ComActivo.Handshake = Handshake.None
            ' If opening fails, waits one second and tries once more; a second failure reaches the
            ' outer catch and returns False.
            Try
                ComActivo.Open()
            Catch ex As Exception
                Mi_Sleep(1000)
                ComActivo.Open()
            End Try
            Return ComActivo.IsOpen
        Catch ex As Exception
            Return False
        End Try
    End Function


    Public Function DesconectarCom() As Boolean
        Try
            If Not ComActivo.IsOpen Then Return True
            ' Pending input and output are discarded, not sent, before closing.
            ComActivo.DiscardInBuffer()
            ComActivo.DiscardOutBuffer()
            ComActivo.Close()
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

End Class
