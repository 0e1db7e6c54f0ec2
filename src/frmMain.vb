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
    ''' <summary>
    ''' A Button raises Click for a mouse click, for Space or Enter while it has focus, and for
    ''' PerformClick. It does not raise Click while Enabled is False. A handler bound here through
    ''' Handles therefore runs in each of those cases, not only after a mouse click.
    ''' </summary>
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
    ''' <summary>
    ''' When the choice in a pair moves from one button to the other, CheckedChanged fires on both:
    ''' once for the button being cleared and once for the one being set. A handler bound to both
    ''' must read Checked instead of assuming the sender became checked. Setting Checked in code
    ''' raises the same two events.
    ''' </summary>
    Friend WithEvents rbnOpenEntrada1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    ''' <summary>
    ''' ValueChanged is raised when Value is assigned in code as well as by the user, but only when
    ''' the new value differs from the current one. Filling the form from received data therefore
    ''' runs any handler bound here for every value that changes, and for none that stay equal.
    ''' </summary>
    Friend WithEvents nudTempoEntrada1 As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' Setting Enabled to False on a GroupBox disables every child control it contains while
    ''' leaving each child's own Enabled property as it was. Enabling the group again restores
    ''' whatever state each child had before.
    ''' </summary>
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Each of the seventeen outputs, N = 1..17, has nudTiempoSalidaN and an
    ''' rbnOpenSalidaN/rbnCloseSalidaN pair, with no type or Rema control. Input delay controls are
    ''' spelled "Tempo" and output ones "Tiempo"; a name built for one side will not match the
    ''' other.
    ''' </summary>
    Friend WithEvents rbnCloseSalida1 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' A polarity taken from rbnOpenSalida1.Checked alone cannot tell Close from the state where
    ''' neither button is checked. With Open False and Close False, Open.Checked is False exactly as
    ''' when Close is chosen. Reading both buttons is the only way to detect the unset case.
    ''' </summary>
    Friend WithEvents rbnOpenSalida1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    ''' <summary>
    ''' Value is a Decimal, and CInt rounds halves to the nearest even number: 2.5 becomes 2 and 3.5
    ''' becomes 4. Math.Truncate gives 2 and 3, and Math.Round with MidpointRounding.AwayFromZero
    ''' gives 3 and 4. Which conversion is used changes the integer result for any value whose
    ''' fractional part is exactly .5.
    ''' </summary>
    Friend WithEvents nudTiempoSalida1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    ''' <summary>
    ''' The threshold Min/Max pairs cover V1 to V8, I1 to I3, I5 to I8 and Vbat. Each control bounds
    ''' only its own value, so the Min of a pair is not held below its Max by these controls.
    ''' </summary>
    Friend WithEvents nudUmbralMinV5 As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' Changing the range in code also adjusts the other bound and Value. Setting Maximum below
    ''' Minimum lowers Minimum to match, setting Minimum above Maximum raises Maximum, and Value is
    ''' pulled into the new range. For example, with Minimum 0, Maximum 10 and Value 8, setting
    ''' Maximum to 5 makes Value 5 and raises ValueChanged.
    ''' </summary>
    Friend WithEvents nudUmbralMaxV5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents rbnCloseEntrada4 As System.Windows.Forms.RadioButton
    Friend WithEvents rbnOpenEntrada4 As System.Windows.Forms.RadioButton
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    ''' <summary>
    ''' Increment sets only the step used by the arrow buttons and arrow keys. A typed value between
    ''' steps is accepted as long as it lies in range, so with Increment 5 the user can still enter
    ''' 7.
    ''' </summary>
    Friend WithEvents nudTempoEntrada4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudRemaEntrada4 As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' Unless DropDownStyle is DropDownList, the user can type into the box. Text then holds the
    ''' typed string while SelectedIndex stays -1, so only SelectedIndex or SelectedItem shows
    ''' whether an entry from the list was chosen.
    ''' </summary>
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
    ''' <summary>
    ''' SelectedIndexChanged is raised when the user picks an entry and also when code assigns
    ''' SelectedIndex, including an assignment of -1. Setting the type from received data, or
    ''' clearing the choice, therefore runs any handler bound to this event.
    ''' </summary>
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
    ''' From here on, GroupBox, RadioButton, Label and NumericUpDown appear without their namespace.
    ''' They are the same System.Windows.Forms types as the fully qualified declarations above, and
    ''' the two spellings can be mixed freely.
    ''' </summary>
    Friend WithEvents GroupBox9 As GroupBox
    Friend WithEvents rbnCloseSalida4 As RadioButton
    Friend WithEvents rbnOpenSalida4 As RadioButton
    Friend WithEvents Label22 As Label
    Friend WithEvents nudTiempoSalida4 As NumericUpDown
    Friend WithEvents GroupBox10 As GroupBox
    Friend WithEvents rbnCloseSalida7 As RadioButton
    Friend WithEvents rbnOpenSalida7 As RadioButton
    Friend WithEvents Label23 As Label
    Friend WithEvents nudTiempoSalida7 As NumericUpDown
    Friend WithEvents GroupBox11 As GroupBox
    Friend WithEvents rbnCloseSalida10 As RadioButton
    Friend WithEvents rbnOpenSalida10 As RadioButton
    Friend WithEvents Label24 As Label
    Friend WithEvents nudTiempoSalida10 As NumericUpDown
    Friend WithEvents GroupBox12 As GroupBox
    Friend WithEvents rbnCloseSalida3 As RadioButton
    Friend WithEvents rbnOpenSalida3 As RadioButton
    Friend WithEvents Label25 As Label
    Friend WithEvents nudTiempoSalida3 As NumericUpDown
    Friend WithEvents GroupBox13 As GroupBox
    Friend WithEvents rbnCloseSalida6 As RadioButton
    Friend WithEvents rbnOpenSalida6 As RadioButton
    Friend WithEvents Label26 As Label
    Friend WithEvents nudTiempoSalida6 As NumericUpDown
    Friend WithEvents GroupBox14 As GroupBox
    Friend WithEvents rbnCloseSalida2 As RadioButton
    Friend WithEvents rbnOpenSalida2 As RadioButton
    Friend WithEvents Label27 As Label
    Friend WithEvents nudTiempoSalida2 As NumericUpDown
    Friend WithEvents GroupBox15 As GroupBox
    Friend WithEvents rbnCloseSalida5 As RadioButton
    Friend WithEvents rbnOpenSalida5 As RadioButton
    Friend WithEvents Label28 As Label
    Friend WithEvents nudTiempoSalida5 As NumericUpDown
    Friend WithEvents GroupBox16 As GroupBox
    Friend WithEvents rbnCloseSalida8 As RadioButton
    Friend WithEvents rbnOpenSalida8 As RadioButton
    Friend WithEvents Label29 As Label
    Friend WithEvents nudTiempoSalida8 As NumericUpDown
    Friend WithEvents GroupBox17 As GroupBox
    Friend WithEvents rbnCloseSalida15 As RadioButton
    Friend WithEvents rbnOpenSalida15 As RadioButton
    Friend WithEvents Label30 As Label
    Friend WithEvents nudTiempoSalida15 As NumericUpDown
    Friend WithEvents GroupBox18 As GroupBox
    Friend WithEvents rbnCloseSalida9 As RadioButton
    Friend WithEvents rbnOpenSalida9 As RadioButton
    Friend WithEvents Label31 As Label
    Friend WithEvents nudTiempoSalida9 As NumericUpDown
    Friend WithEvents GroupBox19 As GroupBox
    Friend WithEvents rbnCloseSalida16 As RadioButton
    Friend WithEvents rbnOpenSalida16 As RadioButton
    Friend WithEvents Label32 As Label
    Friend WithEvents nudTiempoSalida16 As NumericUpDown
    Friend WithEvents GroupBox20 As GroupBox
    Friend WithEvents Label33 As Label
    Friend WithEvents Label34 As Label
    Friend WithEvents nudUmbralMinV1 As NumericUpDown
    Friend WithEvents nudUmbralMaxV1 As NumericUpDown
    Friend WithEvents GroupBox21 As GroupBox
    Friend WithEvents Label35 As Label
    Friend WithEvents Label36 As Label
    Friend WithEvents nudUmbralMinV8 As NumericUpDown
    Friend WithEvents nudUmbralMaxV8 As NumericUpDown
    Friend WithEvents GroupBox22 As GroupBox
    Friend WithEvents Label37 As Label
    Friend WithEvents Label38 As Label
    Friend WithEvents nudUmbralMinI6 As NumericUpDown
    Friend WithEvents nudUmbralMaxI6 As NumericUpDown
    Friend WithEvents GroupBox23 As GroupBox
    Friend WithEvents Label39 As Label
    Friend WithEvents Label40 As Label
    Friend WithEvents nudUmbralMinVbat As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' Visual Basic identifiers ignore case, so nudUmbralMaxVBat and a reference spelled
    ''' nudUmbralMaxVbat name the same field. Lookups through a ControlCollection by key, such as
    ''' Controls.Find, also compare names without regard to case.
    ''' </summary>
    Friend WithEvents nudUmbralMaxVBat As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox24 As System.Windows.Forms.GroupBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents nudUmbralMinI5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudUmbralMaxI5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox25 As System.Windows.Forms.GroupBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents nudUmbralMinV6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudUmbralMaxV6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox26 As System.Windows.Forms.GroupBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents nudUmbralMinI1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudUmbralMaxI1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox27 As System.Windows.Forms.GroupBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents nudUmbralMinI7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudUmbralMaxI7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox28 As System.Windows.Forms.GroupBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents nudUmbralMinI8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudUmbralMaxI8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox29 As System.Windows.Forms.GroupBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents nudUmbralMinV7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudUmbralMaxV7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox30 As System.Windows.Forms.GroupBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents nudUmbralMinV2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudUmbralMaxV2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox31 As System.Windows.Forms.GroupBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents nudUmbralMinV3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudUmbralMaxV3 As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' The order of the tabs comes from the order of TabControl1.TabPages, not from the numbers in
    ''' the page names. Controls on a page that has not yet been shown can still have Value, Checked
    ''' and SelectedIndex read and set from code.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Click handlers run on the UI thread. A handler that waits on ComActivo holds up painting and
    ''' input until it returns, so pbarEstado shows no intermediate values during that wait unless
    ''' the work runs off the UI thread.
    ''' </summary>
    Friend WithEvents btnLeer As System.Windows.Forms.Button
    Friend WithEvents btnEscribir As System.Windows.Forms.Button
    ''' <summary>
    ''' ComActivo.PortName can only be changed while the port is closed; assigning it while open
    ''' throws InvalidOperationException. Assigning Nothing, which SelectedItem returns when no
    ''' entry is chosen, throws ArgumentNullException.
    ''' </summary>
    Friend WithEvents cmbPuertosCom As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' LinkClicked is raised only for a click on the link area of the label, while Click is raised
    ''' for a click anywhere on it. LinkVisited is not set automatically when the link is followed.
    ''' </summary>
    Friend WithEvents lnkPuertos As System.Windows.Forms.LinkLabel
    ''' <summary>
    ''' DataReceived, ErrorReceived and PinChanged are raised on a secondary thread, so a handler
    ''' bound here must go through Invoke or BeginInvoke before touching any control on this form.
    ''' One DataReceived event may cover several bytes, and one message may arrive across several
    ''' events. Open throws UnauthorizedAccessException when another process already holds the port.
    ''' With the default ReadTimeout of InfiniteTimeout, a Read blocks until data arrives.
    ''' </summary>
    Friend WithEvents ComActivo As System.IO.Ports.SerialPort
    ''' <summary>
    ''' Value must lie within Minimum..Maximum; an assignment outside that range throws
    ''' ArgumentOutOfRangeException rather than clamping. PerformStep stops at Maximum instead, so
    ''' with Maximum 100 and Step 30, four calls give 30, 60, 90 and 100. Marquee style ignores
    ''' Value altogether.
    ''' </summary>
    Friend WithEvents pbarEstado As System.Windows.Forms.ProgressBar
    Friend WithEvents GroupBox41 As System.Windows.Forms.GroupBox
    Friend WithEvents rbnCloseEntrada16 As System.Windows.Forms.RadioButton
    Friend WithEvents rbnOpenEntrada16 As System.Windows.Forms.RadioButton
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents nudTempoEntrada16 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudRemaEntrada16 As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmbTipoEntrada16 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox37 As System.Windows.Forms.GroupBox
    Friend WithEvents rbnCloseEntrada12 As System.Windows.Forms.RadioButton
    Friend WithEvents rbnOpenEntrada12 As System.Windows.Forms.RadioButton
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents nudTempoEntrada12 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudRemaEntrada12 As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmbTipoEntrada12 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox33 As System.Windows.Forms.GroupBox
    Friend WithEvents rbnCloseEntrada8 As System.Windows.Forms.RadioButton
    Friend WithEvents rbnOpenEntrada8 As System.Windows.Forms.RadioButton
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents nudTempoEntrada8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudRemaEntrada8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmbTipoEntrada8 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox40 As System.Windows.Forms.GroupBox
    Friend WithEvents rbnCloseEntrada13 As System.Windows.Forms.RadioButton
    Friend WithEvents rbnOpenEntrada13 As System.Windows.Forms.RadioButton
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents nudTempoEntrada13 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudRemaEntrada13 As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmbTipoEntrada13 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox36 As System.Windows.Forms.GroupBox
    Friend WithEvents rbnCloseEntrada9 As System.Windows.Forms.RadioButton
    Friend WithEvents rbnOpenEntrada9 As System.Windows.Forms.RadioButton
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents nudTempoEntrada9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudRemaEntrada9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmbTipoEntrada9 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox39 As System.Windows.Forms.GroupBox
    Friend WithEvents rbnCloseEntrada14 As System.Windows.Forms.RadioButton
    Friend WithEvents rbnOpenEntrada14 As System.Windows.Forms.RadioButton
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents nudTempoEntrada14 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudRemaEntrada14 As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmbTipoEntrada14 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox35 As System.Windows.Forms.GroupBox
    Friend WithEvents rbnCloseEntrada10 As System.Windows.Forms.RadioButton
    Friend WithEvents rbnOpenEntrada10 As System.Windows.Forms.RadioButton
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents nudTempoEntrada10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudRemaEntrada10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmbTipoEntrada10 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox38 As System.Windows.Forms.GroupBox
    Friend WithEvents rbnCloseEntrada15 As System.Windows.Forms.RadioButton
    Friend WithEvents rbnOpenEntrada15 As System.Windows.Forms.RadioButton
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents nudTempoEntrada15 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudRemaEntrada15 As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmbTipoEntrada15 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox34 As System.Windows.Forms.GroupBox
    Friend WithEvents rbnCloseEntrada11 As System.Windows.Forms.RadioButton
    Friend WithEvents rbnOpenEntrada11 As System.Windows.Forms.RadioButton
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents nudTempoEntrada11 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudRemaEntrada11 As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmbTipoEntrada11 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox32 As System.Windows.Forms.GroupBox
    Friend WithEvents rbnCloseEntrada7 As System.Windows.Forms.RadioButton
    Friend WithEvents rbnOpenEntrada7 As System.Windows.Forms.RadioButton
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents nudTempoEntrada7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudRemaEntrada7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmbTipoEntrada7 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Output 17 has no input with the same number. A loop For N = 1 To 16 that builds names such
    ''' as "nudTiempoSalida" &amp; N for both sides reaches nudTiempoSalida16 last, so output 17
    ''' needs its own step or a separate bound of 17.
    ''' </summary>
    Friend WithEvents GroupBox47 As System.Windows.Forms.GroupBox
    Friend WithEvents rbnCloseSalida17 As System.Windows.Forms.RadioButton
    Friend WithEvents rbnOpenSalida17 As System.Windows.Forms.RadioButton
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents nudTiempoSalida17 As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox43 As System.Windows.Forms.GroupBox
    Friend WithEvents rbnCloseSalida11 As System.Windows.Forms.RadioButton
    Friend WithEvents rbnOpenSalida11 As System.Windows.Forms.RadioButton
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents nudTiempoSalida11 As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox46 As System.Windows.Forms.GroupBox
    Friend WithEvents rbnCloseSalida13 As System.Windows.Forms.RadioButton
    Friend WithEvents rbnOpenSalida13 As System.Windows.Forms.RadioButton
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents nudTiempoSalida13 As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox44 As System.Windows.Forms.GroupBox
    Friend WithEvents rbnCloseSalida14 As System.Windows.Forms.RadioButton
    Friend WithEvents rbnOpenSalida14 As System.Windows.Forms.RadioButton
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents nudTiempoSalida14 As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox42 As System.Windows.Forms.GroupBox
    Friend WithEvents rbnCloseSalida12 As System.Windows.Forms.RadioButton
    Friend WithEvents rbnOpenSalida12 As System.Windows.Forms.RadioButton
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents nudTiempoSalida12 As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox45 As System.Windows.Forms.GroupBox
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents nudUmbralMinV4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudUmbralMaxV4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox49 As System.Windows.Forms.GroupBox
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents nudUmbralMinI3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudUmbralMaxI3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox48 As System.Windows.Forms.GroupBox
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents nudUmbralMinI2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudUmbralMaxI2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label98 As System.Windows.Forms.Label
    ''' <summary>
    ''' Fifteen labels sit among the sixteen Offset/Factor pairs, so a label's position in this list
    ''' does not tie it to a channel. Offset and Factor are separate NumericUpDown controls with
    ''' their own ranges, and nothing here makes one depend on the other.
    ''' </summary>
    Friend WithEvents nudOffsetV1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudFactorV1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents nudOffsetV5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudFactorV5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents nudOffsetV8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudFactorV8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents nudOffsetI6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudFactorI6 As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' The Vbat pair is the only Offset/Factor pair declared with no label next to it. It sits
    ''' directly after the I6 pair, and Label121 follows it.
    ''' </summary>
    Friend WithEvents nudOffsetVbat As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudFactorVbat As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents nudOffsetI5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudFactorI5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents nudOffsetV6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudFactorV6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents nudOffsetI1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudFactorI1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents nudOffsetI7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudFactorI7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents nudOffsetI8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudFactorI8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents nudOffsetV7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudFactorV7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents nudOffsetV2 As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' Where these controls appear is decided by their Location, Size, Parent and TabIndex
    ''' properties. The order of these field declarations has no effect on layout, tab order or
    ''' drawing order.
    ''' </summary>
    Friend WithEvents nudFactorV2 As NumericUpDown
    Friend WithEvents Label103 As Label
    Friend WithEvents nudOffsetV3 As NumericUpDown
    Friend WithEvents nudFactorV3 As NumericUpDown
    Friend WithEvents Label105 As Label
    Friend WithEvents nudOffsetV4 As NumericUpDown
    Friend WithEvents nudFactorV4 As NumericUpDown
    Friend WithEvents Label119 As Label
    Friend WithEvents nudOffsetI3 As NumericUpDown
    Friend WithEvents nudFactorI3 As NumericUpDown
    Friend WithEvents Label117 As Label
    Friend WithEvents nudOffsetI2 As NumericUpDown
    ''' <summary>
    ''' Because each field is WithEvents, assigning a different control to it in code detaches the
    ''' Handles-bound handlers from the old control and attaches them to the new one. Assigning
    ''' Nothing leaves those handlers attached to no control.
    ''' </summary>
    Friend WithEvents nudFactorI2 As NumericUpDown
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

