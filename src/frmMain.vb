Imports System.Runtime.InteropServices
Imports System.IO.Ports
Imports Microsoft.VisualBasic.FileIO

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every control is Friend WithEvents. Friend lets other types in this assembly reach it, and
    ''' WithEvents is what lets a Handles clause bind to it. Renaming a control means updating every
    ''' Handles clause and every reference that uses the old name.
    ''' </summary>
    Friend WithEvents Panel32 As System.Windows.Forms.Panel
    Friend WithEvents lblMovimiento As System.Windows.Forms.Label
    Friend WithEvents picLogoTelsaRex As System.Windows.Forms.PictureBox
    Friend WithEvents btnCerrar2 As System.Windows.Forms.Button
    Friend WithEvents btnMinimizar2 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' SelectedIndex is -1 and SelectedItem is Nothing while no type is chosen, so anything that
    ''' turns the chosen type into a value must handle that case. Each of the sixteen inputs, N =
    ''' 1..16, has cmbTipoEntradaN, nudRemaEntradaN, nudTempoEntradaN and an
    ''' rbnOpenEntradaN/rbnCloseEntradaN pair.
    ''' </summary>
    Friend WithEvents cmbTipoEntrada1 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' NumericUpDown.Value is a Decimal and must lie within Minimum..Maximum. Assigning a value
    ''' read from the device that falls outside that range throws ArgumentOutOfRangeException
    ''' instead of clamping. DecimalPlaces only governs what is shown. The same rule holds for every
    ''' nud control on this form.
    ''' </summary>
    Friend WithEvents nudRemaEntrada1 As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' GroupBox and Label numbers do not follow channel numbers: GroupBox5 is declared with input 6
    ''' and GroupBox6 with input 2. Identify a channel only by the numeric suffix of its cmb, nud
    ''' and rbn controls.
    ''' </summary>
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Radio buttons exclude each other only among siblings of the same parent control. Each
    ''' Open/Close pair must share a container that holds no other pair, or choosing the polarity of
    ''' one channel clears another's. Both buttons of a pair can be unchecked at once if neither
    ''' starts with Checked set.
    ''' </summary>
    Friend WithEvents rbnCloseEntrada1 As System.Windows.Forms.RadioButton
    Friend WithEvents rbnOpenEntrada1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents nudTempoEntrada1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Each of the seventeen outputs, N = 1..17, has nudTiempoSalidaN and an
    ''' rbnOpenSalidaN/rbnCloseSalidaN pair, with no type or Rema control. Input delay controls are
    ''' spelled "Tempo" and output ones "Tiempo"; a name built for one side will not match the
    ''' other.
    ''' </summary>
    Friend WithEvents rbnCloseSalida1 As System.Windows.Forms.RadioButton
    Friend WithEvents rbnOpenSalida1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents nudTiempoSalida1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    ''' <summary>
    ''' The threshold Min/Max pairs cover V1 to V8, I1 to I3, I5 to I8 and Vbat. Each control bounds
    ''' only its own value, so the Min of a pair is not held below its Max by these controls.
    ''' </summary>
    Friend WithEvents nudUmbralMinV5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudUmbralMaxV5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents rbnCloseEntrada4 As System.Windows.Forms.RadioButton
    Friend WithEvents rbnOpenEntrada4 As System.Windows.Forms.RadioButton
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents nudTempoEntrada4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudRemaEntrada4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmbTipoEntrada4 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents rbnCloseEntrada6 As System.Windows.Forms.RadioButton
    Friend WithEvents rbnOpenEntrada6 As System.Windows.Forms.RadioButton
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents nudTempoEntrada6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudRemaEntrada6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmbTipoEntrada6 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents rbnCloseEntrada2 As System.Windows.Forms.RadioButton
    Friend WithEvents rbnOpenEntrada2 As System.Windows.Forms.RadioButton
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents nudTempoEntrada2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudRemaEntrada2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmbTipoEntrada2 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents rbnCloseEntrada5 As System.Windows.Forms.RadioButton
    Friend WithEvents rbnOpenEntrada5 As System.Windows.Forms.RadioButton
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents nudTempoEntrada5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudRemaEntrada5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmbTipoEntrada5 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents rbnCloseEntrada3 As System.Windows.Forms.RadioButton
    Friend WithEvents rbnOpenEntrada3 As System.Windows.Forms.RadioButton
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents nudTempoEntrada3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudRemaEntrada3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmbTipoEntrada3 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Win32 ReleaseCapture, bound to the user32 export of that name. It releases the mouse capture
    ''' from a window in the current thread. The empty body only satisfies the Sub syntax: with
    ''' DllImport the runtime calls the native export and the body never runs. Because this is
    ''' declared as a Sub, the success flag the native function returns is discarded.
    ''' </summary>
    <System.Runtime.InteropServices.DllImport("user32.DLL", EntryPoint:="ReleaseCapture")> Private Shared Sub ReleaseCapture()

    End Sub

    ''' <summary>
    ''' Win32 SendMessage, bound to the user32 export of that name. The call is synchronous: it
    ''' returns only after the target window's procedure has handled the message. Because this is
    ''' declared as a Sub, the result that procedure returns is discarded. The body is empty for the
    ''' same reason as ReleaseCapture's and never runs.
    ''' </summary>
    <System.Runtime.InteropServices.DllImport("user32.DLL", EntryPoint:="SendMessage")> Private Shared Sub SendMessage(ByVal hWnd As IntPtr, ByVal wMsg As Integer, ByVal wParam As Integer, ByVal lParam As Integer)

    End Sub

End Class
