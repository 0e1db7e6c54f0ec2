Partial Class frmMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        InitializeComponentPart1()
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart1()
        Me.components = New System.ComponentModel.Container()
        Me.Panel32 = New System.Windows.Forms.Panel()
        Me.lblMovimiento = New System.Windows.Forms.Label()
        Me.picLogoTelsaRex = New System.Windows.Forms.PictureBox()
        Me.btnCerrar2 = New System.Windows.Forms.Button()
        Me.btnMinimizar2 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmbTipoEntrada1 = New System.Windows.Forms.ComboBox()
        Me.nudRemaEntrada1 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.rbnCloseEntrada1 = New System.Windows.Forms.RadioButton()
        Me.rbnOpenEntrada1 = New System.Windows.Forms.RadioButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.nudTempoEntrada1 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.rbnCloseSalida1 = New System.Windows.Forms.RadioButton()
        Me.rbnOpenSalida1 = New System.Windows.Forms.RadioButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.nudTiempoSalida1 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.nudUmbralMinV5 = New System.Windows.Forms.NumericUpDown()
        Me.nudUmbralMaxV5 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.rbnCloseEntrada4 = New System.Windows.Forms.RadioButton()
        Me.rbnOpenEntrada4 = New System.Windows.Forms.RadioButton()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.nudTempoEntrada4 = New System.Windows.Forms.NumericUpDown()
        Me.nudRemaEntrada4 = New System.Windows.Forms.NumericUpDown()
        Me.cmbTipoEntrada4 = New System.Windows.Forms.ComboBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.rbnCloseEntrada6 = New System.Windows.Forms.RadioButton()
        Me.rbnOpenEntrada6 = New System.Windows.Forms.RadioButton()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.nudTempoEntrada6 = New System.Windows.Forms.NumericUpDown()
        Me.nudRemaEntrada6 = New System.Windows.Forms.NumericUpDown()
        Me.cmbTipoEntrada6 = New System.Windows.Forms.ComboBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.rbnCloseEntrada2 = New System.Windows.Forms.RadioButton()
        Me.rbnOpenEntrada2 = New System.Windows.Forms.RadioButton()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.nudTempoEntrada2 = New System.Windows.Forms.NumericUpDown()
        Me.nudRemaEntrada2 = New System.Windows.Forms.NumericUpDown()
        Me.cmbTipoEntrada2 = New System.Windows.Forms.ComboBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.rbnCloseEntrada5 = New System.Windows.Forms.RadioButton()
        Me.rbnOpenEntrada5 = New System.Windows.Forms.RadioButton()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.nudTempoEntrada5 = New System.Windows.Forms.NumericUpDown()
        Me.nudRemaEntrada5 = New System.Windows.Forms.NumericUpDown()
        Me.cmbTipoEntrada5 = New System.Windows.Forms.ComboBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.rbnCloseEntrada3 = New System.Windows.Forms.RadioButton()
        Me.rbnOpenEntrada3 = New System.Windows.Forms.RadioButton()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.nudTempoEntrada3 = New System.Windows.Forms.NumericUpDown()
        Me.nudRemaEntrada3 = New System.Windows.Forms.NumericUpDown()
        Me.cmbTipoEntrada3 = New System.Windows.Forms.ComboBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.rbnCloseSalida4 = New System.Windows.Forms.RadioButton()
        Me.rbnOpenSalida4 = New System.Windows.Forms.RadioButton()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.nudTiempoSalida4 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.rbnCloseSalida7 = New System.Windows.Forms.RadioButton()
        Me.rbnOpenSalida7 = New System.Windows.Forms.RadioButton()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.nudTiempoSalida7 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.rbnCloseSalida10 = New System.Windows.Forms.RadioButton()
        Me.rbnOpenSalida10 = New System.Windows.Forms.RadioButton()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.nudTiempoSalida10 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.rbnCloseSalida3 = New System.Windows.Forms.RadioButton()
        Me.rbnOpenSalida3 = New System.Windows.Forms.RadioButton()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.nudTiempoSalida3 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.rbnCloseSalida6 = New System.Windows.Forms.RadioButton()
        Me.rbnOpenSalida6 = New System.Windows.Forms.RadioButton()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.nudTiempoSalida6 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.rbnCloseSalida2 = New System.Windows.Forms.RadioButton()
        Me.rbnOpenSalida2 = New System.Windows.Forms.RadioButton()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.nudTiempoSalida2 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.rbnCloseSalida5 = New System.Windows.Forms.RadioButton()
        Me.rbnOpenSalida5 = New System.Windows.Forms.RadioButton()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.nudTiempoSalida5 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.rbnCloseSalida8 = New System.Windows.Forms.RadioButton()
        Me.rbnOpenSalida8 = New System.Windows.Forms.RadioButton()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.nudTiempoSalida8 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.rbnCloseSalida15 = New System.Windows.Forms.RadioButton()
        Me.rbnOpenSalida15 = New System.Windows.Forms.RadioButton()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.nudTiempoSalida15 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.rbnCloseSalida9 = New System.Windows.Forms.RadioButton()
        Me.rbnOpenSalida9 = New System.Windows.Forms.RadioButton()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.nudTiempoSalida9 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.rbnCloseSalida16 = New System.Windows.Forms.RadioButton()
        Me.rbnOpenSalida16 = New System.Windows.Forms.RadioButton()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.nudTiempoSalida16 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox20 = New System.Windows.Forms.GroupBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.nudUmbralMinV1 = New System.Windows.Forms.NumericUpDown()
        Me.nudUmbralMaxV1 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox21 = New System.Windows.Forms.GroupBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.nudUmbralMinV8 = New System.Windows.Forms.NumericUpDown()
        Me.nudUmbralMaxV8 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox22 = New System.Windows.Forms.GroupBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.nudUmbralMinI6 = New System.Windows.Forms.NumericUpDown()
        Me.nudUmbralMaxI6 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox23 = New System.Windows.Forms.GroupBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.nudUmbralMinVbat = New System.Windows.Forms.NumericUpDown()
        Me.nudUmbralMaxVBat = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox24 = New System.Windows.Forms.GroupBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.nudUmbralMinI5 = New System.Windows.Forms.NumericUpDown()
        Me.nudUmbralMaxI5 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox25 = New System.Windows.Forms.GroupBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.nudUmbralMinV6 = New System.Windows.Forms.NumericUpDown()
        Me.nudUmbralMaxV6 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox26 = New System.Windows.Forms.GroupBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.nudUmbralMinI1 = New System.Windows.Forms.NumericUpDown()
        Me.nudUmbralMaxI1 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox27 = New System.Windows.Forms.GroupBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.nudUmbralMinI7 = New System.Windows.Forms.NumericUpDown()
        Me.nudUmbralMaxI7 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox28 = New System.Windows.Forms.GroupBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.nudUmbralMinI8 = New System.Windows.Forms.NumericUpDown()
        Me.nudUmbralMaxI8 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox29 = New System.Windows.Forms.GroupBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.nudUmbralMinV7 = New System.Windows.Forms.NumericUpDown()
        Me.nudUmbralMaxV7 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox30 = New System.Windows.Forms.GroupBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.nudUmbralMinV2 = New System.Windows.Forms.NumericUpDown()
        Me.nudUmbralMaxV2 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox31 = New System.Windows.Forms.GroupBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.nudUmbralMinV3 = New System.Windows.Forms.NumericUpDown()
        Me.nudUmbralMaxV3 = New System.Windows.Forms.NumericUpDown()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.btnLeer = New System.Windows.Forms.Button()
        Me.btnEscribir = New System.Windows.Forms.Button()
        Me.cmbPuertosCom = New System.Windows.Forms.ComboBox()
        Me.lnkPuertos = New System.Windows.Forms.LinkLabel()
        Me.ComActivo = New System.IO.Ports.SerialPort(Me.components)
        Me.pbarEstado = New System.Windows.Forms.ProgressBar()
        Me.GroupBox41 = New System.Windows.Forms.GroupBox()
        Me.rbnCloseEntrada16 = New System.Windows.Forms.RadioButton()
        Me.rbnOpenEntrada16 = New System.Windows.Forms.RadioButton()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.nudTempoEntrada16 = New System.Windows.Forms.NumericUpDown()
        Me.nudRemaEntrada16 = New System.Windows.Forms.NumericUpDown()
        Me.cmbTipoEntrada16 = New System.Windows.Forms.ComboBox()
        Me.GroupBox37 = New System.Windows.Forms.GroupBox()
        Me.rbnCloseEntrada12 = New System.Windows.Forms.RadioButton()
        Me.rbnOpenEntrada12 = New System.Windows.Forms.RadioButton()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.nudTempoEntrada12 = New System.Windows.Forms.NumericUpDown()
        Me.nudRemaEntrada12 = New System.Windows.Forms.NumericUpDown()
        Me.cmbTipoEntrada12 = New System.Windows.Forms.ComboBox()
        Me.GroupBox33 = New System.Windows.Forms.GroupBox()
        Me.rbnCloseEntrada8 = New System.Windows.Forms.RadioButton()
        Me.rbnOpenEntrada8 = New System.Windows.Forms.RadioButton()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.nudTempoEntrada8 = New System.Windows.Forms.NumericUpDown()
        Me.nudRemaEntrada8 = New System.Windows.Forms.NumericUpDown()
        Me.cmbTipoEntrada8 = New System.Windows.Forms.ComboBox()
        Me.GroupBox40 = New System.Windows.Forms.GroupBox()
        Me.rbnCloseEntrada13 = New System.Windows.Forms.RadioButton()
        Me.rbnOpenEntrada13 = New System.Windows.Forms.RadioButton()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.nudTempoEntrada13 = New System.Windows.Forms.NumericUpDown()
        Me.nudRemaEntrada13 = New System.Windows.Forms.NumericUpDown()
        Me.cmbTipoEntrada13 = New System.Windows.Forms.ComboBox()
        Me.GroupBox36 = New System.Windows.Forms.GroupBox()
        Me.rbnCloseEntrada9 = New System.Windows.Forms.RadioButton()
        Me.rbnOpenEntrada9 = New System.Windows.Forms.RadioButton()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.nudTempoEntrada9 = New System.Windows.Forms.NumericUpDown()
        Me.nudRemaEntrada9 = New System.Windows.Forms.NumericUpDown()
        Me.cmbTipoEntrada9 = New System.Windows.Forms.ComboBox()
        Me.GroupBox39 = New System.Windows.Forms.GroupBox()
        Me.rbnCloseEntrada14 = New System.Windows.Forms.RadioButton()
        Me.rbnOpenEntrada14 = New System.Windows.Forms.RadioButton()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.nudTempoEntrada14 = New System.Windows.Forms.NumericUpDown()
        Me.nudRemaEntrada14 = New System.Windows.Forms.NumericUpDown()
        Me.cmbTipoEntrada14 = New System.Windows.Forms.ComboBox()
        Me.GroupBox35 = New System.Windows.Forms.GroupBox()
        Me.rbnCloseEntrada10 = New System.Windows.Forms.RadioButton()
        Me.rbnOpenEntrada10 = New System.Windows.Forms.RadioButton()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.nudTempoEntrada10 = New System.Windows.Forms.NumericUpDown()
        Me.nudRemaEntrada10 = New System.Windows.Forms.NumericUpDown()
        Me.cmbTipoEntrada10 = New System.Windows.Forms.ComboBox()
        Me.GroupBox38 = New System.Windows.Forms.GroupBox()
        Me.rbnCloseEntrada15 = New System.Windows.Forms.RadioButton()
        Me.rbnOpenEntrada15 = New System.Windows.Forms.RadioButton()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.nudTempoEntrada15 = New System.Windows.Forms.NumericUpDown()
        Me.nudRemaEntrada15 = New System.Windows.Forms.NumericUpDown()
        Me.cmbTipoEntrada15 = New System.Windows.Forms.ComboBox()
        Me.GroupBox34 = New System.Windows.Forms.GroupBox()
        Me.rbnCloseEntrada11 = New System.Windows.Forms.RadioButton()
        Me.rbnOpenEntrada11 = New System.Windows.Forms.RadioButton()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.nudTempoEntrada11 = New System.Windows.Forms.NumericUpDown()
        Me.nudRemaEntrada11 = New System.Windows.Forms.NumericUpDown()
        Me.cmbTipoEntrada11 = New System.Windows.Forms.ComboBox()
        Me.GroupBox32 = New System.Windows.Forms.GroupBox()
        Me.rbnCloseEntrada7 = New System.Windows.Forms.RadioButton()
        Me.rbnOpenEntrada7 = New System.Windows.Forms.RadioButton()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.nudTempoEntrada7 = New System.Windows.Forms.NumericUpDown()
        Me.nudRemaEntrada7 = New System.Windows.Forms.NumericUpDown()
        Me.cmbTipoEntrada7 = New System.Windows.Forms.ComboBox()
        Me.GroupBox47 = New System.Windows.Forms.GroupBox()
        Me.rbnCloseSalida17 = New System.Windows.Forms.RadioButton()
        Me.rbnOpenSalida17 = New System.Windows.Forms.RadioButton()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.nudTiempoSalida17 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox43 = New System.Windows.Forms.GroupBox()
        Me.rbnCloseSalida11 = New System.Windows.Forms.RadioButton()
        Me.rbnOpenSalida11 = New System.Windows.Forms.RadioButton()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.nudTiempoSalida11 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox46 = New System.Windows.Forms.GroupBox()
        Me.rbnCloseSalida13 = New System.Windows.Forms.RadioButton()
        Me.rbnOpenSalida13 = New System.Windows.Forms.RadioButton()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.nudTiempoSalida13 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox44 = New System.Windows.Forms.GroupBox()
        Me.rbnCloseSalida14 = New System.Windows.Forms.RadioButton()
        Me.rbnOpenSalida14 = New System.Windows.Forms.RadioButton()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.nudTiempoSalida14 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox42 = New System.Windows.Forms.GroupBox()
        Me.rbnCloseSalida12 = New System.Windows.Forms.RadioButton()
        Me.rbnOpenSalida12 = New System.Windows.Forms.RadioButton()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.nudTiempoSalida12 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox45 = New System.Windows.Forms.GroupBox()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.nudUmbralMinV4 = New System.Windows.Forms.NumericUpDown()
        Me.nudUmbralMaxV4 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox49 = New System.Windows.Forms.GroupBox()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.nudUmbralMinI3 = New System.Windows.Forms.NumericUpDown()
        Me.nudUmbralMaxI3 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox48 = New System.Windows.Forms.GroupBox()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.nudUmbralMinI2 = New System.Windows.Forms.NumericUpDown()
        Me.nudUmbralMaxI2 = New System.Windows.Forms.NumericUpDown()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.nudOffsetV1 = New System.Windows.Forms.NumericUpDown()
        Me.nudFactorV1 = New System.Windows.Forms.NumericUpDown()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.nudOffsetV5 = New System.Windows.Forms.NumericUpDown()
        Me.nudFactorV5 = New System.Windows.Forms.NumericUpDown()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.nudOffsetV8 = New System.Windows.Forms.NumericUpDown()
        Me.nudFactorV8 = New System.Windows.Forms.NumericUpDown()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.nudOffsetI6 = New System.Windows.Forms.NumericUpDown()
        Me.nudFactorI6 = New System.Windows.Forms.NumericUpDown()
        Me.nudOffsetVbat = New System.Windows.Forms.NumericUpDown()
        Me.nudFactorVbat = New System.Windows.Forms.NumericUpDown()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.nudOffsetI5 = New System.Windows.Forms.NumericUpDown()
        Me.nudFactorI5 = New System.Windows.Forms.NumericUpDown()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.nudOffsetV6 = New System.Windows.Forms.NumericUpDown()
        Me.nudFactorV6 = New System.Windows.Forms.NumericUpDown()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.nudOffsetI1 = New System.Windows.Forms.NumericUpDown()
        Me.nudFactorI1 = New System.Windows.Forms.NumericUpDown()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.nudOffsetI7 = New System.Windows.Forms.NumericUpDown()
        Me.nudFactorI7 = New System.Windows.Forms.NumericUpDown()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.nudOffsetI8 = New System.Windows.Forms.NumericUpDown()
        Me.nudFactorI8 = New System.Windows.Forms.NumericUpDown()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.nudOffsetV7 = New System.Windows.Forms.NumericUpDown()
        Me.nudFactorV7 = New System.Windows.Forms.NumericUpDown()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.nudOffsetV2 = New System.Windows.Forms.NumericUpDown()
        Me.nudFactorV2 = New System.Windows.Forms.NumericUpDown()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.nudOffsetV3 = New System.Windows.Forms.NumericUpDown()
        Me.nudFactorV3 = New System.Windows.Forms.NumericUpDown()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.nudOffsetV4 = New System.Windows.Forms.NumericUpDown()
        Me.nudFactorV4 = New System.Windows.Forms.NumericUpDown()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.nudOffsetI3 = New System.Windows.Forms.NumericUpDown()
        Me.nudFactorI3 = New System.Windows.Forms.NumericUpDown()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.nudOffsetI2 = New System.Windows.Forms.NumericUpDown()
        Me.nudFactorI2 = New System.Windows.Forms.NumericUpDown()
        Me.Panel32.SuspendLayout()
        CType(Me.picLogoTelsaRex, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRemaEntrada1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.nudTempoEntrada1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.nudTiempoSalida1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.nudOffsetV5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudFactorV5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudUmbralMinV5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudUmbralMaxV5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.nudTempoEntrada4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRemaEntrada4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.nudTempoEntrada6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRemaEntrada6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.nudTempoEntrada2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRemaEntrada2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        CType(Me.nudTempoEntrada5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRemaEntrada5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        CType(Me.nudTempoEntrada3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRemaEntrada3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox9.SuspendLayout()
        CType(Me.nudTiempoSalida4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox10.SuspendLayout()
        CType(Me.nudTiempoSalida7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox11.SuspendLayout()
        CType(Me.nudTiempoSalida10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox12.SuspendLayout()
        CType(Me.nudTiempoSalida3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox13.SuspendLayout()
        CType(Me.nudTiempoSalida6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox14.SuspendLayout()
        CType(Me.nudTiempoSalida2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox15.SuspendLayout()
        CType(Me.nudTiempoSalida5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox16.SuspendLayout()
        CType(Me.nudTiempoSalida8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox17.SuspendLayout()
        CType(Me.nudTiempoSalida15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox18.SuspendLayout()
        CType(Me.nudTiempoSalida9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox19.SuspendLayout()
        CType(Me.nudTiempoSalida16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox20.SuspendLayout()
        CType(Me.nudOffsetV1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudFactorV1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudUmbralMinV1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudUmbralMaxV1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox21.SuspendLayout()
        CType(Me.nudOffsetV8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudFactorV8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudUmbralMinV8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudUmbralMaxV8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox22.SuspendLayout()
        CType(Me.nudOffsetI6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudFactorI6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudUmbralMinI6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudUmbralMaxI6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox23.SuspendLayout()
        CType(Me.nudOffsetVbat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudFactorVbat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudUmbralMinVbat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudUmbralMaxVBat, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox24.SuspendLayout()
        CType(Me.nudOffsetI5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudFactorI5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudUmbralMinI5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudUmbralMaxI5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox25.SuspendLayout()
        CType(Me.nudOffsetV6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudFactorV6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudUmbralMinV6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudUmbralMaxV6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox26.SuspendLayout()
        CType(Me.nudOffsetI1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudFactorI1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudUmbralMinI1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudUmbralMaxI1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox27.SuspendLayout()
        CType(Me.nudOffsetI7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudFactorI7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudUmbralMinI7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudUmbralMaxI7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox28.SuspendLayout()
        CType(Me.nudOffsetI8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudFactorI8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudUmbralMinI8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudUmbralMaxI8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox29.SuspendLayout()
        CType(Me.nudOffsetV7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudFactorV7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudUmbralMinV7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudUmbralMaxV7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox30.SuspendLayout()
        CType(Me.nudOffsetV2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudFactorV2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudUmbralMinV2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudUmbralMaxV2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox31.SuspendLayout()
        CType(Me.nudOffsetV3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudFactorV3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudUmbralMinV3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudUmbralMaxV3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox41.SuspendLayout()
        CType(Me.nudTempoEntrada16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRemaEntrada16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox37.SuspendLayout()
        CType(Me.nudTempoEntrada12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRemaEntrada12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox33.SuspendLayout()
        CType(Me.nudTempoEntrada8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRemaEntrada8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox40.SuspendLayout()
        CType(Me.nudTempoEntrada13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRemaEntrada13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox36.SuspendLayout()
        CType(Me.nudTempoEntrada9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRemaEntrada9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox39.SuspendLayout()
        CType(Me.nudTempoEntrada14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRemaEntrada14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox35.SuspendLayout()
        CType(Me.nudTempoEntrada10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRemaEntrada10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox38.SuspendLayout()
        CType(Me.nudTempoEntrada15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRemaEntrada15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox34.SuspendLayout()
        CType(Me.nudTempoEntrada11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRemaEntrada11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox32.SuspendLayout()
        CType(Me.nudTempoEntrada7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRemaEntrada7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox47.SuspendLayout()
        CType(Me.nudTiempoSalida17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox43.SuspendLayout()
        CType(Me.nudTiempoSalida11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox46.SuspendLayout()
        CType(Me.nudTiempoSalida13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox44.SuspendLayout()
        CType(Me.nudTiempoSalida14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox42.SuspendLayout()
        CType(Me.nudTiempoSalida12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox45.SuspendLayout()
        CType(Me.nudOffsetV4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudFactorV4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudUmbralMinV4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudUmbralMaxV4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox49.SuspendLayout()
        CType(Me.nudOffsetI3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudFactorI3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudUmbralMinI3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudUmbralMaxI3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox48.SuspendLayout()
        CType(Me.nudOffsetI2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudFactorI2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudUmbralMinI2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudUmbralMaxI2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel32
        '
        Me.Panel32.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.Panel32.Controls.Add(Me.lblMovimiento)
        Me.Panel32.Controls.Add(Me.picLogoTelsaRex)
        Me.Panel32.Controls.Add(Me.btnCerrar2)
        Me.Panel32.Controls.Add(Me.btnMinimizar2)
        Me.Panel32.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel32.Location = New System.Drawing.Point(0, 0)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(1061, 53)
        Me.Panel32.TabIndex = 27
        '
        'lblMovimiento
        '
        Me.lblMovimiento.Font = New System.Drawing.Font("Century Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMovimiento.ForeColor = System.Drawing.Color.White
        Me.lblMovimiento.Location = New System.Drawing.Point(59, 0)
        Me.lblMovimiento.Name = "lblMovimiento"
        Me.lblMovimiento.Size = New System.Drawing.Size(890, 53)
        Me.lblMovimiento.TabIndex = 0
        Me.lblMovimiento.Text = "OFFSHORE"
        Me.lblMovimiento.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'picLogoTelsaRex
        '
        Me.picLogoTelsaRex.Location = New System.Drawing.Point(10, 5)
        Me.picLogoTelsaRex.Name = "picLogoTelsaRex"
        Me.picLogoTelsaRex.Size = New System.Drawing.Size(43, 43)
        Me.picLogoTelsaRex.TabIndex = 1
        Me.picLogoTelsaRex.TabStop = False
        '
        'btnCerrar2
        '
        Me.btnCerrar2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCerrar2.ForeColor = System.Drawing.Color.White
        Me.btnCerrar2.Location = New System.Drawing.Point(1006, 8)
        Me.btnCerrar2.Name = "btnCerrar2"
        Me.btnCerrar2.Size = New System.Drawing.Size(45, 37)
        Me.btnCerrar2.TabIndex = 3
        Me.btnCerrar2.Text = "X"
        '
        'btnMinimizar2
        '
        Me.btnMinimizar2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMinimizar2.ForeColor = System.Drawing.Color.White
        Me.btnMinimizar2.Location = New System.Drawing.Point(955, 8)
        Me.btnMinimizar2.Name = "btnMinimizar2"
        Me.btnMinimizar2.Size = New System.Drawing.Size(45, 37)
        Me.btnMinimizar2.TabIndex = 2
        Me.btnMinimizar2.Text = "_"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rbnCloseEntrada1)
        Me.GroupBox1.Controls.Add(Me.rbnOpenEntrada1)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.nudTempoEntrada1)
        Me.GroupBox1.Controls.Add(Me.nudRemaEntrada1)
        Me.GroupBox1.Controls.Add(Me.cmbTipoEntrada1)
        Me.GroupBox1.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(14, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(240, 144)
        Me.GroupBox1.TabIndex = 21
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Input 1"
        '
        'rbnCloseEntrada1
        '
        Me.rbnCloseEntrada1.AutoSize = True
        Me.rbnCloseEntrada1.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnCloseEntrada1.Location = New System.Drawing.Point(136, 114)
        Me.rbnCloseEntrada1.Name = "rbnCloseEntrada1"
        Me.rbnCloseEntrada1.Size = New System.Drawing.Size(58, 24)
        Me.rbnCloseEntrada1.TabIndex = 21
        Me.rbnCloseEntrada1.Text = "N.C."
        Me.rbnCloseEntrada1.UseVisualStyleBackColor = True
        '
        'rbnOpenEntrada1
        '
        Me.rbnOpenEntrada1.AutoSize = True
        Me.rbnOpenEntrada1.Checked = True
        Me.rbnOpenEntrada1.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnOpenEntrada1.Location = New System.Drawing.Point(43, 114)
        Me.rbnOpenEntrada1.Name = "rbnOpenEntrada1"
        Me.rbnOpenEntrada1.Size = New System.Drawing.Size(59, 24)
        Me.rbnOpenEntrada1.TabIndex = 21
        Me.rbnOpenEntrada1.TabStop = True
        Me.rbnOpenEntrada1.Text = "N.O."
        Me.rbnOpenEntrada1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 56)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 20)
        Me.Label1.TabIndex = 18
        Me.Label1.Text = "Timing (s)"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(6, 85)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(138, 20)
        Me.Label2.TabIndex = 18
        Me.Label2.Text = "Remanence (min)"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(6, 25)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(42, 20)
        Me.Label3.TabIndex = 18
        Me.Label3.Text = "Type"
        '
        'nudTempoEntrada1
        '
        Me.nudTempoEntrada1.DecimalPlaces = 1
        Me.nudTempoEntrada1.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudTempoEntrada1.Location = New System.Drawing.Point(150, 53)
        Me.nudTempoEntrada1.Maximum = New Decimal(New Integer() {65535, 0, 0, 65536})
        Me.nudTempoEntrada1.Name = "nudTempoEntrada1"
        Me.nudTempoEntrada1.Size = New System.Drawing.Size(76, 26)
        Me.nudTempoEntrada1.TabIndex = 20
        '
        'nudRemaEntrada1
        '
        Me.nudRemaEntrada1.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudRemaEntrada1.Location = New System.Drawing.Point(150, 82)
        Me.nudRemaEntrada1.Maximum = New Decimal(New Integer() {256, 0, 0, 0})
        Me.nudRemaEntrada1.Name = "nudRemaEntrada1"
        Me.nudRemaEntrada1.Size = New System.Drawing.Size(76, 26)
        Me.nudRemaEntrada1.TabIndex = 20
        '
        'cmbTipoEntrada1
        '
        Me.cmbTipoEntrada1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTipoEntrada1.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTipoEntrada1.FormattingEnabled = True
        Me.cmbTipoEntrada1.Items.AddRange(New Object() {"Disabled", "Monostable", "Bistable"})
        Me.cmbTipoEntrada1.Location = New System.Drawing.Point(104, 21)
        Me.cmbTipoEntrada1.Name = "cmbTipoEntrada1"
        Me.cmbTipoEntrada1.Size = New System.Drawing.Size(122, 28)
        Me.cmbTipoEntrada1.TabIndex = 19
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.rbnCloseSalida1)
        Me.GroupBox2.Controls.Add(Me.rbnOpenSalida1)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.nudTiempoSalida1)
        Me.GroupBox2.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.GroupBox2.Location = New System.Drawing.Point(25, 33)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(240, 108)
        Me.GroupBox2.TabIndex = 21
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Output 1"
        '
        'rbnCloseSalida1
        '
        Me.rbnCloseSalida1.AutoSize = True
        Me.rbnCloseSalida1.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnCloseSalida1.Location = New System.Drawing.Point(128, 76)
        Me.rbnCloseSalida1.Name = "rbnCloseSalida1"
        Me.rbnCloseSalida1.Size = New System.Drawing.Size(58, 24)
        Me.rbnCloseSalida1.TabIndex = 21
        Me.rbnCloseSalida1.TabStop = True
        Me.rbnCloseSalida1.Text = "N.C."
        Me.rbnCloseSalida1.UseVisualStyleBackColor = True
        '
        'rbnOpenSalida1
        '
        Me.rbnOpenSalida1.AutoSize = True
        Me.rbnOpenSalida1.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnOpenSalida1.Location = New System.Drawing.Point(35, 76)
        Me.rbnOpenSalida1.Name = "rbnOpenSalida1"
        Me.rbnOpenSalida1.Size = New System.Drawing.Size(59, 24)
        Me.rbnOpenSalida1.TabIndex = 21
        Me.rbnOpenSalida1.TabStop = True
        Me.rbnOpenSalida1.Text = "N.O."
        Me.rbnOpenSalida1.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(6, 36)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(140, 20)
        Me.Label4.TabIndex = 18
        Me.Label4.Text = "Activation time (s)"
        '
        'nudTiempoSalida1
        '
        Me.nudTiempoSalida1.DecimalPlaces = 1
        Me.nudTiempoSalida1.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudTiempoSalida1.Location = New System.Drawing.Point(150, 33)
        Me.nudTiempoSalida1.Maximum = New Decimal(New Integer() {65535, 0, 0, 65536})
        Me.nudTiempoSalida1.Name = "nudTiempoSalida1"
        Me.nudTiempoSalida1.Size = New System.Drawing.Size(76, 26)
        Me.nudTiempoSalida1.TabIndex = 20
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.nudOffsetV5)
        Me.GroupBox3.Controls.Add(Me.nudFactorV5)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.nudUmbralMinV5)
        Me.GroupBox3.Controls.Add(Me.nudUmbralMaxV5)
        Me.GroupBox3.Controls.Add(Me.Label107)
        Me.GroupBox3.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.GroupBox3.Location = New System.Drawing.Point(14, 157)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(240, 144)
        Me.GroupBox3.TabIndex = 21
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Voltage V5"
        '
        'nudOffsetV5
        '
        Me.nudOffsetV5.DecimalPlaces = 2
        Me.nudOffsetV5.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudOffsetV5.Location = New System.Drawing.Point(174, 100)
        Me.nudOffsetV5.Maximum = New Decimal(New Integer() {1569325055, 23283064, 0, 131072})
        Me.nudOffsetV5.Minimum = New Decimal(New Integer() {1569325055, 23283064, 0, -2147352576})
        Me.nudOffsetV5.Name = "nudOffsetV5"
        Me.nudOffsetV5.Size = New System.Drawing.Size(60, 26)
        Me.nudOffsetV5.TabIndex = 23
        '
        'nudFactorV5
        '
        Me.nudFactorV5.DecimalPlaces = 2
        Me.nudFactorV5.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudFactorV5.Location = New System.Drawing.Point(99, 100)
        Me.nudFactorV5.Maximum = New Decimal(New Integer() {1569325055, 23283064, 0, 131072})
        Me.nudFactorV5.Name = "nudFactorV5"
        Me.nudFactorV5.Size = New System.Drawing.Size(60, 26)
        Me.nudFactorV5.TabIndex = 24
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(2, 71)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(132, 20)
        Me.Label5.TabIndex = 18
        Me.Label5.Text = "Disable alarm (V)"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(2, 39)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(129, 20)
        Me.Label6.TabIndex = 18
        Me.Label6.Text = "Enable alarm (V)"
        '
        'nudUmbralMinV5
        '
        Me.nudUmbralMinV5.DecimalPlaces = 2
        Me.nudUmbralMinV5.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudUmbralMinV5.Location = New System.Drawing.Point(174, 68)
        Me.nudUmbralMinV5.Maximum = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.nudUmbralMinV5.Name = "nudUmbralMinV5"
        Me.nudUmbralMinV5.Size = New System.Drawing.Size(60, 26)
        Me.nudUmbralMinV5.TabIndex = 20
        '
        'nudUmbralMaxV5
        '
        Me.nudUmbralMaxV5.DecimalPlaces = 2
        Me.nudUmbralMaxV5.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudUmbralMaxV5.Location = New System.Drawing.Point(174, 36)
        Me.nudUmbralMaxV5.Maximum = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.nudUmbralMaxV5.Name = "nudUmbralMaxV5"
        Me.nudUmbralMaxV5.Size = New System.Drawing.Size(60, 26)
        Me.nudUmbralMaxV5.TabIndex = 20
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.Location = New System.Drawing.Point(2, 103)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(173, 20)
        Me.Label107.TabIndex = 22
        Me.Label107.Text = "Setting: V5 x                 +"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.rbnCloseEntrada4)
        Me.GroupBox4.Controls.Add(Me.rbnOpenEntrada4)
        Me.GroupBox4.Controls.Add(Me.Label7)
        Me.GroupBox4.Controls.Add(Me.Label8)
        Me.GroupBox4.Controls.Add(Me.Label9)
        Me.GroupBox4.Controls.Add(Me.nudTempoEntrada4)
        Me.GroupBox4.Controls.Add(Me.nudRemaEntrada4)
        Me.GroupBox4.Controls.Add(Me.cmbTipoEntrada4)
        Me.GroupBox4.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.GroupBox4.Location = New System.Drawing.Point(782, 6)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(240, 144)
        Me.GroupBox4.TabIndex = 21
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Input 4"
        '
        'rbnCloseEntrada4
        '
        Me.rbnCloseEntrada4.AutoSize = True
        Me.rbnCloseEntrada4.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnCloseEntrada4.Location = New System.Drawing.Point(136, 114)
        Me.rbnCloseEntrada4.Name = "rbnCloseEntrada4"
        Me.rbnCloseEntrada4.Size = New System.Drawing.Size(58, 24)
        Me.rbnCloseEntrada4.TabIndex = 21
        Me.rbnCloseEntrada4.Text = "N.C."
        Me.rbnCloseEntrada4.UseVisualStyleBackColor = True
        '
        'rbnOpenEntrada4
        '
        Me.rbnOpenEntrada4.AutoSize = True
        Me.rbnOpenEntrada4.Checked = True
        Me.rbnOpenEntrada4.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnOpenEntrada4.Location = New System.Drawing.Point(43, 114)
        Me.rbnOpenEntrada4.Name = "rbnOpenEntrada4"
        Me.rbnOpenEntrada4.Size = New System.Drawing.Size(59, 24)
        Me.rbnOpenEntrada4.TabIndex = 21
        Me.rbnOpenEntrada4.TabStop = True
        Me.rbnOpenEntrada4.Text = "N.O."
        Me.rbnOpenEntrada4.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(6, 56)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(72, 20)
        Me.Label7.TabIndex = 18
        Me.Label7.Text = "Timing (s)"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(6, 85)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(138, 20)
        Me.Label8.TabIndex = 18
        Me.Label8.Text = "Remanence (min)"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(6, 25)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(42, 20)
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "Type"
        '
        'nudTempoEntrada4
        '
        Me.nudTempoEntrada4.DecimalPlaces = 1
        Me.nudTempoEntrada4.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudTempoEntrada4.Location = New System.Drawing.Point(150, 53)
        Me.nudTempoEntrada4.Maximum = New Decimal(New Integer() {65535, 0, 0, 65536})
        Me.nudTempoEntrada4.Name = "nudTempoEntrada4"
        Me.nudTempoEntrada4.Size = New System.Drawing.Size(76, 26)
        Me.nudTempoEntrada4.TabIndex = 20
        '
        'nudRemaEntrada4
        '
        Me.nudRemaEntrada4.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudRemaEntrada4.Location = New System.Drawing.Point(150, 82)
        Me.nudRemaEntrada4.Maximum = New Decimal(New Integer() {256, 0, 0, 0})
        Me.nudRemaEntrada4.Name = "nudRemaEntrada4"
        Me.nudRemaEntrada4.Size = New System.Drawing.Size(76, 26)
        Me.nudRemaEntrada4.TabIndex = 20
        '
        'cmbTipoEntrada4
        '
        Me.cmbTipoEntrada4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTipoEntrada4.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTipoEntrada4.FormattingEnabled = True
        Me.cmbTipoEntrada4.Items.AddRange(New Object() {"Disabled", "Monostable", "Bistable"})
        Me.cmbTipoEntrada4.Location = New System.Drawing.Point(104, 21)
        Me.cmbTipoEntrada4.Name = "cmbTipoEntrada4"
        Me.cmbTipoEntrada4.Size = New System.Drawing.Size(122, 28)
        Me.cmbTipoEntrada4.TabIndex = 19
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.rbnCloseEntrada6)
        Me.GroupBox5.Controls.Add(Me.rbnOpenEntrada6)
        Me.GroupBox5.Controls.Add(Me.Label10)
        Me.GroupBox5.Controls.Add(Me.Label11)
        Me.GroupBox5.Controls.Add(Me.Label12)
        Me.GroupBox5.Controls.Add(Me.nudTempoEntrada6)
        Me.GroupBox5.Controls.Add(Me.nudRemaEntrada6)
        Me.GroupBox5.Controls.Add(Me.cmbTipoEntrada6)
        Me.GroupBox5.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.GroupBox5.Location = New System.Drawing.Point(270, 157)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(240, 144)
        Me.GroupBox5.TabIndex = 21
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Input 6"
        '
        'rbnCloseEntrada6
        '
        Me.rbnCloseEntrada6.AutoSize = True
        Me.rbnCloseEntrada6.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnCloseEntrada6.Location = New System.Drawing.Point(136, 114)
        Me.rbnCloseEntrada6.Name = "rbnCloseEntrada6"
        Me.rbnCloseEntrada6.Size = New System.Drawing.Size(58, 24)
        Me.rbnCloseEntrada6.TabIndex = 21
        Me.rbnCloseEntrada6.Text = "N.C."
        Me.rbnCloseEntrada6.UseVisualStyleBackColor = True
        '
        'rbnOpenEntrada6
        '
        Me.rbnOpenEntrada6.AutoSize = True
        Me.rbnOpenEntrada6.Checked = True
        Me.rbnOpenEntrada6.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnOpenEntrada6.Location = New System.Drawing.Point(43, 114)
        Me.rbnOpenEntrada6.Name = "rbnOpenEntrada6"
        Me.rbnOpenEntrada6.Size = New System.Drawing.Size(59, 24)
        Me.rbnOpenEntrada6.TabIndex = 21
        Me.rbnOpenEntrada6.TabStop = True
        Me.rbnOpenEntrada6.Text = "N.O."
        Me.rbnOpenEntrada6.UseVisualStyleBackColor = True
    End Sub

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(6, 56)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(72, 20)
        Me.Label10.TabIndex = 18
        Me.Label10.Text = "Timing (s)"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(6, 85)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(138, 20)
        Me.Label11.TabIndex = 18
        Me.Label11.Text = "Remanence (min)"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(6, 25)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(42, 20)
        Me.Label12.TabIndex = 18
        Me.Label12.Text = "Type"
        '
        'nudTempoEntrada6
        '
        Me.nudTempoEntrada6.DecimalPlaces = 1
        Me.nudTempoEntrada6.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudTempoEntrada6.Location = New System.Drawing.Point(150, 53)
        Me.nudTempoEntrada6.Maximum = New Decimal(New Integer() {65535, 0, 0, 65536})
        Me.nudTempoEntrada6.Name = "nudTempoEntrada6"
        Me.nudTempoEntrada6.Size = New System.Drawing.Size(76, 26)
        Me.nudTempoEntrada6.TabIndex = 20
        '
        'nudRemaEntrada6
        '
        Me.nudRemaEntrada6.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudRemaEntrada6.Location = New System.Drawing.Point(150, 82)
        Me.nudRemaEntrada6.Maximum = New Decimal(New Integer() {256, 0, 0, 0})
        Me.nudRemaEntrada6.Name = "nudRemaEntrada6"
        Me.nudRemaEntrada6.Size = New System.Drawing.Size(76, 26)
        Me.nudRemaEntrada6.TabIndex = 20
        '
        'cmbTipoEntrada6
        '
        Me.cmbTipoEntrada6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTipoEntrada6.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTipoEntrada6.FormattingEnabled = True
        Me.cmbTipoEntrada6.Items.AddRange(New Object() {"Disabled", "Monostable", "Bistable"})
        Me.cmbTipoEntrada6.Location = New System.Drawing.Point(104, 21)
        Me.cmbTipoEntrada6.Name = "cmbTipoEntrada6"
        Me.cmbTipoEntrada6.Size = New System.Drawing.Size(122, 28)
        Me.cmbTipoEntrada6.TabIndex = 19
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.rbnCloseEntrada2)
        Me.GroupBox6.Controls.Add(Me.rbnOpenEntrada2)
        Me.GroupBox6.Controls.Add(Me.Label13)
        Me.GroupBox6.Controls.Add(Me.Label14)
        Me.GroupBox6.Controls.Add(Me.Label15)
        Me.GroupBox6.Controls.Add(Me.nudTempoEntrada2)
        Me.GroupBox6.Controls.Add(Me.nudRemaEntrada2)
        Me.GroupBox6.Controls.Add(Me.cmbTipoEntrada2)
        Me.GroupBox6.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.GroupBox6.Location = New System.Drawing.Point(270, 6)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(240, 144)
        Me.GroupBox6.TabIndex = 21
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Input 2"
        '
        'rbnCloseEntrada2
        '
        Me.rbnCloseEntrada2.AutoSize = True
        Me.rbnCloseEntrada2.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnCloseEntrada2.Location = New System.Drawing.Point(136, 114)
        Me.rbnCloseEntrada2.Name = "rbnCloseEntrada2"
        Me.rbnCloseEntrada2.Size = New System.Drawing.Size(58, 24)
        Me.rbnCloseEntrada2.TabIndex = 21
        Me.rbnCloseEntrada2.Text = "N.C."
        Me.rbnCloseEntrada2.UseVisualStyleBackColor = True
        '
        'rbnOpenEntrada2
        '
        Me.rbnOpenEntrada2.AutoSize = True
        Me.rbnOpenEntrada2.Checked = True
        Me.rbnOpenEntrada2.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnOpenEntrada2.Location = New System.Drawing.Point(43, 114)
        Me.rbnOpenEntrada2.Name = "rbnOpenEntrada2"
        Me.rbnOpenEntrada2.Size = New System.Drawing.Size(59, 24)
        Me.rbnOpenEntrada2.TabIndex = 21
        Me.rbnOpenEntrada2.TabStop = True
        Me.rbnOpenEntrada2.Text = "N.O."
        Me.rbnOpenEntrada2.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(6, 56)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(72, 20)
        Me.Label13.TabIndex = 18
        Me.Label13.Text = "Timing (s)"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(6, 85)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(138, 20)
        Me.Label14.TabIndex = 18
        Me.Label14.Text = "Remanence (min)"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(6, 25)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(42, 20)
        Me.Label15.TabIndex = 18
        Me.Label15.Text = "Type"
        '
        'nudTempoEntrada2
        '
        Me.nudTempoEntrada2.DecimalPlaces = 1
        Me.nudTempoEntrada2.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudTempoEntrada2.Location = New System.Drawing.Point(150, 53)
        Me.nudTempoEntrada2.Maximum = New Decimal(New Integer() {65535, 0, 0, 65536})
        Me.nudTempoEntrada2.Name = "nudTempoEntrada2"
        Me.nudTempoEntrada2.Size = New System.Drawing.Size(76, 26)
        Me.nudTempoEntrada2.TabIndex = 20
        '
        'nudRemaEntrada2
        '
        Me.nudRemaEntrada2.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudRemaEntrada2.Location = New System.Drawing.Point(150, 82)
        Me.nudRemaEntrada2.Maximum = New Decimal(New Integer() {256, 0, 0, 0})
        Me.nudRemaEntrada2.Name = "nudRemaEntrada2"
        Me.nudRemaEntrada2.Size = New System.Drawing.Size(76, 26)
        Me.nudRemaEntrada2.TabIndex = 20
        '
        'cmbTipoEntrada2
        '
        Me.cmbTipoEntrada2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTipoEntrada2.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTipoEntrada2.FormattingEnabled = True
        Me.cmbTipoEntrada2.Items.AddRange(New Object() {"Disabled", "Monostable", "Bistable"})
        Me.cmbTipoEntrada2.Location = New System.Drawing.Point(104, 21)
        Me.cmbTipoEntrada2.Name = "cmbTipoEntrada2"
        Me.cmbTipoEntrada2.Size = New System.Drawing.Size(122, 28)
        Me.cmbTipoEntrada2.TabIndex = 19
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.rbnCloseEntrada5)
        Me.GroupBox7.Controls.Add(Me.rbnOpenEntrada5)
        Me.GroupBox7.Controls.Add(Me.Label16)
        Me.GroupBox7.Controls.Add(Me.Label17)
        Me.GroupBox7.Controls.Add(Me.Label18)
        Me.GroupBox7.Controls.Add(Me.nudTempoEntrada5)
        Me.GroupBox7.Controls.Add(Me.nudRemaEntrada5)
        Me.GroupBox7.Controls.Add(Me.cmbTipoEntrada5)
        Me.GroupBox7.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.GroupBox7.Location = New System.Drawing.Point(14, 157)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(240, 144)
        Me.GroupBox7.TabIndex = 21
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Input 5"
        '
        'rbnCloseEntrada5
        '
        Me.rbnCloseEntrada5.AutoSize = True
        Me.rbnCloseEntrada5.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnCloseEntrada5.Location = New System.Drawing.Point(136, 114)
        Me.rbnCloseEntrada5.Name = "rbnCloseEntrada5"
        Me.rbnCloseEntrada5.Size = New System.Drawing.Size(58, 24)
        Me.rbnCloseEntrada5.TabIndex = 21
        Me.rbnCloseEntrada5.Text = "N.C."
        Me.rbnCloseEntrada5.UseVisualStyleBackColor = True
        '
        'rbnOpenEntrada5
        '
        Me.rbnOpenEntrada5.AutoSize = True
        Me.rbnOpenEntrada5.Checked = True
        Me.rbnOpenEntrada5.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnOpenEntrada5.Location = New System.Drawing.Point(43, 114)
        Me.rbnOpenEntrada5.Name = "rbnOpenEntrada5"
        Me.rbnOpenEntrada5.Size = New System.Drawing.Size(59, 24)
        Me.rbnOpenEntrada5.TabIndex = 21
        Me.rbnOpenEntrada5.TabStop = True
        Me.rbnOpenEntrada5.Text = "N.O."
        Me.rbnOpenEntrada5.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(6, 56)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(72, 20)
        Me.Label16.TabIndex = 18
        Me.Label16.Text = "Timing (s)"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(6, 85)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(138, 20)
        Me.Label17.TabIndex = 18
        Me.Label17.Text = "Remanence (min)"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(6, 25)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(42, 20)
        Me.Label18.TabIndex = 18
        Me.Label18.Text = "Type"
        '
        'nudTempoEntrada5
        '
        Me.nudTempoEntrada5.DecimalPlaces = 1
        Me.nudTempoEntrada5.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudTempoEntrada5.Location = New System.Drawing.Point(150, 53)
        Me.nudTempoEntrada5.Maximum = New Decimal(New Integer() {65535, 0, 0, 65536})
        Me.nudTempoEntrada5.Name = "nudTempoEntrada5"
        Me.nudTempoEntrada5.Size = New System.Drawing.Size(76, 26)
        Me.nudTempoEntrada5.TabIndex = 20
        '
        'nudRemaEntrada5
        '
        Me.nudRemaEntrada5.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudRemaEntrada5.Location = New System.Drawing.Point(150, 82)
        Me.nudRemaEntrada5.Maximum = New Decimal(New Integer() {256, 0, 0, 0})
        Me.nudRemaEntrada5.Name = "nudRemaEntrada5"
        Me.nudRemaEntrada5.Size = New System.Drawing.Size(76, 26)
        Me.nudRemaEntrada5.TabIndex = 20
        '
        'cmbTipoEntrada5
        '
        Me.cmbTipoEntrada5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTipoEntrada5.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTipoEntrada5.FormattingEnabled = True
        Me.cmbTipoEntrada5.Items.AddRange(New Object() {"Disabled", "Monostable", "Bistable"})
        Me.cmbTipoEntrada5.Location = New System.Drawing.Point(104, 21)
        Me.cmbTipoEntrada5.Name = "cmbTipoEntrada5"
        Me.cmbTipoEntrada5.Size = New System.Drawing.Size(122, 28)
        Me.cmbTipoEntrada5.TabIndex = 19
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.rbnCloseEntrada3)
        Me.GroupBox8.Controls.Add(Me.rbnOpenEntrada3)
        Me.GroupBox8.Controls.Add(Me.Label19)
        Me.GroupBox8.Controls.Add(Me.Label20)
        Me.GroupBox8.Controls.Add(Me.Label21)
        Me.GroupBox8.Controls.Add(Me.nudTempoEntrada3)
        Me.GroupBox8.Controls.Add(Me.nudRemaEntrada3)
        Me.GroupBox8.Controls.Add(Me.cmbTipoEntrada3)
        Me.GroupBox8.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.GroupBox8.Location = New System.Drawing.Point(526, 6)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(240, 144)
        Me.GroupBox8.TabIndex = 21
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Input 3"
        '
        'rbnCloseEntrada3
        '
        Me.rbnCloseEntrada3.AutoSize = True
        Me.rbnCloseEntrada3.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnCloseEntrada3.Location = New System.Drawing.Point(136, 114)
        Me.rbnCloseEntrada3.Name = "rbnCloseEntrada3"
        Me.rbnCloseEntrada3.Size = New System.Drawing.Size(58, 24)
        Me.rbnCloseEntrada3.TabIndex = 21
        Me.rbnCloseEntrada3.Text = "N.C."
        Me.rbnCloseEntrada3.UseVisualStyleBackColor = True
        '
        'rbnOpenEntrada3
        '
        Me.rbnOpenEntrada3.AutoSize = True
        Me.rbnOpenEntrada3.Checked = True
        Me.rbnOpenEntrada3.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnOpenEntrada3.Location = New System.Drawing.Point(43, 114)
        Me.rbnOpenEntrada3.Name = "rbnOpenEntrada3"
        Me.rbnOpenEntrada3.Size = New System.Drawing.Size(59, 24)
        Me.rbnOpenEntrada3.TabIndex = 21
        Me.rbnOpenEntrada3.TabStop = True
        Me.rbnOpenEntrada3.Text = "N.O."
        Me.rbnOpenEntrada3.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(6, 56)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(72, 20)
        Me.Label19.TabIndex = 18
        Me.Label19.Text = "Timing (s)"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(6, 85)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(138, 20)
        Me.Label20.TabIndex = 18
        Me.Label20.Text = "Remanence (min)"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(6, 25)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(42, 20)
        Me.Label21.TabIndex = 18
        Me.Label21.Text = "Type"
        '
        'nudTempoEntrada3
        '
        Me.nudTempoEntrada3.DecimalPlaces = 1
        Me.nudTempoEntrada3.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudTempoEntrada3.Location = New System.Drawing.Point(150, 53)
        Me.nudTempoEntrada3.Maximum = New Decimal(New Integer() {65535, 0, 0, 65536})
        Me.nudTempoEntrada3.Name = "nudTempoEntrada3"
        Me.nudTempoEntrada3.Size = New System.Drawing.Size(76, 26)
        Me.nudTempoEntrada3.TabIndex = 20
        '
        'nudRemaEntrada3
        '
        Me.nudRemaEntrada3.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudRemaEntrada3.Location = New System.Drawing.Point(150, 82)
        Me.nudRemaEntrada3.Maximum = New Decimal(New Integer() {256, 0, 0, 0})
        Me.nudRemaEntrada3.Name = "nudRemaEntrada3"
        Me.nudRemaEntrada3.Size = New System.Drawing.Size(76, 26)
        Me.nudRemaEntrada3.TabIndex = 20
        '
        'cmbTipoEntrada3
        '
        Me.cmbTipoEntrada3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTipoEntrada3.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTipoEntrada3.FormattingEnabled = True
        Me.cmbTipoEntrada3.Items.AddRange(New Object() {"Disabled", "Monostable", "Bistable"})
        Me.cmbTipoEntrada3.Location = New System.Drawing.Point(104, 21)
        Me.cmbTipoEntrada3.Name = "cmbTipoEntrada3"
        Me.cmbTipoEntrada3.Size = New System.Drawing.Size(122, 28)
        Me.cmbTipoEntrada3.TabIndex = 19
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.rbnCloseSalida4)
        Me.GroupBox9.Controls.Add(Me.rbnOpenSalida4)
        Me.GroupBox9.Controls.Add(Me.Label22)
        Me.GroupBox9.Controls.Add(Me.nudTiempoSalida4)
        Me.GroupBox9.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.GroupBox9.Location = New System.Drawing.Point(773, 33)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(240, 108)
        Me.GroupBox9.TabIndex = 21
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Output 4"
        '
        'rbnCloseSalida4
        '
        Me.rbnCloseSalida4.AutoSize = True
        Me.rbnCloseSalida4.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnCloseSalida4.Location = New System.Drawing.Point(128, 76)
        Me.rbnCloseSalida4.Name = "rbnCloseSalida4"
        Me.rbnCloseSalida4.Size = New System.Drawing.Size(58, 24)
        Me.rbnCloseSalida4.TabIndex = 21
        Me.rbnCloseSalida4.TabStop = True
        Me.rbnCloseSalida4.Text = "N.C."
        Me.rbnCloseSalida4.UseVisualStyleBackColor = True
        '
        'rbnOpenSalida4
        '
        Me.rbnOpenSalida4.AutoSize = True
        Me.rbnOpenSalida4.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnOpenSalida4.Location = New System.Drawing.Point(35, 76)
        Me.rbnOpenSalida4.Name = "rbnOpenSalida4"
        Me.rbnOpenSalida4.Size = New System.Drawing.Size(59, 24)
        Me.rbnOpenSalida4.TabIndex = 21
        Me.rbnOpenSalida4.TabStop = True
        Me.rbnOpenSalida4.Text = "N.O."
        Me.rbnOpenSalida4.UseVisualStyleBackColor = True
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(6, 36)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(140, 20)
        Me.Label22.TabIndex = 18
        Me.Label22.Text = "Activation time (s)"
        '
        'nudTiempoSalida4
        '
        Me.nudTiempoSalida4.DecimalPlaces = 1
        Me.nudTiempoSalida4.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudTiempoSalida4.Location = New System.Drawing.Point(150, 33)
        Me.nudTiempoSalida4.Maximum = New Decimal(New Integer() {65535, 0, 0, 65536})
        Me.nudTiempoSalida4.Name = "nudTiempoSalida4"
        Me.nudTiempoSalida4.Size = New System.Drawing.Size(76, 26)
        Me.nudTiempoSalida4.TabIndex = 20
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.rbnCloseSalida7)
        Me.GroupBox10.Controls.Add(Me.rbnOpenSalida7)
        Me.GroupBox10.Controls.Add(Me.Label23)
        Me.GroupBox10.Controls.Add(Me.nudTiempoSalida7)
        Me.GroupBox10.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.GroupBox10.Location = New System.Drawing.Point(527, 147)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(240, 108)
        Me.GroupBox10.TabIndex = 21
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Output 7"
        '
        'rbnCloseSalida7
        '
        Me.rbnCloseSalida7.AutoSize = True
        Me.rbnCloseSalida7.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnCloseSalida7.Location = New System.Drawing.Point(128, 76)
        Me.rbnCloseSalida7.Name = "rbnCloseSalida7"
        Me.rbnCloseSalida7.Size = New System.Drawing.Size(58, 24)
        Me.rbnCloseSalida7.TabIndex = 21
        Me.rbnCloseSalida7.TabStop = True
        Me.rbnCloseSalida7.Text = "N.C."
        Me.rbnCloseSalida7.UseVisualStyleBackColor = True
        '
        'rbnOpenSalida7
        '
        Me.rbnOpenSalida7.AutoSize = True
        Me.rbnOpenSalida7.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnOpenSalida7.Location = New System.Drawing.Point(35, 76)
        Me.rbnOpenSalida7.Name = "rbnOpenSalida7"
        Me.rbnOpenSalida7.Size = New System.Drawing.Size(59, 24)
        Me.rbnOpenSalida7.TabIndex = 21
        Me.rbnOpenSalida7.TabStop = True
        Me.rbnOpenSalida7.Text = "N.O."
        Me.rbnOpenSalida7.UseVisualStyleBackColor = True
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(6, 36)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(140, 20)
        Me.Label23.TabIndex = 18
        Me.Label23.Text = "Activation time (s)"
        '
        'nudTiempoSalida7
        '
        Me.nudTiempoSalida7.DecimalPlaces = 1
        Me.nudTiempoSalida7.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudTiempoSalida7.Location = New System.Drawing.Point(150, 33)
        Me.nudTiempoSalida7.Maximum = New Decimal(New Integer() {65535, 0, 0, 65536})
        Me.nudTiempoSalida7.Name = "nudTiempoSalida7"
        Me.nudTiempoSalida7.Size = New System.Drawing.Size(76, 26)
        Me.nudTiempoSalida7.TabIndex = 20
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.rbnCloseSalida10)
        Me.GroupBox11.Controls.Add(Me.rbnOpenSalida10)
        Me.GroupBox11.Controls.Add(Me.Label24)
        Me.GroupBox11.Controls.Add(Me.nudTiempoSalida10)
        Me.GroupBox11.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.GroupBox11.Location = New System.Drawing.Point(276, 264)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(240, 108)
        Me.GroupBox11.TabIndex = 21
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Output 10"
        '
        'rbnCloseSalida10
        '
        Me.rbnCloseSalida10.AutoSize = True
        Me.rbnCloseSalida10.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnCloseSalida10.Location = New System.Drawing.Point(128, 76)
        Me.rbnCloseSalida10.Name = "rbnCloseSalida10"
        Me.rbnCloseSalida10.Size = New System.Drawing.Size(58, 24)
        Me.rbnCloseSalida10.TabIndex = 21
        Me.rbnCloseSalida10.TabStop = True
        Me.rbnCloseSalida10.Text = "N.C."
        Me.rbnCloseSalida10.UseVisualStyleBackColor = True
        '
        'rbnOpenSalida10
        '
        Me.rbnOpenSalida10.AutoSize = True
        Me.rbnOpenSalida10.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnOpenSalida10.Location = New System.Drawing.Point(35, 76)
        Me.rbnOpenSalida10.Name = "rbnOpenSalida10"
        Me.rbnOpenSalida10.Size = New System.Drawing.Size(59, 24)
        Me.rbnOpenSalida10.TabIndex = 21
        Me.rbnOpenSalida10.TabStop = True
        Me.rbnOpenSalida10.Text = "N.O."
        Me.rbnOpenSalida10.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(6, 36)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(140, 20)
        Me.Label24.TabIndex = 18
        Me.Label24.Text = "Activation time (s)"
        '
        'nudTiempoSalida10
        '
        Me.nudTiempoSalida10.DecimalPlaces = 1
        Me.nudTiempoSalida10.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudTiempoSalida10.Location = New System.Drawing.Point(150, 33)
        Me.nudTiempoSalida10.Maximum = New Decimal(New Integer() {65535, 0, 0, 65536})
        Me.nudTiempoSalida10.Name = "nudTiempoSalida10"
        Me.nudTiempoSalida10.Size = New System.Drawing.Size(76, 26)
        Me.nudTiempoSalida10.TabIndex = 20
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.rbnCloseSalida3)
        Me.GroupBox12.Controls.Add(Me.rbnOpenSalida3)
        Me.GroupBox12.Controls.Add(Me.Label25)
        Me.GroupBox12.Controls.Add(Me.nudTiempoSalida3)
        Me.GroupBox12.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.GroupBox12.Location = New System.Drawing.Point(527, 33)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(240, 108)
        Me.GroupBox12.TabIndex = 21
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Output 3"
        '
        'rbnCloseSalida3
        '
        Me.rbnCloseSalida3.AutoSize = True
        Me.rbnCloseSalida3.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnCloseSalida3.Location = New System.Drawing.Point(128, 76)
        Me.rbnCloseSalida3.Name = "rbnCloseSalida3"
        Me.rbnCloseSalida3.Size = New System.Drawing.Size(58, 24)
        Me.rbnCloseSalida3.TabIndex = 21
        Me.rbnCloseSalida3.TabStop = True
        Me.rbnCloseSalida3.Text = "N.C."
        Me.rbnCloseSalida3.UseVisualStyleBackColor = True
        '
        'rbnOpenSalida3
        '
        Me.rbnOpenSalida3.AutoSize = True
        Me.rbnOpenSalida3.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnOpenSalida3.Location = New System.Drawing.Point(35, 76)
        Me.rbnOpenSalida3.Name = "rbnOpenSalida3"
        Me.rbnOpenSalida3.Size = New System.Drawing.Size(59, 24)
        Me.rbnOpenSalida3.TabIndex = 21
        Me.rbnOpenSalida3.TabStop = True
        Me.rbnOpenSalida3.Text = "N.O."
        Me.rbnOpenSalida3.UseVisualStyleBackColor = True
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(6, 36)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(140, 20)
        Me.Label25.TabIndex = 18
        Me.Label25.Text = "Activation time (s)"
        '
        'nudTiempoSalida3
        '
        Me.nudTiempoSalida3.DecimalPlaces = 1
        Me.nudTiempoSalida3.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudTiempoSalida3.Location = New System.Drawing.Point(150, 33)
        Me.nudTiempoSalida3.Maximum = New Decimal(New Integer() {65535, 0, 0, 65536})
        Me.nudTiempoSalida3.Name = "nudTiempoSalida3"
        Me.nudTiempoSalida3.Size = New System.Drawing.Size(76, 26)
        Me.nudTiempoSalida3.TabIndex = 20
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.rbnCloseSalida6)
        Me.GroupBox13.Controls.Add(Me.rbnOpenSalida6)
        Me.GroupBox13.Controls.Add(Me.Label26)
        Me.GroupBox13.Controls.Add(Me.nudTiempoSalida6)
        Me.GroupBox13.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.GroupBox13.Location = New System.Drawing.Point(276, 147)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(240, 108)
        Me.GroupBox13.TabIndex = 21
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Output 6"
        '
        'rbnCloseSalida6
        '
        Me.rbnCloseSalida6.AutoSize = True
        Me.rbnCloseSalida6.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnCloseSalida6.Location = New System.Drawing.Point(128, 76)
        Me.rbnCloseSalida6.Name = "rbnCloseSalida6"
        Me.rbnCloseSalida6.Size = New System.Drawing.Size(58, 24)
        Me.rbnCloseSalida6.TabIndex = 21
        Me.rbnCloseSalida6.TabStop = True
        Me.rbnCloseSalida6.Text = "N.C."
        Me.rbnCloseSalida6.UseVisualStyleBackColor = True
        '
        'rbnOpenSalida6
        '
        Me.rbnOpenSalida6.AutoSize = True
        Me.rbnOpenSalida6.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnOpenSalida6.Location = New System.Drawing.Point(35, 76)
        Me.rbnOpenSalida6.Name = "rbnOpenSalida6"
        Me.rbnOpenSalida6.Size = New System.Drawing.Size(59, 24)
        Me.rbnOpenSalida6.TabIndex = 21
        Me.rbnOpenSalida6.TabStop = True
        Me.rbnOpenSalida6.Text = "N.O."
        Me.rbnOpenSalida6.UseVisualStyleBackColor = True
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(6, 36)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(140, 20)
        Me.Label26.TabIndex = 18
        Me.Label26.Text = "Activation time (s)"
        '
        'nudTiempoSalida6
        '
        Me.nudTiempoSalida6.DecimalPlaces = 1
        Me.nudTiempoSalida6.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudTiempoSalida6.Location = New System.Drawing.Point(150, 33)
        Me.nudTiempoSalida6.Maximum = New Decimal(New Integer() {65535, 0, 0, 65536})
        Me.nudTiempoSalida6.Name = "nudTiempoSalida6"
        Me.nudTiempoSalida6.Size = New System.Drawing.Size(76, 26)
        Me.nudTiempoSalida6.TabIndex = 20
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.rbnCloseSalida2)
        Me.GroupBox14.Controls.Add(Me.rbnOpenSalida2)
        Me.GroupBox14.Controls.Add(Me.Label27)
        Me.GroupBox14.Controls.Add(Me.nudTiempoSalida2)
        Me.GroupBox14.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.GroupBox14.Location = New System.Drawing.Point(276, 33)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(240, 108)
        Me.GroupBox14.TabIndex = 21
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Output 2"
        '
        'rbnCloseSalida2
        '
        Me.rbnCloseSalida2.AutoSize = True
        Me.rbnCloseSalida2.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnCloseSalida2.Location = New System.Drawing.Point(128, 76)
        Me.rbnCloseSalida2.Name = "rbnCloseSalida2"
        Me.rbnCloseSalida2.Size = New System.Drawing.Size(58, 24)
        Me.rbnCloseSalida2.TabIndex = 21
        Me.rbnCloseSalida2.TabStop = True
        Me.rbnCloseSalida2.Text = "N.C."
        Me.rbnCloseSalida2.UseVisualStyleBackColor = True
        '
        'rbnOpenSalida2
        '
        Me.rbnOpenSalida2.AutoSize = True
        Me.rbnOpenSalida2.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnOpenSalida2.Location = New System.Drawing.Point(35, 76)
        Me.rbnOpenSalida2.Name = "rbnOpenSalida2"
        Me.rbnOpenSalida2.Size = New System.Drawing.Size(59, 24)
        Me.rbnOpenSalida2.TabIndex = 21
        Me.rbnOpenSalida2.TabStop = True
        Me.rbnOpenSalida2.Text = "N.O."
        Me.rbnOpenSalida2.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(6, 36)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(140, 20)
        Me.Label27.TabIndex = 18
        Me.Label27.Text = "Activation time (s)"
        '
        'nudTiempoSalida2
        '
        Me.nudTiempoSalida2.DecimalPlaces = 1
        Me.nudTiempoSalida2.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudTiempoSalida2.Location = New System.Drawing.Point(150, 33)
        Me.nudTiempoSalida2.Maximum = New Decimal(New Integer() {65535, 0, 0, 65536})
        Me.nudTiempoSalida2.Name = "nudTiempoSalida2"
        Me.nudTiempoSalida2.Size = New System.Drawing.Size(76, 26)
        Me.nudTiempoSalida2.TabIndex = 20
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.rbnCloseSalida5)
        Me.GroupBox15.Controls.Add(Me.rbnOpenSalida5)
        Me.GroupBox15.Controls.Add(Me.Label28)
        Me.GroupBox15.Controls.Add(Me.nudTiempoSalida5)
        Me.GroupBox15.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.GroupBox15.Location = New System.Drawing.Point(25, 147)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(240, 108)
        Me.GroupBox15.TabIndex = 21
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Output 5"
        '
        'rbnCloseSalida5
        '
        Me.rbnCloseSalida5.AutoSize = True
        Me.rbnCloseSalida5.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnCloseSalida5.Location = New System.Drawing.Point(128, 76)
        Me.rbnCloseSalida5.Name = "rbnCloseSalida5"
        Me.rbnCloseSalida5.Size = New System.Drawing.Size(58, 24)
        Me.rbnCloseSalida5.TabIndex = 21
        Me.rbnCloseSalida5.TabStop = True
        Me.rbnCloseSalida5.Text = "N.C."
        Me.rbnCloseSalida5.UseVisualStyleBackColor = True
        '
        'rbnOpenSalida5
        '
        Me.rbnOpenSalida5.AutoSize = True
        Me.rbnOpenSalida5.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnOpenSalida5.Location = New System.Drawing.Point(35, 76)
        Me.rbnOpenSalida5.Name = "rbnOpenSalida5"
        Me.rbnOpenSalida5.Size = New System.Drawing.Size(59, 24)
        Me.rbnOpenSalida5.TabIndex = 21
        Me.rbnOpenSalida5.TabStop = True
        Me.rbnOpenSalida5.Text = "N.O."
        Me.rbnOpenSalida5.UseVisualStyleBackColor = True
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(6, 36)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(140, 20)
        Me.Label28.TabIndex = 18
        Me.Label28.Text = "Activation time (s)"
        '
        'nudTiempoSalida5
        '
        Me.nudTiempoSalida5.DecimalPlaces = 1
        Me.nudTiempoSalida5.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudTiempoSalida5.Location = New System.Drawing.Point(150, 33)
        Me.nudTiempoSalida5.Maximum = New Decimal(New Integer() {65535, 0, 0, 65536})
        Me.nudTiempoSalida5.Name = "nudTiempoSalida5"
        Me.nudTiempoSalida5.Size = New System.Drawing.Size(76, 26)
        Me.nudTiempoSalida5.TabIndex = 20
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.rbnCloseSalida8)
        Me.GroupBox16.Controls.Add(Me.rbnOpenSalida8)
        Me.GroupBox16.Controls.Add(Me.Label29)
        Me.GroupBox16.Controls.Add(Me.nudTiempoSalida8)
        Me.GroupBox16.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.GroupBox16.Location = New System.Drawing.Point(778, 147)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(240, 108)
        Me.GroupBox16.TabIndex = 21
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Output 8"
        '
        'rbnCloseSalida8
        '
        Me.rbnCloseSalida8.AutoSize = True
        Me.rbnCloseSalida8.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnCloseSalida8.Location = New System.Drawing.Point(128, 76)
        Me.rbnCloseSalida8.Name = "rbnCloseSalida8"
        Me.rbnCloseSalida8.Size = New System.Drawing.Size(58, 24)
        Me.rbnCloseSalida8.TabIndex = 21
        Me.rbnCloseSalida8.TabStop = True
        Me.rbnCloseSalida8.Text = "N.C."
        Me.rbnCloseSalida8.UseVisualStyleBackColor = True
        '
        'rbnOpenSalida8
        '
        Me.rbnOpenSalida8.AutoSize = True
        Me.rbnOpenSalida8.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnOpenSalida8.Location = New System.Drawing.Point(35, 76)
        Me.rbnOpenSalida8.Name = "rbnOpenSalida8"
        Me.rbnOpenSalida8.Size = New System.Drawing.Size(59, 24)
        Me.rbnOpenSalida8.TabIndex = 21
        Me.rbnOpenSalida8.TabStop = True
        Me.rbnOpenSalida8.Text = "N.O."
        Me.rbnOpenSalida8.UseVisualStyleBackColor = True
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(6, 36)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(140, 20)
        Me.Label29.TabIndex = 18
        Me.Label29.Text = "Activation time (s)"
        '
        'nudTiempoSalida8
        '
        Me.nudTiempoSalida8.DecimalPlaces = 1
        Me.nudTiempoSalida8.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudTiempoSalida8.Location = New System.Drawing.Point(150, 33)
        Me.nudTiempoSalida8.Maximum = New Decimal(New Integer() {65535, 0, 0, 65536})
        Me.nudTiempoSalida8.Name = "nudTiempoSalida8"
        Me.nudTiempoSalida8.Size = New System.Drawing.Size(76, 26)
        Me.nudTiempoSalida8.TabIndex = 20
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.rbnCloseSalida15)
        Me.GroupBox17.Controls.Add(Me.rbnOpenSalida15)
        Me.GroupBox17.Controls.Add(Me.Label30)
        Me.GroupBox17.Controls.Add(Me.nudTiempoSalida15)
        Me.GroupBox17.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.GroupBox17.Location = New System.Drawing.Point(527, 378)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(240, 108)
        Me.GroupBox17.TabIndex = 21
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Output 15"
        '
        'rbnCloseSalida15
        '
        Me.rbnCloseSalida15.AutoSize = True
        Me.rbnCloseSalida15.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnCloseSalida15.Location = New System.Drawing.Point(128, 76)
        Me.rbnCloseSalida15.Name = "rbnCloseSalida15"
        Me.rbnCloseSalida15.Size = New System.Drawing.Size(58, 24)
        Me.rbnCloseSalida15.TabIndex = 21
        Me.rbnCloseSalida15.TabStop = True
        Me.rbnCloseSalida15.Text = "N.C."
        Me.rbnCloseSalida15.UseVisualStyleBackColor = True
        '
        'rbnOpenSalida15
        '
        Me.rbnOpenSalida15.AutoSize = True
        Me.rbnOpenSalida15.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnOpenSalida15.Location = New System.Drawing.Point(35, 76)
        Me.rbnOpenSalida15.Name = "rbnOpenSalida15"
        Me.rbnOpenSalida15.Size = New System.Drawing.Size(59, 24)
        Me.rbnOpenSalida15.TabIndex = 21
        Me.rbnOpenSalida15.TabStop = True
        Me.rbnOpenSalida15.Text = "N.O."
        Me.rbnOpenSalida15.UseVisualStyleBackColor = True
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(6, 36)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(140, 20)
        Me.Label30.TabIndex = 18
        Me.Label30.Text = "Activation time (s)"
        '
        'nudTiempoSalida15
        '
        Me.nudTiempoSalida15.DecimalPlaces = 1
        Me.nudTiempoSalida15.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudTiempoSalida15.Location = New System.Drawing.Point(150, 33)
        Me.nudTiempoSalida15.Maximum = New Decimal(New Integer() {65535, 0, 0, 65536})
        Me.nudTiempoSalida15.Name = "nudTiempoSalida15"
        Me.nudTiempoSalida15.Size = New System.Drawing.Size(76, 26)
        Me.nudTiempoSalida15.TabIndex = 20
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.rbnCloseSalida9)
        Me.GroupBox18.Controls.Add(Me.rbnOpenSalida9)
        Me.GroupBox18.Controls.Add(Me.Label31)
        Me.GroupBox18.Controls.Add(Me.nudTiempoSalida9)
        Me.GroupBox18.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.GroupBox18.Location = New System.Drawing.Point(25, 264)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(240, 108)
        Me.GroupBox18.TabIndex = 21
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "Output 9"
        '
        'rbnCloseSalida9
        '
        Me.rbnCloseSalida9.AutoSize = True
        Me.rbnCloseSalida9.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnCloseSalida9.Location = New System.Drawing.Point(128, 76)
        Me.rbnCloseSalida9.Name = "rbnCloseSalida9"
        Me.rbnCloseSalida9.Size = New System.Drawing.Size(58, 24)
        Me.rbnCloseSalida9.TabIndex = 21
        Me.rbnCloseSalida9.TabStop = True
        Me.rbnCloseSalida9.Text = "N.C."
        Me.rbnCloseSalida9.UseVisualStyleBackColor = True
        '
        'rbnOpenSalida9
        '
        Me.rbnOpenSalida9.AutoSize = True
        Me.rbnOpenSalida9.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnOpenSalida9.Location = New System.Drawing.Point(35, 76)
        Me.rbnOpenSalida9.Name = "rbnOpenSalida9"
        Me.rbnOpenSalida9.Size = New System.Drawing.Size(59, 24)
        Me.rbnOpenSalida9.TabIndex = 21
        Me.rbnOpenSalida9.TabStop = True
        Me.rbnOpenSalida9.Text = "N.O."
        Me.rbnOpenSalida9.UseVisualStyleBackColor = True
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(6, 36)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(140, 20)
        Me.Label31.TabIndex = 18
        Me.Label31.Text = "Activation time (s)"
        '
        'nudTiempoSalida9
        '
        Me.nudTiempoSalida9.DecimalPlaces = 1
        Me.nudTiempoSalida9.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudTiempoSalida9.Location = New System.Drawing.Point(150, 33)
        Me.nudTiempoSalida9.Maximum = New Decimal(New Integer() {65535, 0, 0, 65536})
        Me.nudTiempoSalida9.Name = "nudTiempoSalida9"
        Me.nudTiempoSalida9.Size = New System.Drawing.Size(76, 26)
        Me.nudTiempoSalida9.TabIndex = 20
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.rbnCloseSalida16)
        Me.GroupBox19.Controls.Add(Me.rbnOpenSalida16)
        Me.GroupBox19.Controls.Add(Me.Label32)
        Me.GroupBox19.Controls.Add(Me.nudTiempoSalida16)
        Me.GroupBox19.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.GroupBox19.Location = New System.Drawing.Point(778, 378)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(240, 108)
        Me.GroupBox19.TabIndex = 21
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "Output 16"
        '
        'rbnCloseSalida16
        '
        Me.rbnCloseSalida16.AutoSize = True
        Me.rbnCloseSalida16.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnCloseSalida16.Location = New System.Drawing.Point(128, 76)
        Me.rbnCloseSalida16.Name = "rbnCloseSalida16"
        Me.rbnCloseSalida16.Size = New System.Drawing.Size(58, 24)
        Me.rbnCloseSalida16.TabIndex = 21
        Me.rbnCloseSalida16.TabStop = True
        Me.rbnCloseSalida16.Text = "N.C."
        Me.rbnCloseSalida16.UseVisualStyleBackColor = True
        '
        'rbnOpenSalida16
        '
        Me.rbnOpenSalida16.AutoSize = True
        Me.rbnOpenSalida16.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnOpenSalida16.Location = New System.Drawing.Point(35, 76)
        Me.rbnOpenSalida16.Name = "rbnOpenSalida16"
        Me.rbnOpenSalida16.Size = New System.Drawing.Size(59, 24)
        Me.rbnOpenSalida16.TabIndex = 21
        Me.rbnOpenSalida16.TabStop = True
        Me.rbnOpenSalida16.Text = "N.O."
        Me.rbnOpenSalida16.UseVisualStyleBackColor = True
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(6, 36)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(140, 20)
        Me.Label32.TabIndex = 18
        Me.Label32.Text = "Activation time (s)"
        '
        'nudTiempoSalida16
        '
        Me.nudTiempoSalida16.DecimalPlaces = 1
        Me.nudTiempoSalida16.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudTiempoSalida16.Location = New System.Drawing.Point(150, 33)
        Me.nudTiempoSalida16.Maximum = New Decimal(New Integer() {65535, 0, 0, 65536})
        Me.nudTiempoSalida16.Name = "nudTiempoSalida16"
        Me.nudTiempoSalida16.Size = New System.Drawing.Size(76, 26)
        Me.nudTiempoSalida16.TabIndex = 20
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.Label33)
        Me.GroupBox20.Controls.Add(Me.Label34)
        Me.GroupBox20.Controls.Add(Me.nudOffsetV1)
        Me.GroupBox20.Controls.Add(Me.nudFactorV1)
        Me.GroupBox20.Controls.Add(Me.nudUmbralMinV1)
        Me.GroupBox20.Controls.Add(Me.nudUmbralMaxV1)
        Me.GroupBox20.Controls.Add(Me.Label98)
        Me.GroupBox20.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.GroupBox20.Location = New System.Drawing.Point(14, 6)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(240, 144)
        Me.GroupBox20.TabIndex = 21
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "Voltage V1"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(2, 71)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(132, 20)
        Me.Label33.TabIndex = 18
        Me.Label33.Text = "Disable alarm (V)"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(2, 39)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(129, 20)
        Me.Label34.TabIndex = 18
        Me.Label34.Text = "Enable alarm (V)"
        '
        'nudOffsetV1
        '
        Me.nudOffsetV1.DecimalPlaces = 2
        Me.nudOffsetV1.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudOffsetV1.Location = New System.Drawing.Point(174, 100)
        Me.nudOffsetV1.Maximum = New Decimal(New Integer() {1569325055, 23283064, 0, 131072})
        Me.nudOffsetV1.Minimum = New Decimal(New Integer() {1569325055, 23283064, 0, -2147352576})
        Me.nudOffsetV1.Name = "nudOffsetV1"
        Me.nudOffsetV1.Size = New System.Drawing.Size(60, 26)
        Me.nudOffsetV1.TabIndex = 20
        '
        'nudFactorV1
        '
        Me.nudFactorV1.DecimalPlaces = 2
        Me.nudFactorV1.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudFactorV1.Location = New System.Drawing.Point(99, 100)
        Me.nudFactorV1.Maximum = New Decimal(New Integer() {1569325055, 23283064, 0, 131072})
        Me.nudFactorV1.Name = "nudFactorV1"
        Me.nudFactorV1.Size = New System.Drawing.Size(60, 26)
        Me.nudFactorV1.TabIndex = 20
        '
        'nudUmbralMinV1
        '
        Me.nudUmbralMinV1.DecimalPlaces = 2
        Me.nudUmbralMinV1.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudUmbralMinV1.Location = New System.Drawing.Point(174, 68)
        Me.nudUmbralMinV1.Maximum = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.nudUmbralMinV1.Name = "nudUmbralMinV1"
        Me.nudUmbralMinV1.Size = New System.Drawing.Size(60, 26)
        Me.nudUmbralMinV1.TabIndex = 20
        '
        'nudUmbralMaxV1
        '
        Me.nudUmbralMaxV1.DecimalPlaces = 2
        Me.nudUmbralMaxV1.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudUmbralMaxV1.Location = New System.Drawing.Point(174, 36)
        Me.nudUmbralMaxV1.Maximum = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.nudUmbralMaxV1.Name = "nudUmbralMaxV1"
        Me.nudUmbralMaxV1.Size = New System.Drawing.Size(60, 26)
        Me.nudUmbralMaxV1.TabIndex = 20
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.Location = New System.Drawing.Point(2, 103)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(173, 20)
        Me.Label98.TabIndex = 18
        Me.Label98.Text = "Setting: V1 x                 +"
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.nudOffsetV8)
        Me.GroupBox21.Controls.Add(Me.nudFactorV8)
        Me.GroupBox21.Controls.Add(Me.Label35)
        Me.GroupBox21.Controls.Add(Me.Label36)
        Me.GroupBox21.Controls.Add(Me.nudUmbralMinV8)
        Me.GroupBox21.Controls.Add(Me.nudUmbralMaxV8)
        Me.GroupBox21.Controls.Add(Me.Label113)
        Me.GroupBox21.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.GroupBox21.Location = New System.Drawing.Point(782, 157)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(240, 144)
        Me.GroupBox21.TabIndex = 21
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "Voltage V8"
        '
        'nudOffsetV8
        '
        Me.nudOffsetV8.DecimalPlaces = 2
        Me.nudOffsetV8.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudOffsetV8.Location = New System.Drawing.Point(174, 100)
        Me.nudOffsetV8.Maximum = New Decimal(New Integer() {1569325055, 23283064, 0, 131072})
        Me.nudOffsetV8.Minimum = New Decimal(New Integer() {1569325055, 23283064, 0, -2147352576})
        Me.nudOffsetV8.Name = "nudOffsetV8"
        Me.nudOffsetV8.Size = New System.Drawing.Size(60, 26)
        Me.nudOffsetV8.TabIndex = 23
        '
        'nudFactorV8
        '
        Me.nudFactorV8.DecimalPlaces = 2
        Me.nudFactorV8.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudFactorV8.Location = New System.Drawing.Point(99, 100)
        Me.nudFactorV8.Maximum = New Decimal(New Integer() {1569325055, 23283064, 0, 131072})
        Me.nudFactorV8.Name = "nudFactorV8"
        Me.nudFactorV8.Size = New System.Drawing.Size(60, 26)
        Me.nudFactorV8.TabIndex = 24
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(2, 71)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(132, 20)
        Me.Label35.TabIndex = 18
        Me.Label35.Text = "Disable alarm (V)"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(2, 39)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(129, 20)
        Me.Label36.TabIndex = 18
        Me.Label36.Text = "Enable alarm (V)"
        '
        'nudUmbralMinV8
        '
        Me.nudUmbralMinV8.DecimalPlaces = 2
        Me.nudUmbralMinV8.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudUmbralMinV8.Location = New System.Drawing.Point(174, 68)
        Me.nudUmbralMinV8.Maximum = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.nudUmbralMinV8.Name = "nudUmbralMinV8"
        Me.nudUmbralMinV8.Size = New System.Drawing.Size(60, 26)
        Me.nudUmbralMinV8.TabIndex = 20
        '
        'nudUmbralMaxV8
        '
        Me.nudUmbralMaxV8.DecimalPlaces = 2
        Me.nudUmbralMaxV8.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
