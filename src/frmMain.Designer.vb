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

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        Me.nudUmbralMaxV8.Location = New System.Drawing.Point(174, 36)
        Me.nudUmbralMaxV8.Maximum = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.nudUmbralMaxV8.Name = "nudUmbralMaxV8"
        Me.nudUmbralMaxV8.Size = New System.Drawing.Size(60, 26)
        Me.nudUmbralMaxV8.TabIndex = 20
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.Location = New System.Drawing.Point(2, 103)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(173, 20)
        Me.Label113.TabIndex = 22
        Me.Label113.Text = "Setting: V8 x                 +"
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.nudOffsetI6)
        Me.GroupBox22.Controls.Add(Me.nudFactorI6)
        Me.GroupBox22.Controls.Add(Me.Label37)
        Me.GroupBox22.Controls.Add(Me.Label38)
        Me.GroupBox22.Controls.Add(Me.nudUmbralMinI6)
        Me.GroupBox22.Controls.Add(Me.nudUmbralMaxI6)
        Me.GroupBox22.Controls.Add(Me.Label123)
        Me.GroupBox22.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.GroupBox22.Location = New System.Drawing.Point(14, 459)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(240, 144)
        Me.GroupBox22.TabIndex = 21
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "Current I6"
        '
        'nudOffsetI6
        '
        Me.nudOffsetI6.DecimalPlaces = 2
        Me.nudOffsetI6.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudOffsetI6.Location = New System.Drawing.Point(174, 100)
        Me.nudOffsetI6.Maximum = New Decimal(New Integer() {1569325055, 23283064, 0, 131072})
        Me.nudOffsetI6.Minimum = New Decimal(New Integer() {1569325055, 23283064, 0, -2147352576})
        Me.nudOffsetI6.Name = "nudOffsetI6"
        Me.nudOffsetI6.Size = New System.Drawing.Size(60, 26)
        Me.nudOffsetI6.TabIndex = 23
        '
        'nudFactorI6
        '
        Me.nudFactorI6.DecimalPlaces = 2
        Me.nudFactorI6.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudFactorI6.Location = New System.Drawing.Point(99, 100)
        Me.nudFactorI6.Maximum = New Decimal(New Integer() {1569325055, 23283064, 0, 131072})
        Me.nudFactorI6.Name = "nudFactorI6"
        Me.nudFactorI6.Size = New System.Drawing.Size(60, 26)
        Me.nudFactorI6.TabIndex = 24
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(2, 71)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(132, 20)
        Me.Label37.TabIndex = 18
        Me.Label37.Text = "Disable alarm (A)"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(2, 39)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(129, 20)
        Me.Label38.TabIndex = 18
        Me.Label38.Text = "Enable alarm (A)"
        '
        'nudUmbralMinI6
        '
        Me.nudUmbralMinI6.DecimalPlaces = 2
        Me.nudUmbralMinI6.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudUmbralMinI6.Location = New System.Drawing.Point(174, 68)
        Me.nudUmbralMinI6.Maximum = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.nudUmbralMinI6.Name = "nudUmbralMinI6"
        Me.nudUmbralMinI6.Size = New System.Drawing.Size(60, 26)
        Me.nudUmbralMinI6.TabIndex = 20
        '
        'nudUmbralMaxI6
        '
        Me.nudUmbralMaxI6.DecimalPlaces = 2
        Me.nudUmbralMaxI6.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudUmbralMaxI6.Location = New System.Drawing.Point(174, 36)
        Me.nudUmbralMaxI6.Maximum = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.nudUmbralMaxI6.Name = "nudUmbralMaxI6"
        Me.nudUmbralMaxI6.Size = New System.Drawing.Size(60, 26)
        Me.nudUmbralMaxI6.TabIndex = 20
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.Location = New System.Drawing.Point(2, 103)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(175, 20)
        Me.Label123.TabIndex = 22
        Me.Label123.Text = "Setting: I6 x                   +"
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.nudOffsetVbat)
        Me.GroupBox23.Controls.Add(Me.nudFactorVbat)
        Me.GroupBox23.Controls.Add(Me.Label39)
        Me.GroupBox23.Controls.Add(Me.Label40)
        Me.GroupBox23.Controls.Add(Me.nudUmbralMinVbat)
        Me.GroupBox23.Controls.Add(Me.nudUmbralMaxVBat)
        Me.GroupBox23.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.GroupBox23.Location = New System.Drawing.Point(782, 459)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(240, 144)
        Me.GroupBox23.TabIndex = 21
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "Voltage Vbat"
        '
        'nudOffsetVbat
        '
        Me.nudOffsetVbat.DecimalPlaces = 2
        Me.nudOffsetVbat.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudOffsetVbat.Location = New System.Drawing.Point(174, 112)
        Me.nudOffsetVbat.Maximum = New Decimal(New Integer() {1569325055, 23283064, 0, 131072})
        Me.nudOffsetVbat.Minimum = New Decimal(New Integer() {1569325055, 23283064, 0, -2147352576})
        Me.nudOffsetVbat.Name = "nudOffsetVbat"
        Me.nudOffsetVbat.Size = New System.Drawing.Size(60, 26)
        Me.nudOffsetVbat.TabIndex = 23
        Me.nudOffsetVbat.Visible = False
        '
        'nudFactorVbat
        '
        Me.nudFactorVbat.DecimalPlaces = 2
        Me.nudFactorVbat.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudFactorVbat.Location = New System.Drawing.Point(84, 112)
        Me.nudFactorVbat.Maximum = New Decimal(New Integer() {1569325055, 23283064, 0, 131072})
        Me.nudFactorVbat.Name = "nudFactorVbat"
        Me.nudFactorVbat.Size = New System.Drawing.Size(60, 26)
        Me.nudFactorVbat.TabIndex = 24
        Me.nudFactorVbat.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudFactorVbat.Visible = False
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(2, 71)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(132, 20)
        Me.Label39.TabIndex = 18
        Me.Label39.Text = "Disable alarm (V)"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(2, 39)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(129, 20)
        Me.Label40.TabIndex = 18
        Me.Label40.Text = "Enable alarm (V)"
        '
        'nudUmbralMinVbat
        '
        Me.nudUmbralMinVbat.DecimalPlaces = 2
        Me.nudUmbralMinVbat.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudUmbralMinVbat.Location = New System.Drawing.Point(174, 68)
        Me.nudUmbralMinVbat.Maximum = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.nudUmbralMinVbat.Name = "nudUmbralMinVbat"
        Me.nudUmbralMinVbat.Size = New System.Drawing.Size(60, 26)
        Me.nudUmbralMinVbat.TabIndex = 20
        '
        'nudUmbralMaxVBat
        '
        Me.nudUmbralMaxVBat.DecimalPlaces = 2
        Me.nudUmbralMaxVBat.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudUmbralMaxVBat.Location = New System.Drawing.Point(174, 36)
        Me.nudUmbralMaxVBat.Maximum = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.nudUmbralMaxVBat.Name = "nudUmbralMaxVBat"
        Me.nudUmbralMaxVBat.Size = New System.Drawing.Size(60, 26)
        Me.nudUmbralMaxVBat.TabIndex = 20
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(Me.nudOffsetI5)
        Me.GroupBox24.Controls.Add(Me.nudFactorI5)
        Me.GroupBox24.Controls.Add(Me.Label41)
        Me.GroupBox24.Controls.Add(Me.Label42)
        Me.GroupBox24.Controls.Add(Me.nudUmbralMinI5)
        Me.GroupBox24.Controls.Add(Me.nudUmbralMaxI5)
        Me.GroupBox24.Controls.Add(Me.Label121)
        Me.GroupBox24.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.GroupBox24.Location = New System.Drawing.Point(782, 308)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(240, 144)
        Me.GroupBox24.TabIndex = 21
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "Current I5"
        '
        'nudOffsetI5
        '
        Me.nudOffsetI5.DecimalPlaces = 2
        Me.nudOffsetI5.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudOffsetI5.Location = New System.Drawing.Point(174, 100)
        Me.nudOffsetI5.Maximum = New Decimal(New Integer() {1569325055, 23283064, 0, 131072})
        Me.nudOffsetI5.Minimum = New Decimal(New Integer() {1569325055, 23283064, 0, -2147352576})
        Me.nudOffsetI5.Name = "nudOffsetI5"
        Me.nudOffsetI5.Size = New System.Drawing.Size(60, 26)
        Me.nudOffsetI5.TabIndex = 23
        '
        'nudFactorI5
        '
        Me.nudFactorI5.DecimalPlaces = 2
        Me.nudFactorI5.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudFactorI5.Location = New System.Drawing.Point(99, 100)
        Me.nudFactorI5.Maximum = New Decimal(New Integer() {1569325055, 23283064, 0, 131072})
        Me.nudFactorI5.Name = "nudFactorI5"
        Me.nudFactorI5.Size = New System.Drawing.Size(60, 26)
        Me.nudFactorI5.TabIndex = 24
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(2, 71)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(132, 20)
        Me.Label41.TabIndex = 18
        Me.Label41.Text = "Disable alarm (A)"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(2, 39)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(129, 20)
        Me.Label42.TabIndex = 18
        Me.Label42.Text = "Enable alarm (A)"
        '
        'nudUmbralMinI5
        '
        Me.nudUmbralMinI5.DecimalPlaces = 2
        Me.nudUmbralMinI5.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudUmbralMinI5.Location = New System.Drawing.Point(174, 68)
        Me.nudUmbralMinI5.Maximum = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.nudUmbralMinI5.Name = "nudUmbralMinI5"
        Me.nudUmbralMinI5.Size = New System.Drawing.Size(60, 26)
        Me.nudUmbralMinI5.TabIndex = 20
        '
        'nudUmbralMaxI5
        '
        Me.nudUmbralMaxI5.DecimalPlaces = 2
        Me.nudUmbralMaxI5.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudUmbralMaxI5.Location = New System.Drawing.Point(174, 36)
        Me.nudUmbralMaxI5.Maximum = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.nudUmbralMaxI5.Name = "nudUmbralMaxI5"
        Me.nudUmbralMaxI5.Size = New System.Drawing.Size(60, 26)
        Me.nudUmbralMaxI5.TabIndex = 20
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label121.Location = New System.Drawing.Point(2, 103)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(175, 20)
        Me.Label121.TabIndex = 22
        Me.Label121.Text = "Setting: I5 x                   +"
        '
        'GroupBox25
        '
        Me.GroupBox25.Controls.Add(Me.nudOffsetV6)
        Me.GroupBox25.Controls.Add(Me.nudFactorV6)
        Me.GroupBox25.Controls.Add(Me.Label43)
        Me.GroupBox25.Controls.Add(Me.Label44)
        Me.GroupBox25.Controls.Add(Me.nudUmbralMinV6)
        Me.GroupBox25.Controls.Add(Me.nudUmbralMaxV6)
        Me.GroupBox25.Controls.Add(Me.Label109)
        Me.GroupBox25.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.GroupBox25.Location = New System.Drawing.Point(270, 157)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Size = New System.Drawing.Size(240, 144)
        Me.GroupBox25.TabIndex = 21
        Me.GroupBox25.TabStop = False
        Me.GroupBox25.Text = "Voltage V6"
        '
        'nudOffsetV6
        '
        Me.nudOffsetV6.DecimalPlaces = 2
        Me.nudOffsetV6.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudOffsetV6.Location = New System.Drawing.Point(174, 100)
        Me.nudOffsetV6.Maximum = New Decimal(New Integer() {1569325055, 23283064, 0, 131072})
        Me.nudOffsetV6.Minimum = New Decimal(New Integer() {1569325055, 23283064, 0, -2147352576})
        Me.nudOffsetV6.Name = "nudOffsetV6"
        Me.nudOffsetV6.Size = New System.Drawing.Size(60, 26)
        Me.nudOffsetV6.TabIndex = 23
        '
        'nudFactorV6
        '
        Me.nudFactorV6.DecimalPlaces = 2
        Me.nudFactorV6.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudFactorV6.Location = New System.Drawing.Point(99, 100)
        Me.nudFactorV6.Maximum = New Decimal(New Integer() {1569325055, 23283064, 0, 131072})
        Me.nudFactorV6.Name = "nudFactorV6"
        Me.nudFactorV6.Size = New System.Drawing.Size(60, 26)
        Me.nudFactorV6.TabIndex = 24
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(2, 71)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(132, 20)
        Me.Label43.TabIndex = 18
        Me.Label43.Text = "Disable alarm (V)"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(2, 39)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(129, 20)
        Me.Label44.TabIndex = 18
        Me.Label44.Text = "Enable alarm (V)"
        '
        'nudUmbralMinV6
        '
        Me.nudUmbralMinV6.DecimalPlaces = 2
        Me.nudUmbralMinV6.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudUmbralMinV6.Location = New System.Drawing.Point(174, 68)
        Me.nudUmbralMinV6.Maximum = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.nudUmbralMinV6.Name = "nudUmbralMinV6"
        Me.nudUmbralMinV6.Size = New System.Drawing.Size(60, 26)
        Me.nudUmbralMinV6.TabIndex = 20
        '
        'nudUmbralMaxV6
        '
        Me.nudUmbralMaxV6.DecimalPlaces = 2
        Me.nudUmbralMaxV6.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudUmbralMaxV6.Location = New System.Drawing.Point(174, 36)
        Me.nudUmbralMaxV6.Maximum = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.nudUmbralMaxV6.Name = "nudUmbralMaxV6"
        Me.nudUmbralMaxV6.Size = New System.Drawing.Size(60, 26)
        Me.nudUmbralMaxV6.TabIndex = 20
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.Location = New System.Drawing.Point(2, 103)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(173, 20)
        Me.Label109.TabIndex = 22
        Me.Label109.Text = "Setting: V6 x                 +"
        '
        'GroupBox26
        '
        Me.GroupBox26.Controls.Add(Me.nudOffsetI1)
        Me.GroupBox26.Controls.Add(Me.nudFactorI1)
        Me.GroupBox26.Controls.Add(Me.Label45)
        Me.GroupBox26.Controls.Add(Me.Label46)
        Me.GroupBox26.Controls.Add(Me.nudUmbralMinI1)
        Me.GroupBox26.Controls.Add(Me.nudUmbralMaxI1)
        Me.GroupBox26.Controls.Add(Me.Label115)
        Me.GroupBox26.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.GroupBox26.Location = New System.Drawing.Point(14, 308)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Size = New System.Drawing.Size(240, 144)
        Me.GroupBox26.TabIndex = 21
        Me.GroupBox26.TabStop = False
        Me.GroupBox26.Text = "Current I1"
        '
        'nudOffsetI1
        '
        Me.nudOffsetI1.DecimalPlaces = 2
        Me.nudOffsetI1.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudOffsetI1.Location = New System.Drawing.Point(174, 100)
        Me.nudOffsetI1.Maximum = New Decimal(New Integer() {1569325055, 23283064, 0, 131072})
        Me.nudOffsetI1.Minimum = New Decimal(New Integer() {1569325055, 23283064, 0, -2147352576})
        Me.nudOffsetI1.Name = "nudOffsetI1"
        Me.nudOffsetI1.Size = New System.Drawing.Size(60, 26)
        Me.nudOffsetI1.TabIndex = 23
        '
        'nudFactorI1
        '
        Me.nudFactorI1.DecimalPlaces = 2
        Me.nudFactorI1.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudFactorI1.Location = New System.Drawing.Point(99, 100)
        Me.nudFactorI1.Maximum = New Decimal(New Integer() {1569325055, 23283064, 0, 131072})
        Me.nudFactorI1.Name = "nudFactorI1"
        Me.nudFactorI1.Size = New System.Drawing.Size(60, 26)
        Me.nudFactorI1.TabIndex = 24
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(2, 71)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(132, 20)
        Me.Label45.TabIndex = 18
        Me.Label45.Text = "Disable alarm (A)"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(2, 39)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(129, 20)
        Me.Label46.TabIndex = 18
        Me.Label46.Text = "Enable alarm (A)"
        '
        'nudUmbralMinI1
        '
        Me.nudUmbralMinI1.DecimalPlaces = 2
        Me.nudUmbralMinI1.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudUmbralMinI1.Location = New System.Drawing.Point(174, 68)
        Me.nudUmbralMinI1.Maximum = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.nudUmbralMinI1.Name = "nudUmbralMinI1"
        Me.nudUmbralMinI1.Size = New System.Drawing.Size(60, 26)
        Me.nudUmbralMinI1.TabIndex = 20
        '
        'nudUmbralMaxI1
        '
        Me.nudUmbralMaxI1.DecimalPlaces = 2
        Me.nudUmbralMaxI1.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudUmbralMaxI1.Location = New System.Drawing.Point(174, 36)
        Me.nudUmbralMaxI1.Maximum = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.nudUmbralMaxI1.Name = "nudUmbralMaxI1"
        Me.nudUmbralMaxI1.Size = New System.Drawing.Size(60, 26)
        Me.nudUmbralMaxI1.TabIndex = 20
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.Location = New System.Drawing.Point(2, 103)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(175, 20)
        Me.Label115.TabIndex = 22
        Me.Label115.Text = "Setting: I1 x                   +"
        '
        'GroupBox27
        '
        Me.GroupBox27.Controls.Add(Me.nudOffsetI7)
        Me.GroupBox27.Controls.Add(Me.nudFactorI7)
        Me.GroupBox27.Controls.Add(Me.Label47)
        Me.GroupBox27.Controls.Add(Me.Label48)
        Me.GroupBox27.Controls.Add(Me.nudUmbralMinI7)
        Me.GroupBox27.Controls.Add(Me.nudUmbralMaxI7)
        Me.GroupBox27.Controls.Add(Me.Label125)
        Me.GroupBox27.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.GroupBox27.Location = New System.Drawing.Point(270, 459)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Size = New System.Drawing.Size(240, 144)
        Me.GroupBox27.TabIndex = 21
        Me.GroupBox27.TabStop = False
        Me.GroupBox27.Text = "Current I7"
        '
        'nudOffsetI7
        '
        Me.nudOffsetI7.DecimalPlaces = 2
        Me.nudOffsetI7.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudOffsetI7.Location = New System.Drawing.Point(174, 100)
        Me.nudOffsetI7.Maximum = New Decimal(New Integer() {1569325055, 23283064, 0, 131072})
        Me.nudOffsetI7.Minimum = New Decimal(New Integer() {1569325055, 23283064, 0, -2147352576})
        Me.nudOffsetI7.Name = "nudOffsetI7"
        Me.nudOffsetI7.Size = New System.Drawing.Size(60, 26)
        Me.nudOffsetI7.TabIndex = 23
        '
        'nudFactorI7
        '
        Me.nudFactorI7.DecimalPlaces = 2
        Me.nudFactorI7.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudFactorI7.Location = New System.Drawing.Point(99, 100)
        Me.nudFactorI7.Maximum = New Decimal(New Integer() {1569325055, 23283064, 0, 131072})
        Me.nudFactorI7.Name = "nudFactorI7"
        Me.nudFactorI7.Size = New System.Drawing.Size(60, 26)
        Me.nudFactorI7.TabIndex = 24
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(2, 71)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(132, 20)
        Me.Label47.TabIndex = 18
        Me.Label47.Text = "Disable alarm (A)"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(2, 39)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(129, 20)
        Me.Label48.TabIndex = 18
        Me.Label48.Text = "Enable alarm (A)"
        '
        'nudUmbralMinI7
        '
        Me.nudUmbralMinI7.DecimalPlaces = 2
        Me.nudUmbralMinI7.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudUmbralMinI7.Location = New System.Drawing.Point(174, 68)
        Me.nudUmbralMinI7.Maximum = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.nudUmbralMinI7.Name = "nudUmbralMinI7"
        Me.nudUmbralMinI7.Size = New System.Drawing.Size(60, 26)
        Me.nudUmbralMinI7.TabIndex = 20
        '
        'nudUmbralMaxI7
        '
        Me.nudUmbralMaxI7.DecimalPlaces = 2
        Me.nudUmbralMaxI7.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudUmbralMaxI7.Location = New System.Drawing.Point(174, 36)
        Me.nudUmbralMaxI7.Maximum = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.nudUmbralMaxI7.Name = "nudUmbralMaxI7"
        Me.nudUmbralMaxI7.Size = New System.Drawing.Size(60, 26)
        Me.nudUmbralMaxI7.TabIndex = 20
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125.Location = New System.Drawing.Point(2, 103)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(175, 20)
        Me.Label125.TabIndex = 22
        Me.Label125.Text = "Setting: I7 x                   +"
        '
        'GroupBox28
        '
        Me.GroupBox28.Controls.Add(Me.nudOffsetI8)
        Me.GroupBox28.Controls.Add(Me.nudFactorI8)
        Me.GroupBox28.Controls.Add(Me.Label49)
        Me.GroupBox28.Controls.Add(Me.Label50)
        Me.GroupBox28.Controls.Add(Me.nudUmbralMinI8)
        Me.GroupBox28.Controls.Add(Me.nudUmbralMaxI8)
        Me.GroupBox28.Controls.Add(Me.Label127)
        Me.GroupBox28.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.GroupBox28.Location = New System.Drawing.Point(526, 459)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Size = New System.Drawing.Size(240, 144)
        Me.GroupBox28.TabIndex = 21
        Me.GroupBox28.TabStop = False
        Me.GroupBox28.Text = "Current I8"
        '
        'nudOffsetI8
        '
        Me.nudOffsetI8.DecimalPlaces = 2
        Me.nudOffsetI8.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudOffsetI8.Location = New System.Drawing.Point(174, 100)
        Me.nudOffsetI8.Maximum = New Decimal(New Integer() {1569325055, 23283064, 0, 131072})
        Me.nudOffsetI8.Minimum = New Decimal(New Integer() {1569325055, 23283064, 0, -2147352576})
        Me.nudOffsetI8.Name = "nudOffsetI8"
        Me.nudOffsetI8.Size = New System.Drawing.Size(60, 26)
        Me.nudOffsetI8.TabIndex = 23
        '
        'nudFactorI8
        '
        Me.nudFactorI8.DecimalPlaces = 2
        Me.nudFactorI8.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudFactorI8.Location = New System.Drawing.Point(99, 100)
        Me.nudFactorI8.Maximum = New Decimal(New Integer() {1569325055, 23283064, 0, 131072})
        Me.nudFactorI8.Name = "nudFactorI8"
        Me.nudFactorI8.Size = New System.Drawing.Size(60, 26)
        Me.nudFactorI8.TabIndex = 24
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(2, 71)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(132, 20)
        Me.Label49.TabIndex = 18
        Me.Label49.Text = "Disable alarm (A)"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(2, 39)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(129, 20)
        Me.Label50.TabIndex = 18
        Me.Label50.Text = "Enable alarm (A)"
        '
        'nudUmbralMinI8
        '
        Me.nudUmbralMinI8.DecimalPlaces = 2
        Me.nudUmbralMinI8.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudUmbralMinI8.Location = New System.Drawing.Point(174, 68)
        Me.nudUmbralMinI8.Maximum = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.nudUmbralMinI8.Name = "nudUmbralMinI8"
        Me.nudUmbralMinI8.Size = New System.Drawing.Size(60, 26)
        Me.nudUmbralMinI8.TabIndex = 20
        '
        'nudUmbralMaxI8
        '
        Me.nudUmbralMaxI8.DecimalPlaces = 2
        Me.nudUmbralMaxI8.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudUmbralMaxI8.Location = New System.Drawing.Point(174, 36)
        Me.nudUmbralMaxI8.Maximum = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.nudUmbralMaxI8.Name = "nudUmbralMaxI8"
        Me.nudUmbralMaxI8.Size = New System.Drawing.Size(60, 26)
        Me.nudUmbralMaxI8.TabIndex = 20
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label127.Location = New System.Drawing.Point(2, 103)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(175, 20)
        Me.Label127.TabIndex = 22
        Me.Label127.Text = "Setting: I8 x                   +"
        '
        'GroupBox29
        '
        Me.GroupBox29.Controls.Add(Me.nudOffsetV7)
        Me.GroupBox29.Controls.Add(Me.nudFactorV7)
        Me.GroupBox29.Controls.Add(Me.Label51)
        Me.GroupBox29.Controls.Add(Me.Label52)
        Me.GroupBox29.Controls.Add(Me.nudUmbralMinV7)
        Me.GroupBox29.Controls.Add(Me.nudUmbralMaxV7)
        Me.GroupBox29.Controls.Add(Me.Label111)
        Me.GroupBox29.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.GroupBox29.Location = New System.Drawing.Point(526, 157)
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.Size = New System.Drawing.Size(240, 144)
        Me.GroupBox29.TabIndex = 21
        Me.GroupBox29.TabStop = False
        Me.GroupBox29.Text = "Voltage V7"
        '
        'nudOffsetV7
        '
        Me.nudOffsetV7.DecimalPlaces = 2
        Me.nudOffsetV7.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudOffsetV7.Location = New System.Drawing.Point(174, 100)
        Me.nudOffsetV7.Maximum = New Decimal(New Integer() {1569325055, 23283064, 0, 131072})
        Me.nudOffsetV7.Minimum = New Decimal(New Integer() {1569325055, 23283064, 0, -2147352576})
        Me.nudOffsetV7.Name = "nudOffsetV7"
        Me.nudOffsetV7.Size = New System.Drawing.Size(60, 26)
        Me.nudOffsetV7.TabIndex = 23
        '
        'nudFactorV7
        '
        Me.nudFactorV7.DecimalPlaces = 2
        Me.nudFactorV7.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudFactorV7.Location = New System.Drawing.Point(99, 100)
        Me.nudFactorV7.Maximum = New Decimal(New Integer() {1569325055, 23283064, 0, 131072})
        Me.nudFactorV7.Name = "nudFactorV7"
        Me.nudFactorV7.Size = New System.Drawing.Size(60, 26)
        Me.nudFactorV7.TabIndex = 24
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(2, 71)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(132, 20)
        Me.Label51.TabIndex = 18
        Me.Label51.Text = "Disable alarm (V)"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(2, 39)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(129, 20)
        Me.Label52.TabIndex = 18
        Me.Label52.Text = "Enable alarm (V)"
        '
        'nudUmbralMinV7
        '
        Me.nudUmbralMinV7.DecimalPlaces = 2
        Me.nudUmbralMinV7.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudUmbralMinV7.Location = New System.Drawing.Point(174, 68)
        Me.nudUmbralMinV7.Maximum = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.nudUmbralMinV7.Name = "nudUmbralMinV7"
        Me.nudUmbralMinV7.Size = New System.Drawing.Size(60, 26)
        Me.nudUmbralMinV7.TabIndex = 20
        '
        'nudUmbralMaxV7
        '
        Me.nudUmbralMaxV7.DecimalPlaces = 2
        Me.nudUmbralMaxV7.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudUmbralMaxV7.Location = New System.Drawing.Point(174, 36)
        Me.nudUmbralMaxV7.Maximum = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.nudUmbralMaxV7.Name = "nudUmbralMaxV7"
        Me.nudUmbralMaxV7.Size = New System.Drawing.Size(60, 26)
        Me.nudUmbralMaxV7.TabIndex = 20
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.Location = New System.Drawing.Point(2, 103)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(173, 20)
        Me.Label111.TabIndex = 22
        Me.Label111.Text = "Setting: V7 x                 +"
        '
        'GroupBox30
        '
        Me.GroupBox30.Controls.Add(Me.nudOffsetV2)
        Me.GroupBox30.Controls.Add(Me.nudFactorV2)
        Me.GroupBox30.Controls.Add(Me.Label53)
        Me.GroupBox30.Controls.Add(Me.Label54)
        Me.GroupBox30.Controls.Add(Me.nudUmbralMinV2)
        Me.GroupBox30.Controls.Add(Me.nudUmbralMaxV2)
        Me.GroupBox30.Controls.Add(Me.Label101)
        Me.GroupBox30.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.GroupBox30.Location = New System.Drawing.Point(270, 6)
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.Size = New System.Drawing.Size(240, 144)
        Me.GroupBox30.TabIndex = 21
        Me.GroupBox30.TabStop = False
        Me.GroupBox30.Text = "Voltage V2"
        '
        'nudOffsetV2
        '
        Me.nudOffsetV2.DecimalPlaces = 2
        Me.nudOffsetV2.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudOffsetV2.Location = New System.Drawing.Point(174, 100)
        Me.nudOffsetV2.Maximum = New Decimal(New Integer() {1569325055, 23283064, 0, 131072})
        Me.nudOffsetV2.Minimum = New Decimal(New Integer() {1569325055, 23283064, 0, -2147352576})
        Me.nudOffsetV2.Name = "nudOffsetV2"
        Me.nudOffsetV2.Size = New System.Drawing.Size(60, 26)
        Me.nudOffsetV2.TabIndex = 23
        '
        'nudFactorV2
        '
        Me.nudFactorV2.DecimalPlaces = 2
        Me.nudFactorV2.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudFactorV2.Location = New System.Drawing.Point(99, 100)
        Me.nudFactorV2.Maximum = New Decimal(New Integer() {1569325055, 23283064, 0, 131072})
        Me.nudFactorV2.Name = "nudFactorV2"
        Me.nudFactorV2.Size = New System.Drawing.Size(60, 26)
        Me.nudFactorV2.TabIndex = 24
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(2, 71)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(132, 20)
        Me.Label53.TabIndex = 18
        Me.Label53.Text = "Disable alarm (V)"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(2, 39)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(129, 20)
        Me.Label54.TabIndex = 18
        Me.Label54.Text = "Enable alarm (V)"
        '
        'nudUmbralMinV2
        '
        Me.nudUmbralMinV2.DecimalPlaces = 2
        Me.nudUmbralMinV2.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudUmbralMinV2.Location = New System.Drawing.Point(174, 68)
        Me.nudUmbralMinV2.Maximum = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.nudUmbralMinV2.Name = "nudUmbralMinV2"
        Me.nudUmbralMinV2.Size = New System.Drawing.Size(60, 26)
        Me.nudUmbralMinV2.TabIndex = 20
        '
        'nudUmbralMaxV2
        '
        Me.nudUmbralMaxV2.DecimalPlaces = 2
        Me.nudUmbralMaxV2.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudUmbralMaxV2.Location = New System.Drawing.Point(174, 36)
        Me.nudUmbralMaxV2.Maximum = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.nudUmbralMaxV2.Name = "nudUmbralMaxV2"
        Me.nudUmbralMaxV2.Size = New System.Drawing.Size(60, 26)
        Me.nudUmbralMaxV2.TabIndex = 20
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.Location = New System.Drawing.Point(2, 103)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(173, 20)
        Me.Label101.TabIndex = 22
        Me.Label101.Text = "Setting: V2 x                 +"
        '
        'GroupBox31
        '
        Me.GroupBox31.Controls.Add(Me.nudOffsetV3)
        Me.GroupBox31.Controls.Add(Me.nudFactorV3)
        Me.GroupBox31.Controls.Add(Me.Label55)
        Me.GroupBox31.Controls.Add(Me.Label56)
        Me.GroupBox31.Controls.Add(Me.nudUmbralMinV3)
        Me.GroupBox31.Controls.Add(Me.nudUmbralMaxV3)
        Me.GroupBox31.Controls.Add(Me.Label103)
        Me.GroupBox31.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.GroupBox31.Location = New System.Drawing.Point(526, 6)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.Size = New System.Drawing.Size(240, 144)
        Me.GroupBox31.TabIndex = 21
        Me.GroupBox31.TabStop = False
        Me.GroupBox31.Text = "Voltage V3"
        '
        'nudOffsetV3
        '
        Me.nudOffsetV3.DecimalPlaces = 2
        Me.nudOffsetV3.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudOffsetV3.Location = New System.Drawing.Point(174, 100)
        Me.nudOffsetV3.Maximum = New Decimal(New Integer() {1569325055, 23283064, 0, 131072})
        Me.nudOffsetV3.Minimum = New Decimal(New Integer() {1569325055, 23283064, 0, -2147352576})
        Me.nudOffsetV3.Name = "nudOffsetV3"
        Me.nudOffsetV3.Size = New System.Drawing.Size(60, 26)
        Me.nudOffsetV3.TabIndex = 23
        '
        'nudFactorV3
        '
        Me.nudFactorV3.DecimalPlaces = 2
        Me.nudFactorV3.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudFactorV3.Location = New System.Drawing.Point(99, 100)
        Me.nudFactorV3.Maximum = New Decimal(New Integer() {1569325055, 23283064, 0, 131072})
        Me.nudFactorV3.Name = "nudFactorV3"
        Me.nudFactorV3.Size = New System.Drawing.Size(60, 26)
        Me.nudFactorV3.TabIndex = 24
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(2, 71)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(132, 20)
        Me.Label55.TabIndex = 18
        Me.Label55.Text = "Disable alarm (V)"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(2, 39)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(129, 20)
        Me.Label56.TabIndex = 18
        Me.Label56.Text = "Enable alarm (V)"
        '
        'nudUmbralMinV3
        '
        Me.nudUmbralMinV3.DecimalPlaces = 2
        Me.nudUmbralMinV3.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudUmbralMinV3.Location = New System.Drawing.Point(174, 68)
        Me.nudUmbralMinV3.Maximum = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.nudUmbralMinV3.Name = "nudUmbralMinV3"
        Me.nudUmbralMinV3.Size = New System.Drawing.Size(60, 26)
        Me.nudUmbralMinV3.TabIndex = 20
        '
        'nudUmbralMaxV3
        '
        Me.nudUmbralMaxV3.DecimalPlaces = 2
        Me.nudUmbralMaxV3.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudUmbralMaxV3.Location = New System.Drawing.Point(174, 36)
        Me.nudUmbralMaxV3.Maximum = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.nudUmbralMaxV3.Name = "nudUmbralMaxV3"
        Me.nudUmbralMaxV3.Size = New System.Drawing.Size(60, 26)
        Me.nudUmbralMaxV3.TabIndex = 20
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.Location = New System.Drawing.Point(2, 103)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(173, 20)
        Me.Label103.TabIndex = 22
        Me.Label103.Text = "Setting: V3 x                 +"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(10, 59)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1040, 648)
        Me.TabControl1.TabIndex = 22
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.GroupBox6)
        Me.TabPage1.Controls.Add(Me.GroupBox41)
        Me.TabPage1.Controls.Add(Me.GroupBox37)
        Me.TabPage1.Controls.Add(Me.GroupBox33)
        Me.TabPage1.Controls.Add(Me.GroupBox40)
        Me.TabPage1.Controls.Add(Me.GroupBox36)
        Me.TabPage1.Controls.Add(Me.GroupBox4)
        Me.TabPage1.Controls.Add(Me.GroupBox39)
        Me.TabPage1.Controls.Add(Me.GroupBox35)
        Me.TabPage1.Controls.Add(Me.GroupBox38)
        Me.TabPage1.Controls.Add(Me.GroupBox7)
        Me.TabPage1.Controls.Add(Me.GroupBox34)
        Me.TabPage1.Controls.Add(Me.GroupBox5)
        Me.TabPage1.Controls.Add(Me.GroupBox32)
        Me.TabPage1.Controls.Add(Me.GroupBox8)
        Me.TabPage1.Location = New System.Drawing.Point(4, 29)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1032, 615)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "  INPUTS  "
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox41
        '
        Me.GroupBox41.Controls.Add(Me.rbnCloseEntrada16)
        Me.GroupBox41.Controls.Add(Me.rbnOpenEntrada16)
        Me.GroupBox41.Controls.Add(Me.Label84)
        Me.GroupBox41.Controls.Add(Me.Label85)
        Me.GroupBox41.Controls.Add(Me.Label86)
        Me.GroupBox41.Controls.Add(Me.nudTempoEntrada16)
        Me.GroupBox41.Controls.Add(Me.nudRemaEntrada16)
        Me.GroupBox41.Controls.Add(Me.cmbTipoEntrada16)
        Me.GroupBox41.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox41.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.GroupBox41.Location = New System.Drawing.Point(782, 459)
        Me.GroupBox41.Name = "GroupBox41"
        Me.GroupBox41.Size = New System.Drawing.Size(240, 144)
        Me.GroupBox41.TabIndex = 21
        Me.GroupBox41.TabStop = False
        Me.GroupBox41.Text = "Input 16"
        '
        'rbnCloseEntrada16
        '
        Me.rbnCloseEntrada16.AutoSize = True
        Me.rbnCloseEntrada16.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnCloseEntrada16.Location = New System.Drawing.Point(136, 114)
        Me.rbnCloseEntrada16.Name = "rbnCloseEntrada16"
        Me.rbnCloseEntrada16.Size = New System.Drawing.Size(58, 24)
        Me.rbnCloseEntrada16.TabIndex = 21
        Me.rbnCloseEntrada16.Text = "N.C."
        Me.rbnCloseEntrada16.UseVisualStyleBackColor = True
        '
        'rbnOpenEntrada16
        '
        Me.rbnOpenEntrada16.AutoSize = True
        Me.rbnOpenEntrada16.Checked = True
        Me.rbnOpenEntrada16.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnOpenEntrada16.Location = New System.Drawing.Point(43, 114)
        Me.rbnOpenEntrada16.Name = "rbnOpenEntrada16"
        Me.rbnOpenEntrada16.Size = New System.Drawing.Size(59, 24)
        Me.rbnOpenEntrada16.TabIndex = 21
        Me.rbnOpenEntrada16.TabStop = True
        Me.rbnOpenEntrada16.Text = "N.O."
        Me.rbnOpenEntrada16.UseVisualStyleBackColor = True
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(6, 56)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(72, 20)
        Me.Label84.TabIndex = 18
        Me.Label84.Text = "Timing (s)"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.Location = New System.Drawing.Point(6, 85)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(138, 20)
        Me.Label85.TabIndex = 18
        Me.Label85.Text = "Remanence (min)"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.Location = New System.Drawing.Point(6, 25)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(42, 20)
        Me.Label86.TabIndex = 18
        Me.Label86.Text = "Type"
        '
        'nudTempoEntrada16
        '
        Me.nudTempoEntrada16.DecimalPlaces = 1
        Me.nudTempoEntrada16.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudTempoEntrada16.Location = New System.Drawing.Point(150, 53)
        Me.nudTempoEntrada16.Maximum = New Decimal(New Integer() {65535, 0, 0, 65536})
        Me.nudTempoEntrada16.Name = "nudTempoEntrada16"
        Me.nudTempoEntrada16.Size = New System.Drawing.Size(76, 26)
        Me.nudTempoEntrada16.TabIndex = 20
        '
        'nudRemaEntrada16
        '
        Me.nudRemaEntrada16.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudRemaEntrada16.Location = New System.Drawing.Point(150, 82)
        Me.nudRemaEntrada16.Maximum = New Decimal(New Integer() {256, 0, 0, 0})
        Me.nudRemaEntrada16.Name = "nudRemaEntrada16"
        Me.nudRemaEntrada16.Size = New System.Drawing.Size(76, 26)
        Me.nudRemaEntrada16.TabIndex = 20
        '
        'cmbTipoEntrada16
        '
        Me.cmbTipoEntrada16.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTipoEntrada16.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTipoEntrada16.FormattingEnabled = True
        Me.cmbTipoEntrada16.Items.AddRange(New Object() {"Disabled", "Monostable", "Bistable"})
        Me.cmbTipoEntrada16.Location = New System.Drawing.Point(104, 21)
        Me.cmbTipoEntrada16.Name = "cmbTipoEntrada16"
        Me.cmbTipoEntrada16.Size = New System.Drawing.Size(122, 28)
        Me.cmbTipoEntrada16.TabIndex = 19
        '
        'GroupBox37
        '
        Me.GroupBox37.Controls.Add(Me.rbnCloseEntrada12)
        Me.GroupBox37.Controls.Add(Me.rbnOpenEntrada12)
        Me.GroupBox37.Controls.Add(Me.Label72)
        Me.GroupBox37.Controls.Add(Me.Label73)
        Me.GroupBox37.Controls.Add(Me.Label74)
        Me.GroupBox37.Controls.Add(Me.nudTempoEntrada12)
        Me.GroupBox37.Controls.Add(Me.nudRemaEntrada12)
        Me.GroupBox37.Controls.Add(Me.cmbTipoEntrada12)
        Me.GroupBox37.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox37.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.GroupBox37.Location = New System.Drawing.Point(782, 308)
        Me.GroupBox37.Name = "GroupBox37"
        Me.GroupBox37.Size = New System.Drawing.Size(240, 144)
        Me.GroupBox37.TabIndex = 21
        Me.GroupBox37.TabStop = False
        Me.GroupBox37.Text = "Input 12"
        '
        'rbnCloseEntrada12
        '
        Me.rbnCloseEntrada12.AutoSize = True
        Me.rbnCloseEntrada12.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnCloseEntrada12.Location = New System.Drawing.Point(136, 114)
        Me.rbnCloseEntrada12.Name = "rbnCloseEntrada12"
        Me.rbnCloseEntrada12.Size = New System.Drawing.Size(58, 24)
        Me.rbnCloseEntrada12.TabIndex = 21
        Me.rbnCloseEntrada12.Text = "N.C."
        Me.rbnCloseEntrada12.UseVisualStyleBackColor = True
        '
        'rbnOpenEntrada12
        '
        Me.rbnOpenEntrada12.AutoSize = True
        Me.rbnOpenEntrada12.Checked = True
        Me.rbnOpenEntrada12.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnOpenEntrada12.Location = New System.Drawing.Point(43, 114)
        Me.rbnOpenEntrada12.Name = "rbnOpenEntrada12"
        Me.rbnOpenEntrada12.Size = New System.Drawing.Size(59, 24)
        Me.rbnOpenEntrada12.TabIndex = 21
        Me.rbnOpenEntrada12.TabStop = True
        Me.rbnOpenEntrada12.Text = "N.O."
        Me.rbnOpenEntrada12.UseVisualStyleBackColor = True
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(6, 56)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(72, 20)
        Me.Label72.TabIndex = 18
        Me.Label72.Text = "Timing (s)"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(6, 85)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(138, 20)
        Me.Label73.TabIndex = 18
        Me.Label73.Text = "Remanence (min)"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(6, 25)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(42, 20)
        Me.Label74.TabIndex = 18
        Me.Label74.Text = "Type"
        '
        'nudTempoEntrada12
        '
        Me.nudTempoEntrada12.DecimalPlaces = 1
        Me.nudTempoEntrada12.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudTempoEntrada12.Location = New System.Drawing.Point(150, 53)
        Me.nudTempoEntrada12.Maximum = New Decimal(New Integer() {65535, 0, 0, 65536})
        Me.nudTempoEntrada12.Name = "nudTempoEntrada12"
        Me.nudTempoEntrada12.Size = New System.Drawing.Size(76, 26)
        Me.nudTempoEntrada12.TabIndex = 20
        '
        'nudRemaEntrada12
        '
        Me.nudRemaEntrada12.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudRemaEntrada12.Location = New System.Drawing.Point(150, 82)
        Me.nudRemaEntrada12.Maximum = New Decimal(New Integer() {256, 0, 0, 0})
        Me.nudRemaEntrada12.Name = "nudRemaEntrada12"
        Me.nudRemaEntrada12.Size = New System.Drawing.Size(76, 26)
        Me.nudRemaEntrada12.TabIndex = 20
        '
        'cmbTipoEntrada12
        '
        Me.cmbTipoEntrada12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTipoEntrada12.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTipoEntrada12.FormattingEnabled = True
        Me.cmbTipoEntrada12.Items.AddRange(New Object() {"Disabled", "Monostable", "Bistable"})
        Me.cmbTipoEntrada12.Location = New System.Drawing.Point(104, 21)
        Me.cmbTipoEntrada12.Name = "cmbTipoEntrada12"
        Me.cmbTipoEntrada12.Size = New System.Drawing.Size(122, 28)
        Me.cmbTipoEntrada12.TabIndex = 19
        '
        'GroupBox33
        '
        Me.GroupBox33.Controls.Add(Me.rbnCloseEntrada8)
        Me.GroupBox33.Controls.Add(Me.rbnOpenEntrada8)
        Me.GroupBox33.Controls.Add(Me.Label60)
        Me.GroupBox33.Controls.Add(Me.Label61)
        Me.GroupBox33.Controls.Add(Me.Label62)
        Me.GroupBox33.Controls.Add(Me.nudTempoEntrada8)
        Me.GroupBox33.Controls.Add(Me.nudRemaEntrada8)
        Me.GroupBox33.Controls.Add(Me.cmbTipoEntrada8)
        Me.GroupBox33.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.GroupBox33.Location = New System.Drawing.Point(782, 157)
        Me.GroupBox33.Name = "GroupBox33"
        Me.GroupBox33.Size = New System.Drawing.Size(240, 144)
        Me.GroupBox33.TabIndex = 21
        Me.GroupBox33.TabStop = False
        Me.GroupBox33.Text = "Input 8"
        '
        'rbnCloseEntrada8
        '
        Me.rbnCloseEntrada8.AutoSize = True
    End Sub

#End Region

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Me.rbnCloseEntrada8.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnCloseEntrada8.Location = New System.Drawing.Point(136, 114)
        Me.rbnCloseEntrada8.Name = "rbnCloseEntrada8"
        Me.rbnCloseEntrada8.Size = New System.Drawing.Size(58, 24)
        Me.rbnCloseEntrada8.TabIndex = 21
        Me.rbnCloseEntrada8.Text = "N.C."
        Me.rbnCloseEntrada8.UseVisualStyleBackColor = True
        '
        'rbnOpenEntrada8
        '
        Me.rbnOpenEntrada8.AutoSize = True
        Me.rbnOpenEntrada8.Checked = True
        Me.rbnOpenEntrada8.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnOpenEntrada8.Location = New System.Drawing.Point(43, 114)
        Me.rbnOpenEntrada8.Name = "rbnOpenEntrada8"
        Me.rbnOpenEntrada8.Size = New System.Drawing.Size(59, 24)
        Me.rbnOpenEntrada8.TabIndex = 21
        Me.rbnOpenEntrada8.TabStop = True
        Me.rbnOpenEntrada8.Text = "N.O."
        Me.rbnOpenEntrada8.UseVisualStyleBackColor = True
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(6, 56)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(72, 20)
        Me.Label60.TabIndex = 18
        Me.Label60.Text = "Timing (s)"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(6, 85)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(138, 20)
        Me.Label61.TabIndex = 18
        Me.Label61.Text = "Remanence (min)"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(6, 25)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(42, 20)
        Me.Label62.TabIndex = 18
        Me.Label62.Text = "Type"
        '
        'nudTempoEntrada8
        '
        Me.nudTempoEntrada8.DecimalPlaces = 1
        Me.nudTempoEntrada8.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudTempoEntrada8.Location = New System.Drawing.Point(150, 53)
        Me.nudTempoEntrada8.Maximum = New Decimal(New Integer() {65535, 0, 0, 65536})
        Me.nudTempoEntrada8.Name = "nudTempoEntrada8"
        Me.nudTempoEntrada8.Size = New System.Drawing.Size(76, 26)
        Me.nudTempoEntrada8.TabIndex = 20
        '
        'nudRemaEntrada8
        '
        Me.nudRemaEntrada8.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudRemaEntrada8.Location = New System.Drawing.Point(150, 82)
        Me.nudRemaEntrada8.Maximum = New Decimal(New Integer() {256, 0, 0, 0})
        Me.nudRemaEntrada8.Name = "nudRemaEntrada8"
        Me.nudRemaEntrada8.Size = New System.Drawing.Size(76, 26)
        Me.nudRemaEntrada8.TabIndex = 20
        '
        'cmbTipoEntrada8
        '
        Me.cmbTipoEntrada8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTipoEntrada8.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTipoEntrada8.FormattingEnabled = True
        Me.cmbTipoEntrada8.Items.AddRange(New Object() {"Disabled", "Monostable", "Bistable"})
        Me.cmbTipoEntrada8.Location = New System.Drawing.Point(104, 21)
        Me.cmbTipoEntrada8.Name = "cmbTipoEntrada8"
        Me.cmbTipoEntrada8.Size = New System.Drawing.Size(122, 28)
        Me.cmbTipoEntrada8.TabIndex = 19
        '
        'GroupBox40
        '
        Me.GroupBox40.Controls.Add(Me.rbnCloseEntrada13)
        Me.GroupBox40.Controls.Add(Me.rbnOpenEntrada13)
        Me.GroupBox40.Controls.Add(Me.Label81)
        Me.GroupBox40.Controls.Add(Me.Label82)
        Me.GroupBox40.Controls.Add(Me.Label83)
        Me.GroupBox40.Controls.Add(Me.nudTempoEntrada13)
        Me.GroupBox40.Controls.Add(Me.nudRemaEntrada13)
        Me.GroupBox40.Controls.Add(Me.cmbTipoEntrada13)
        Me.GroupBox40.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox40.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.GroupBox40.Location = New System.Drawing.Point(14, 459)
        Me.GroupBox40.Name = "GroupBox40"
        Me.GroupBox40.Size = New System.Drawing.Size(240, 144)
        Me.GroupBox40.TabIndex = 21
        Me.GroupBox40.TabStop = False
        Me.GroupBox40.Text = "Input 13"
        '
        'rbnCloseEntrada13
        '
        Me.rbnCloseEntrada13.AutoSize = True
        Me.rbnCloseEntrada13.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnCloseEntrada13.Location = New System.Drawing.Point(136, 114)
        Me.rbnCloseEntrada13.Name = "rbnCloseEntrada13"
        Me.rbnCloseEntrada13.Size = New System.Drawing.Size(58, 24)
        Me.rbnCloseEntrada13.TabIndex = 21
        Me.rbnCloseEntrada13.Text = "N.C."
        Me.rbnCloseEntrada13.UseVisualStyleBackColor = True
        '
        'rbnOpenEntrada13
        '
        Me.rbnOpenEntrada13.AutoSize = True
        Me.rbnOpenEntrada13.Checked = True
        Me.rbnOpenEntrada13.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnOpenEntrada13.Location = New System.Drawing.Point(43, 114)
        Me.rbnOpenEntrada13.Name = "rbnOpenEntrada13"
        Me.rbnOpenEntrada13.Size = New System.Drawing.Size(59, 24)
        Me.rbnOpenEntrada13.TabIndex = 21
        Me.rbnOpenEntrada13.TabStop = True
        Me.rbnOpenEntrada13.Text = "N.O."
        Me.rbnOpenEntrada13.UseVisualStyleBackColor = True
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.Location = New System.Drawing.Point(6, 56)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(72, 20)
        Me.Label81.TabIndex = 18
        Me.Label81.Text = "Timing (s)"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.Location = New System.Drawing.Point(6, 85)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(138, 20)
        Me.Label82.TabIndex = 18
        Me.Label82.Text = "Remanence (min)"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(6, 25)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(42, 20)
        Me.Label83.TabIndex = 18
        Me.Label83.Text = "Type"
        '
        'nudTempoEntrada13
        '
        Me.nudTempoEntrada13.DecimalPlaces = 1
        Me.nudTempoEntrada13.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudTempoEntrada13.Location = New System.Drawing.Point(150, 53)
        Me.nudTempoEntrada13.Maximum = New Decimal(New Integer() {65535, 0, 0, 65536})
        Me.nudTempoEntrada13.Name = "nudTempoEntrada13"
        Me.nudTempoEntrada13.Size = New System.Drawing.Size(76, 26)
        Me.nudTempoEntrada13.TabIndex = 20
        '
        'nudRemaEntrada13
        '
        Me.nudRemaEntrada13.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudRemaEntrada13.Location = New System.Drawing.Point(150, 82)
        Me.nudRemaEntrada13.Maximum = New Decimal(New Integer() {256, 0, 0, 0})
        Me.nudRemaEntrada13.Name = "nudRemaEntrada13"
        Me.nudRemaEntrada13.Size = New System.Drawing.Size(76, 26)
        Me.nudRemaEntrada13.TabIndex = 20
        '
        'cmbTipoEntrada13
        '
        Me.cmbTipoEntrada13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTipoEntrada13.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTipoEntrada13.FormattingEnabled = True
        Me.cmbTipoEntrada13.Items.AddRange(New Object() {"Disabled", "Monostable", "Bistable"})
        Me.cmbTipoEntrada13.Location = New System.Drawing.Point(104, 21)
        Me.cmbTipoEntrada13.Name = "cmbTipoEntrada13"
        Me.cmbTipoEntrada13.Size = New System.Drawing.Size(122, 28)
        Me.cmbTipoEntrada13.TabIndex = 19
        '
        'GroupBox36
        '
        Me.GroupBox36.Controls.Add(Me.rbnCloseEntrada9)
        Me.GroupBox36.Controls.Add(Me.rbnOpenEntrada9)
        Me.GroupBox36.Controls.Add(Me.Label69)
        Me.GroupBox36.Controls.Add(Me.Label70)
        Me.GroupBox36.Controls.Add(Me.Label71)
        Me.GroupBox36.Controls.Add(Me.nudTempoEntrada9)
        Me.GroupBox36.Controls.Add(Me.nudRemaEntrada9)
        Me.GroupBox36.Controls.Add(Me.cmbTipoEntrada9)
        Me.GroupBox36.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox36.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.GroupBox36.Location = New System.Drawing.Point(14, 308)
        Me.GroupBox36.Name = "GroupBox36"
        Me.GroupBox36.Size = New System.Drawing.Size(240, 144)
        Me.GroupBox36.TabIndex = 21
        Me.GroupBox36.TabStop = False
        Me.GroupBox36.Text = "Input 9"
        '
        'rbnCloseEntrada9
        '
        Me.rbnCloseEntrada9.AutoSize = True
        Me.rbnCloseEntrada9.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnCloseEntrada9.Location = New System.Drawing.Point(136, 114)
        Me.rbnCloseEntrada9.Name = "rbnCloseEntrada9"
        Me.rbnCloseEntrada9.Size = New System.Drawing.Size(58, 24)
        Me.rbnCloseEntrada9.TabIndex = 21
        Me.rbnCloseEntrada9.Text = "N.C."
        Me.rbnCloseEntrada9.UseVisualStyleBackColor = True
        '
        'rbnOpenEntrada9
        '
        Me.rbnOpenEntrada9.AutoSize = True
        Me.rbnOpenEntrada9.Checked = True
        Me.rbnOpenEntrada9.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnOpenEntrada9.Location = New System.Drawing.Point(43, 114)
        Me.rbnOpenEntrada9.Name = "rbnOpenEntrada9"
        Me.rbnOpenEntrada9.Size = New System.Drawing.Size(59, 24)
        Me.rbnOpenEntrada9.TabIndex = 21
        Me.rbnOpenEntrada9.TabStop = True
        Me.rbnOpenEntrada9.Text = "N.O."
        Me.rbnOpenEntrada9.UseVisualStyleBackColor = True
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(6, 56)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(72, 20)
        Me.Label69.TabIndex = 18
        Me.Label69.Text = "Timing (s)"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(6, 85)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(138, 20)
        Me.Label70.TabIndex = 18
        Me.Label70.Text = "Remanence (min)"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(6, 25)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(42, 20)
        Me.Label71.TabIndex = 18
        Me.Label71.Text = "Type"
        '
        'nudTempoEntrada9
        '
        Me.nudTempoEntrada9.DecimalPlaces = 1
        Me.nudTempoEntrada9.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudTempoEntrada9.Location = New System.Drawing.Point(150, 53)
        Me.nudTempoEntrada9.Maximum = New Decimal(New Integer() {65535, 0, 0, 65536})
        Me.nudTempoEntrada9.Name = "nudTempoEntrada9"
        Me.nudTempoEntrada9.Size = New System.Drawing.Size(76, 26)
        Me.nudTempoEntrada9.TabIndex = 20
        '
        'nudRemaEntrada9
        '
        Me.nudRemaEntrada9.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudRemaEntrada9.Location = New System.Drawing.Point(150, 82)
        Me.nudRemaEntrada9.Maximum = New Decimal(New Integer() {256, 0, 0, 0})
        Me.nudRemaEntrada9.Name = "nudRemaEntrada9"
        Me.nudRemaEntrada9.Size = New System.Drawing.Size(76, 26)
        Me.nudRemaEntrada9.TabIndex = 20
        '
        'cmbTipoEntrada9
        '
        Me.cmbTipoEntrada9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTipoEntrada9.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTipoEntrada9.FormattingEnabled = True
        Me.cmbTipoEntrada9.Items.AddRange(New Object() {"Disabled", "Monostable", "Bistable"})
        Me.cmbTipoEntrada9.Location = New System.Drawing.Point(104, 21)
        Me.cmbTipoEntrada9.Name = "cmbTipoEntrada9"
        Me.cmbTipoEntrada9.Size = New System.Drawing.Size(122, 28)
        Me.cmbTipoEntrada9.TabIndex = 19
        '
        'GroupBox39
        '
        Me.GroupBox39.Controls.Add(Me.rbnCloseEntrada14)
        Me.GroupBox39.Controls.Add(Me.rbnOpenEntrada14)
        Me.GroupBox39.Controls.Add(Me.Label78)
        Me.GroupBox39.Controls.Add(Me.Label79)
        Me.GroupBox39.Controls.Add(Me.Label80)
        Me.GroupBox39.Controls.Add(Me.nudTempoEntrada14)
        Me.GroupBox39.Controls.Add(Me.nudRemaEntrada14)
        Me.GroupBox39.Controls.Add(Me.cmbTipoEntrada14)
        Me.GroupBox39.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox39.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.GroupBox39.Location = New System.Drawing.Point(270, 459)
        Me.GroupBox39.Name = "GroupBox39"
        Me.GroupBox39.Size = New System.Drawing.Size(240, 144)
        Me.GroupBox39.TabIndex = 21
        Me.GroupBox39.TabStop = False
        Me.GroupBox39.Text = "Input 14"
        '
        'rbnCloseEntrada14
        '
        Me.rbnCloseEntrada14.AutoSize = True
        Me.rbnCloseEntrada14.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnCloseEntrada14.Location = New System.Drawing.Point(136, 114)
        Me.rbnCloseEntrada14.Name = "rbnCloseEntrada14"
        Me.rbnCloseEntrada14.Size = New System.Drawing.Size(58, 24)
        Me.rbnCloseEntrada14.TabIndex = 21
        Me.rbnCloseEntrada14.Text = "N.C."
        Me.rbnCloseEntrada14.UseVisualStyleBackColor = True
        '
        'rbnOpenEntrada14
        '
        Me.rbnOpenEntrada14.AutoSize = True
        Me.rbnOpenEntrada14.Checked = True
        Me.rbnOpenEntrada14.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnOpenEntrada14.Location = New System.Drawing.Point(43, 114)
        Me.rbnOpenEntrada14.Name = "rbnOpenEntrada14"
        Me.rbnOpenEntrada14.Size = New System.Drawing.Size(59, 24)
        Me.rbnOpenEntrada14.TabIndex = 21
        Me.rbnOpenEntrada14.TabStop = True
        Me.rbnOpenEntrada14.Text = "N.O."
        Me.rbnOpenEntrada14.UseVisualStyleBackColor = True
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(6, 56)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(72, 20)
        Me.Label78.TabIndex = 18
        Me.Label78.Text = "Timing (s)"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(6, 85)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(138, 20)
        Me.Label79.TabIndex = 18
        Me.Label79.Text = "Remanence (min)"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(6, 25)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(42, 20)
        Me.Label80.TabIndex = 18
        Me.Label80.Text = "Type"
        '
        'nudTempoEntrada14
        '
        Me.nudTempoEntrada14.DecimalPlaces = 1
        Me.nudTempoEntrada14.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudTempoEntrada14.Location = New System.Drawing.Point(150, 53)
        Me.nudTempoEntrada14.Maximum = New Decimal(New Integer() {65535, 0, 0, 65536})
        Me.nudTempoEntrada14.Name = "nudTempoEntrada14"
        Me.nudTempoEntrada14.Size = New System.Drawing.Size(76, 26)
        Me.nudTempoEntrada14.TabIndex = 20
        '
        'nudRemaEntrada14
        '
        Me.nudRemaEntrada14.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudRemaEntrada14.Location = New System.Drawing.Point(150, 82)
        Me.nudRemaEntrada14.Maximum = New Decimal(New Integer() {256, 0, 0, 0})
        Me.nudRemaEntrada14.Name = "nudRemaEntrada14"
        Me.nudRemaEntrada14.Size = New System.Drawing.Size(76, 26)
        Me.nudRemaEntrada14.TabIndex = 20
        '
        'cmbTipoEntrada14
        '
        Me.cmbTipoEntrada14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTipoEntrada14.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTipoEntrada14.FormattingEnabled = True
        Me.cmbTipoEntrada14.Items.AddRange(New Object() {"Disabled", "Monostable", "Bistable"})
        Me.cmbTipoEntrada14.Location = New System.Drawing.Point(104, 21)
        Me.cmbTipoEntrada14.Name = "cmbTipoEntrada14"
        Me.cmbTipoEntrada14.Size = New System.Drawing.Size(122, 28)
        Me.cmbTipoEntrada14.TabIndex = 19
        '
        'GroupBox35
        '
        Me.GroupBox35.Controls.Add(Me.rbnCloseEntrada10)
        Me.GroupBox35.Controls.Add(Me.rbnOpenEntrada10)
        Me.GroupBox35.Controls.Add(Me.Label66)
        Me.GroupBox35.Controls.Add(Me.Label67)
        Me.GroupBox35.Controls.Add(Me.Label68)
        Me.GroupBox35.Controls.Add(Me.nudTempoEntrada10)
        Me.GroupBox35.Controls.Add(Me.nudRemaEntrada10)
        Me.GroupBox35.Controls.Add(Me.cmbTipoEntrada10)
        Me.GroupBox35.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox35.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.GroupBox35.Location = New System.Drawing.Point(270, 308)
        Me.GroupBox35.Name = "GroupBox35"
        Me.GroupBox35.Size = New System.Drawing.Size(240, 144)
        Me.GroupBox35.TabIndex = 21
        Me.GroupBox35.TabStop = False
        Me.GroupBox35.Text = "Input 10"
        '
        'rbnCloseEntrada10
        '
        Me.rbnCloseEntrada10.AutoSize = True
        Me.rbnCloseEntrada10.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnCloseEntrada10.Location = New System.Drawing.Point(136, 114)
        Me.rbnCloseEntrada10.Name = "rbnCloseEntrada10"
        Me.rbnCloseEntrada10.Size = New System.Drawing.Size(58, 24)
        Me.rbnCloseEntrada10.TabIndex = 21
        Me.rbnCloseEntrada10.Text = "N.C."
        Me.rbnCloseEntrada10.UseVisualStyleBackColor = True
        '
        'rbnOpenEntrada10
        '
        Me.rbnOpenEntrada10.AutoSize = True
        Me.rbnOpenEntrada10.Checked = True
        Me.rbnOpenEntrada10.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnOpenEntrada10.Location = New System.Drawing.Point(43, 114)
        Me.rbnOpenEntrada10.Name = "rbnOpenEntrada10"
        Me.rbnOpenEntrada10.Size = New System.Drawing.Size(59, 24)
        Me.rbnOpenEntrada10.TabIndex = 21
        Me.rbnOpenEntrada10.TabStop = True
        Me.rbnOpenEntrada10.Text = "N.O."
        Me.rbnOpenEntrada10.UseVisualStyleBackColor = True
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(6, 56)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(72, 20)
        Me.Label66.TabIndex = 18
        Me.Label66.Text = "Timing (s)"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(6, 85)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(138, 20)
        Me.Label67.TabIndex = 18
        Me.Label67.Text = "Remanence (min)"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(6, 25)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(42, 20)
        Me.Label68.TabIndex = 18
        Me.Label68.Text = "Type"
        '
        'nudTempoEntrada10
        '
        Me.nudTempoEntrada10.DecimalPlaces = 1
        Me.nudTempoEntrada10.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudTempoEntrada10.Location = New System.Drawing.Point(150, 53)
        Me.nudTempoEntrada10.Maximum = New Decimal(New Integer() {65535, 0, 0, 65536})
        Me.nudTempoEntrada10.Name = "nudTempoEntrada10"
        Me.nudTempoEntrada10.Size = New System.Drawing.Size(76, 26)
        Me.nudTempoEntrada10.TabIndex = 20
        '
        'nudRemaEntrada10
        '
        Me.nudRemaEntrada10.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudRemaEntrada10.Location = New System.Drawing.Point(150, 82)
        Me.nudRemaEntrada10.Maximum = New Decimal(New Integer() {256, 0, 0, 0})
        Me.nudRemaEntrada10.Name = "nudRemaEntrada10"
        Me.nudRemaEntrada10.Size = New System.Drawing.Size(76, 26)
        Me.nudRemaEntrada10.TabIndex = 20
        '
        'cmbTipoEntrada10
        '
        Me.cmbTipoEntrada10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTipoEntrada10.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTipoEntrada10.FormattingEnabled = True
        Me.cmbTipoEntrada10.Items.AddRange(New Object() {"Disabled", "Monostable", "Bistable"})
        Me.cmbTipoEntrada10.Location = New System.Drawing.Point(104, 21)
        Me.cmbTipoEntrada10.Name = "cmbTipoEntrada10"
        Me.cmbTipoEntrada10.Size = New System.Drawing.Size(122, 28)
        Me.cmbTipoEntrada10.TabIndex = 19
        '
        'GroupBox38
        '
        Me.GroupBox38.Controls.Add(Me.rbnCloseEntrada15)
        Me.GroupBox38.Controls.Add(Me.rbnOpenEntrada15)
        Me.GroupBox38.Controls.Add(Me.Label75)
        Me.GroupBox38.Controls.Add(Me.Label76)
        Me.GroupBox38.Controls.Add(Me.Label77)
        Me.GroupBox38.Controls.Add(Me.nudTempoEntrada15)
        Me.GroupBox38.Controls.Add(Me.nudRemaEntrada15)
        Me.GroupBox38.Controls.Add(Me.cmbTipoEntrada15)
        Me.GroupBox38.Enabled = False
        Me.GroupBox38.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox38.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.GroupBox38.Location = New System.Drawing.Point(526, 459)
        Me.GroupBox38.Name = "GroupBox38"
        Me.GroupBox38.Size = New System.Drawing.Size(240, 144)
        Me.GroupBox38.TabIndex = 21
        Me.GroupBox38.TabStop = False
        Me.GroupBox38.Text = "Input 15"
        '
        'rbnCloseEntrada15
        '
        Me.rbnCloseEntrada15.AutoSize = True
        Me.rbnCloseEntrada15.Enabled = False
        Me.rbnCloseEntrada15.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnCloseEntrada15.Location = New System.Drawing.Point(136, 114)
        Me.rbnCloseEntrada15.Name = "rbnCloseEntrada15"
        Me.rbnCloseEntrada15.Size = New System.Drawing.Size(58, 24)
        Me.rbnCloseEntrada15.TabIndex = 21
        Me.rbnCloseEntrada15.Text = "N.C."
        Me.rbnCloseEntrada15.UseVisualStyleBackColor = True
        '
        'rbnOpenEntrada15
        '
        Me.rbnOpenEntrada15.AutoSize = True
        Me.rbnOpenEntrada15.Checked = True
        Me.rbnOpenEntrada15.Enabled = False
        Me.rbnOpenEntrada15.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnOpenEntrada15.Location = New System.Drawing.Point(43, 114)
        Me.rbnOpenEntrada15.Name = "rbnOpenEntrada15"
        Me.rbnOpenEntrada15.Size = New System.Drawing.Size(59, 24)
        Me.rbnOpenEntrada15.TabIndex = 21
        Me.rbnOpenEntrada15.TabStop = True
        Me.rbnOpenEntrada15.Text = "N.O."
        Me.rbnOpenEntrada15.UseVisualStyleBackColor = True
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Enabled = False
        Me.Label75.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.Location = New System.Drawing.Point(6, 56)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(72, 20)
        Me.Label75.TabIndex = 18
        Me.Label75.Text = "Timing (s)"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Enabled = False
        Me.Label76.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(6, 85)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(138, 20)
        Me.Label76.TabIndex = 18
        Me.Label76.Text = "Remanence (min)"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Enabled = False
        Me.Label77.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(6, 25)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(42, 20)
        Me.Label77.TabIndex = 18
        Me.Label77.Text = "Type"
        '
        'nudTempoEntrada15
        '
        Me.nudTempoEntrada15.DecimalPlaces = 1
        Me.nudTempoEntrada15.Enabled = False
        Me.nudTempoEntrada15.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudTempoEntrada15.Location = New System.Drawing.Point(150, 53)
        Me.nudTempoEntrada15.Maximum = New Decimal(New Integer() {65535, 0, 0, 65536})
        Me.nudTempoEntrada15.Name = "nudTempoEntrada15"
        Me.nudTempoEntrada15.Size = New System.Drawing.Size(76, 26)
        Me.nudTempoEntrada15.TabIndex = 20
        '
        'nudRemaEntrada15
        '
        Me.nudRemaEntrada15.Enabled = False
        Me.nudRemaEntrada15.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudRemaEntrada15.Location = New System.Drawing.Point(150, 82)
        Me.nudRemaEntrada15.Maximum = New Decimal(New Integer() {256, 0, 0, 0})
        Me.nudRemaEntrada15.Name = "nudRemaEntrada15"
        Me.nudRemaEntrada15.Size = New System.Drawing.Size(76, 26)
        Me.nudRemaEntrada15.TabIndex = 20
        '
        'cmbTipoEntrada15
        '
        Me.cmbTipoEntrada15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTipoEntrada15.Enabled = False
        Me.cmbTipoEntrada15.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTipoEntrada15.FormattingEnabled = True
        Me.cmbTipoEntrada15.Items.AddRange(New Object() {"Disabled", "Monostable", "Bistable"})
        Me.cmbTipoEntrada15.Location = New System.Drawing.Point(104, 21)
        Me.cmbTipoEntrada15.Name = "cmbTipoEntrada15"
        Me.cmbTipoEntrada15.Size = New System.Drawing.Size(122, 28)
        Me.cmbTipoEntrada15.TabIndex = 19
        '
        'GroupBox34
        '
        Me.GroupBox34.Controls.Add(Me.rbnCloseEntrada11)
        Me.GroupBox34.Controls.Add(Me.rbnOpenEntrada11)
        Me.GroupBox34.Controls.Add(Me.Label63)
        Me.GroupBox34.Controls.Add(Me.Label64)
        Me.GroupBox34.Controls.Add(Me.Label65)
        Me.GroupBox34.Controls.Add(Me.nudTempoEntrada11)
        Me.GroupBox34.Controls.Add(Me.nudRemaEntrada11)
        Me.GroupBox34.Controls.Add(Me.cmbTipoEntrada11)
        Me.GroupBox34.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox34.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.GroupBox34.Location = New System.Drawing.Point(526, 308)
        Me.GroupBox34.Name = "GroupBox34"
        Me.GroupBox34.Size = New System.Drawing.Size(240, 144)
        Me.GroupBox34.TabIndex = 21
        Me.GroupBox34.TabStop = False
        Me.GroupBox34.Text = "Input 11"
        '
        'rbnCloseEntrada11
        '
        Me.rbnCloseEntrada11.AutoSize = True
        Me.rbnCloseEntrada11.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnCloseEntrada11.Location = New System.Drawing.Point(136, 114)
        Me.rbnCloseEntrada11.Name = "rbnCloseEntrada11"
        Me.rbnCloseEntrada11.Size = New System.Drawing.Size(58, 24)
        Me.rbnCloseEntrada11.TabIndex = 21
        Me.rbnCloseEntrada11.Text = "N.C."
        Me.rbnCloseEntrada11.UseVisualStyleBackColor = True
        '
        'rbnOpenEntrada11
        '
        Me.rbnOpenEntrada11.AutoSize = True
        Me.rbnOpenEntrada11.Checked = True
        Me.rbnOpenEntrada11.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnOpenEntrada11.Location = New System.Drawing.Point(43, 114)
        Me.rbnOpenEntrada11.Name = "rbnOpenEntrada11"
        Me.rbnOpenEntrada11.Size = New System.Drawing.Size(59, 24)
        Me.rbnOpenEntrada11.TabIndex = 21
        Me.rbnOpenEntrada11.TabStop = True
        Me.rbnOpenEntrada11.Text = "N.O."
        Me.rbnOpenEntrada11.UseVisualStyleBackColor = True
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(6, 56)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(72, 20)
        Me.Label63.TabIndex = 18
        Me.Label63.Text = "Timing (s)"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(6, 85)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(138, 20)
        Me.Label64.TabIndex = 18
        Me.Label64.Text = "Remanence (min)"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(6, 25)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(42, 20)
        Me.Label65.TabIndex = 18
        Me.Label65.Text = "Type"
        '
        'nudTempoEntrada11
        '
        Me.nudTempoEntrada11.DecimalPlaces = 1
        Me.nudTempoEntrada11.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudTempoEntrada11.Location = New System.Drawing.Point(150, 53)
        Me.nudTempoEntrada11.Maximum = New Decimal(New Integer() {65535, 0, 0, 65536})
        Me.nudTempoEntrada11.Name = "nudTempoEntrada11"
        Me.nudTempoEntrada11.Size = New System.Drawing.Size(76, 26)
        Me.nudTempoEntrada11.TabIndex = 20
        '
        'nudRemaEntrada11
        '
        Me.nudRemaEntrada11.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudRemaEntrada11.Location = New System.Drawing.Point(150, 82)
        Me.nudRemaEntrada11.Maximum = New Decimal(New Integer() {256, 0, 0, 0})
        Me.nudRemaEntrada11.Name = "nudRemaEntrada11"
        Me.nudRemaEntrada11.Size = New System.Drawing.Size(76, 26)
        Me.nudRemaEntrada11.TabIndex = 20
        '
        'cmbTipoEntrada11
        '
        Me.cmbTipoEntrada11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTipoEntrada11.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTipoEntrada11.FormattingEnabled = True
        Me.cmbTipoEntrada11.Items.AddRange(New Object() {"Disabled", "Monostable", "Bistable"})
        Me.cmbTipoEntrada11.Location = New System.Drawing.Point(104, 21)
        Me.cmbTipoEntrada11.Name = "cmbTipoEntrada11"
        Me.cmbTipoEntrada11.Size = New System.Drawing.Size(122, 28)
        Me.cmbTipoEntrada11.TabIndex = 19
        '
        'GroupBox32
        '
        Me.GroupBox32.Controls.Add(Me.rbnCloseEntrada7)
        Me.GroupBox32.Controls.Add(Me.rbnOpenEntrada7)
        Me.GroupBox32.Controls.Add(Me.Label57)
        Me.GroupBox32.Controls.Add(Me.Label58)
        Me.GroupBox32.Controls.Add(Me.Label59)
        Me.GroupBox32.Controls.Add(Me.nudTempoEntrada7)
        Me.GroupBox32.Controls.Add(Me.nudRemaEntrada7)
        Me.GroupBox32.Controls.Add(Me.cmbTipoEntrada7)
        Me.GroupBox32.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.GroupBox32.Location = New System.Drawing.Point(526, 157)
        Me.GroupBox32.Name = "GroupBox32"
        Me.GroupBox32.Size = New System.Drawing.Size(240, 144)
        Me.GroupBox32.TabIndex = 21
        Me.GroupBox32.TabStop = False
        Me.GroupBox32.Text = "Input 7"
        '
        'rbnCloseEntrada7
        '
        Me.rbnCloseEntrada7.AutoSize = True
        Me.rbnCloseEntrada7.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnCloseEntrada7.Location = New System.Drawing.Point(136, 114)
        Me.rbnCloseEntrada7.Name = "rbnCloseEntrada7"
        Me.rbnCloseEntrada7.Size = New System.Drawing.Size(58, 24)
        Me.rbnCloseEntrada7.TabIndex = 21
        Me.rbnCloseEntrada7.Text = "N.C."
        Me.rbnCloseEntrada7.UseVisualStyleBackColor = True
        '
        'rbnOpenEntrada7
        '
        Me.rbnOpenEntrada7.AutoSize = True
        Me.rbnOpenEntrada7.Checked = True
        Me.rbnOpenEntrada7.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnOpenEntrada7.Location = New System.Drawing.Point(43, 114)
        Me.rbnOpenEntrada7.Name = "rbnOpenEntrada7"
        Me.rbnOpenEntrada7.Size = New System.Drawing.Size(59, 24)
        Me.rbnOpenEntrada7.TabIndex = 21
        Me.rbnOpenEntrada7.TabStop = True
        Me.rbnOpenEntrada7.Text = "N.O."
        Me.rbnOpenEntrada7.UseVisualStyleBackColor = True
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(6, 56)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(72, 20)
        Me.Label57.TabIndex = 18
        Me.Label57.Text = "Timing (s)"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(6, 85)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(138, 20)
        Me.Label58.TabIndex = 18
        Me.Label58.Text = "Remanence (min)"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(6, 25)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(42, 20)
        Me.Label59.TabIndex = 18
        Me.Label59.Text = "Type"
        '
        'nudTempoEntrada7
        '
        Me.nudTempoEntrada7.DecimalPlaces = 1
        Me.nudTempoEntrada7.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudTempoEntrada7.Location = New System.Drawing.Point(150, 53)
        Me.nudTempoEntrada7.Maximum = New Decimal(New Integer() {65535, 0, 0, 65536})
        Me.nudTempoEntrada7.Name = "nudTempoEntrada7"
        Me.nudTempoEntrada7.Size = New System.Drawing.Size(76, 26)
        Me.nudTempoEntrada7.TabIndex = 20
        '
        'nudRemaEntrada7
        '
        Me.nudRemaEntrada7.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudRemaEntrada7.Location = New System.Drawing.Point(150, 82)
        Me.nudRemaEntrada7.Maximum = New Decimal(New Integer() {256, 0, 0, 0})
        Me.nudRemaEntrada7.Name = "nudRemaEntrada7"
        Me.nudRemaEntrada7.Size = New System.Drawing.Size(76, 26)
        Me.nudRemaEntrada7.TabIndex = 20
        '
        'cmbTipoEntrada7
        '
        Me.cmbTipoEntrada7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTipoEntrada7.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTipoEntrada7.FormattingEnabled = True
        Me.cmbTipoEntrada7.Items.AddRange(New Object() {"Disabled", "Monostable", "Bistable"})
        Me.cmbTipoEntrada7.Location = New System.Drawing.Point(104, 21)
        Me.cmbTipoEntrada7.Name = "cmbTipoEntrada7"
        Me.cmbTipoEntrada7.Size = New System.Drawing.Size(122, 28)
        Me.cmbTipoEntrada7.TabIndex = 19
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Controls.Add(Me.GroupBox19)
        Me.TabPage2.Controls.Add(Me.GroupBox14)
        Me.TabPage2.Controls.Add(Me.GroupBox13)
        Me.TabPage2.Controls.Add(Me.GroupBox9)
        Me.TabPage2.Controls.Add(Me.GroupBox47)
        Me.TabPage2.Controls.Add(Me.GroupBox43)
        Me.TabPage2.Controls.Add(Me.GroupBox46)
        Me.TabPage2.Controls.Add(Me.GroupBox18)
        Me.TabPage2.Controls.Add(Me.GroupBox15)
        Me.TabPage2.Controls.Add(Me.GroupBox12)
        Me.TabPage2.Controls.Add(Me.GroupBox10)
        Me.TabPage2.Controls.Add(Me.GroupBox17)
        Me.TabPage2.Controls.Add(Me.GroupBox16)
        Me.TabPage2.Controls.Add(Me.GroupBox44)
        Me.TabPage2.Controls.Add(Me.GroupBox42)
        Me.TabPage2.Controls.Add(Me.GroupBox11)
        Me.TabPage2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.TabPage2.Location = New System.Drawing.Point(4, 29)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1032, 615)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "  OUTPUTS  "
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox47
        '
        Me.GroupBox47.Controls.Add(Me.rbnCloseSalida17)
        Me.GroupBox47.Controls.Add(Me.rbnOpenSalida17)
        Me.GroupBox47.Controls.Add(Me.Label92)
        Me.GroupBox47.Controls.Add(Me.nudTiempoSalida17)
        Me.GroupBox47.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox47.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.GroupBox47.Location = New System.Drawing.Point(25, 492)
        Me.GroupBox47.Name = "GroupBox47"
        Me.GroupBox47.Size = New System.Drawing.Size(240, 108)
        Me.GroupBox47.TabIndex = 21
        Me.GroupBox47.TabStop = False
        Me.GroupBox47.Text = "Output 17"
        '
        'rbnCloseSalida17
        '
        Me.rbnCloseSalida17.AutoSize = True
        Me.rbnCloseSalida17.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnCloseSalida17.Location = New System.Drawing.Point(128, 76)
        Me.rbnCloseSalida17.Name = "rbnCloseSalida17"
        Me.rbnCloseSalida17.Size = New System.Drawing.Size(58, 24)
        Me.rbnCloseSalida17.TabIndex = 21
        Me.rbnCloseSalida17.TabStop = True
        Me.rbnCloseSalida17.Text = "N.C."
        Me.rbnCloseSalida17.UseVisualStyleBackColor = True
        '
        'rbnOpenSalida17
        '
        Me.rbnOpenSalida17.AutoSize = True
        Me.rbnOpenSalida17.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnOpenSalida17.Location = New System.Drawing.Point(35, 76)
        Me.rbnOpenSalida17.Name = "rbnOpenSalida17"
        Me.rbnOpenSalida17.Size = New System.Drawing.Size(59, 24)
        Me.rbnOpenSalida17.TabIndex = 21
        Me.rbnOpenSalida17.TabStop = True
        Me.rbnOpenSalida17.Text = "N.O."
        Me.rbnOpenSalida17.UseVisualStyleBackColor = True
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.Location = New System.Drawing.Point(6, 36)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(140, 20)
        Me.Label92.TabIndex = 18
        Me.Label92.Text = "Activation time (s)"
        '
        'nudTiempoSalida17
        '
        Me.nudTiempoSalida17.DecimalPlaces = 1
        Me.nudTiempoSalida17.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudTiempoSalida17.Location = New System.Drawing.Point(150, 33)
        Me.nudTiempoSalida17.Maximum = New Decimal(New Integer() {65535, 0, 0, 65536})
        Me.nudTiempoSalida17.Name = "nudTiempoSalida17"
        Me.nudTiempoSalida17.Size = New System.Drawing.Size(76, 26)
        Me.nudTiempoSalida17.TabIndex = 20
        '
        'GroupBox43
        '
        Me.GroupBox43.Controls.Add(Me.rbnCloseSalida11)
        Me.GroupBox43.Controls.Add(Me.rbnOpenSalida11)
        Me.GroupBox43.Controls.Add(Me.Label88)
        Me.GroupBox43.Controls.Add(Me.nudTiempoSalida11)
        Me.GroupBox43.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox43.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.GroupBox43.Location = New System.Drawing.Point(527, 264)
        Me.GroupBox43.Name = "GroupBox43"
        Me.GroupBox43.Size = New System.Drawing.Size(240, 108)
        Me.GroupBox43.TabIndex = 21
        Me.GroupBox43.TabStop = False
        Me.GroupBox43.Text = "Output 11"
        '
        'rbnCloseSalida11
        '
        Me.rbnCloseSalida11.AutoSize = True
        Me.rbnCloseSalida11.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnCloseSalida11.Location = New System.Drawing.Point(128, 76)
        Me.rbnCloseSalida11.Name = "rbnCloseSalida11"
        Me.rbnCloseSalida11.Size = New System.Drawing.Size(58, 24)
        Me.rbnCloseSalida11.TabIndex = 21
        Me.rbnCloseSalida11.TabStop = True
        Me.rbnCloseSalida11.Text = "N.C."
        Me.rbnCloseSalida11.UseVisualStyleBackColor = True
        '
        'rbnOpenSalida11
        '
        Me.rbnOpenSalida11.AutoSize = True
        Me.rbnOpenSalida11.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnOpenSalida11.Location = New System.Drawing.Point(35, 76)
        Me.rbnOpenSalida11.Name = "rbnOpenSalida11"
        Me.rbnOpenSalida11.Size = New System.Drawing.Size(59, 24)
        Me.rbnOpenSalida11.TabIndex = 21
        Me.rbnOpenSalida11.TabStop = True
        Me.rbnOpenSalida11.Text = "N.O."
        Me.rbnOpenSalida11.UseVisualStyleBackColor = True
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.Location = New System.Drawing.Point(6, 36)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(140, 20)
        Me.Label88.TabIndex = 18
        Me.Label88.Text = "Activation time (s)"
        '
        'nudTiempoSalida11
        '
        Me.nudTiempoSalida11.DecimalPlaces = 1
        Me.nudTiempoSalida11.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudTiempoSalida11.Location = New System.Drawing.Point(150, 33)
        Me.nudTiempoSalida11.Maximum = New Decimal(New Integer() {65535, 0, 0, 65536})
        Me.nudTiempoSalida11.Name = "nudTiempoSalida11"
        Me.nudTiempoSalida11.Size = New System.Drawing.Size(76, 26)
        Me.nudTiempoSalida11.TabIndex = 20
        '
        'GroupBox46
        '
        Me.GroupBox46.Controls.Add(Me.rbnCloseSalida13)
        Me.GroupBox46.Controls.Add(Me.rbnOpenSalida13)
        Me.GroupBox46.Controls.Add(Me.Label91)
        Me.GroupBox46.Controls.Add(Me.nudTiempoSalida13)
        Me.GroupBox46.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox46.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.GroupBox46.Location = New System.Drawing.Point(25, 378)
        Me.GroupBox46.Name = "GroupBox46"
        Me.GroupBox46.Size = New System.Drawing.Size(240, 108)
        Me.GroupBox46.TabIndex = 21
        Me.GroupBox46.TabStop = False
        Me.GroupBox46.Text = "Output 13"
        '
        'rbnCloseSalida13
        '
        Me.rbnCloseSalida13.AutoSize = True
        Me.rbnCloseSalida13.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnCloseSalida13.Location = New System.Drawing.Point(128, 76)
        Me.rbnCloseSalida13.Name = "rbnCloseSalida13"
        Me.rbnCloseSalida13.Size = New System.Drawing.Size(58, 24)
        Me.rbnCloseSalida13.TabIndex = 21
        Me.rbnCloseSalida13.TabStop = True
        Me.rbnCloseSalida13.Text = "N.C."
        Me.rbnCloseSalida13.UseVisualStyleBackColor = True
        '
        'rbnOpenSalida13
        '
        Me.rbnOpenSalida13.AutoSize = True
        Me.rbnOpenSalida13.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnOpenSalida13.Location = New System.Drawing.Point(35, 76)
        Me.rbnOpenSalida13.Name = "rbnOpenSalida13"
        Me.rbnOpenSalida13.Size = New System.Drawing.Size(59, 24)
        Me.rbnOpenSalida13.TabIndex = 21
        Me.rbnOpenSalida13.TabStop = True
        Me.rbnOpenSalida13.Text = "N.O."
        Me.rbnOpenSalida13.UseVisualStyleBackColor = True
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.Location = New System.Drawing.Point(6, 36)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(140, 20)
        Me.Label91.TabIndex = 18
        Me.Label91.Text = "Activation time (s)"
        '
        'nudTiempoSalida13
        '
        Me.nudTiempoSalida13.DecimalPlaces = 1
        Me.nudTiempoSalida13.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudTiempoSalida13.Location = New System.Drawing.Point(150, 33)
        Me.nudTiempoSalida13.Maximum = New Decimal(New Integer() {65535, 0, 0, 65536})
        Me.nudTiempoSalida13.Name = "nudTiempoSalida13"
        Me.nudTiempoSalida13.Size = New System.Drawing.Size(76, 26)
        Me.nudTiempoSalida13.TabIndex = 20
        '
        'GroupBox44
        '
        Me.GroupBox44.Controls.Add(Me.rbnCloseSalida14)
        Me.GroupBox44.Controls.Add(Me.rbnOpenSalida14)
        Me.GroupBox44.Controls.Add(Me.Label89)
        Me.GroupBox44.Controls.Add(Me.nudTiempoSalida14)
        Me.GroupBox44.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox44.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.GroupBox44.Location = New System.Drawing.Point(276, 378)
        Me.GroupBox44.Name = "GroupBox44"
        Me.GroupBox44.Size = New System.Drawing.Size(240, 108)
        Me.GroupBox44.TabIndex = 21
        Me.GroupBox44.TabStop = False
        Me.GroupBox44.Text = "Output 14"
        '
        'rbnCloseSalida14
        '
        Me.rbnCloseSalida14.AutoSize = True
        Me.rbnCloseSalida14.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnCloseSalida14.Location = New System.Drawing.Point(128, 76)
        Me.rbnCloseSalida14.Name = "rbnCloseSalida14"
        Me.rbnCloseSalida14.Size = New System.Drawing.Size(58, 24)
        Me.rbnCloseSalida14.TabIndex = 21
        Me.rbnCloseSalida14.TabStop = True
        Me.rbnCloseSalida14.Text = "N.C."
        Me.rbnCloseSalida14.UseVisualStyleBackColor = True
        '
        'rbnOpenSalida14
        '
        Me.rbnOpenSalida14.AutoSize = True
        Me.rbnOpenSalida14.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnOpenSalida14.Location = New System.Drawing.Point(35, 76)
        Me.rbnOpenSalida14.Name = "rbnOpenSalida14"
        Me.rbnOpenSalida14.Size = New System.Drawing.Size(59, 24)
        Me.rbnOpenSalida14.TabIndex = 21
        Me.rbnOpenSalida14.TabStop = True
        Me.rbnOpenSalida14.Text = "N.O."
        Me.rbnOpenSalida14.UseVisualStyleBackColor = True
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.Location = New System.Drawing.Point(6, 36)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(140, 20)
        Me.Label89.TabIndex = 18
        Me.Label89.Text = "Activation time (s)"
        '
        'nudTiempoSalida14
        '
        Me.nudTiempoSalida14.DecimalPlaces = 1
        Me.nudTiempoSalida14.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudTiempoSalida14.Location = New System.Drawing.Point(150, 33)
        Me.nudTiempoSalida14.Maximum = New Decimal(New Integer() {65535, 0, 0, 65536})
        Me.nudTiempoSalida14.Name = "nudTiempoSalida14"
        Me.nudTiempoSalida14.Size = New System.Drawing.Size(76, 26)
        Me.nudTiempoSalida14.TabIndex = 20
        '
        'GroupBox42
        '
        Me.GroupBox42.Controls.Add(Me.rbnCloseSalida12)
        Me.GroupBox42.Controls.Add(Me.rbnOpenSalida12)
        Me.GroupBox42.Controls.Add(Me.Label87)
        Me.GroupBox42.Controls.Add(Me.nudTiempoSalida12)
        Me.GroupBox42.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox42.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.GroupBox42.Location = New System.Drawing.Point(778, 264)
        Me.GroupBox42.Name = "GroupBox42"
        Me.GroupBox42.Size = New System.Drawing.Size(240, 108)
        Me.GroupBox42.TabIndex = 21
        Me.GroupBox42.TabStop = False
        Me.GroupBox42.Text = "Output 12"
        '
        'rbnCloseSalida12
        '
        Me.rbnCloseSalida12.AutoSize = True
        Me.rbnCloseSalida12.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnCloseSalida12.Location = New System.Drawing.Point(128, 76)
        Me.rbnCloseSalida12.Name = "rbnCloseSalida12"
        Me.rbnCloseSalida12.Size = New System.Drawing.Size(58, 24)
        Me.rbnCloseSalida12.TabIndex = 21
        Me.rbnCloseSalida12.TabStop = True
        Me.rbnCloseSalida12.Text = "N.C."
        Me.rbnCloseSalida12.UseVisualStyleBackColor = True
        '
        'rbnOpenSalida12
        '
        Me.rbnOpenSalida12.AutoSize = True
        Me.rbnOpenSalida12.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnOpenSalida12.Location = New System.Drawing.Point(35, 76)
        Me.rbnOpenSalida12.Name = "rbnOpenSalida12"
        Me.rbnOpenSalida12.Size = New System.Drawing.Size(59, 24)
        Me.rbnOpenSalida12.TabIndex = 21
        Me.rbnOpenSalida12.TabStop = True
        Me.rbnOpenSalida12.Text = "N.O."
        Me.rbnOpenSalida12.UseVisualStyleBackColor = True
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.Location = New System.Drawing.Point(6, 36)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(140, 20)
        Me.Label87.TabIndex = 18
        Me.Label87.Text = "Activation time (s)"
        '
        'nudTiempoSalida12
        '
        Me.nudTiempoSalida12.DecimalPlaces = 1
        Me.nudTiempoSalida12.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudTiempoSalida12.Location = New System.Drawing.Point(150, 33)
        Me.nudTiempoSalida12.Maximum = New Decimal(New Integer() {65535, 0, 0, 65536})
        Me.nudTiempoSalida12.Name = "nudTiempoSalida12"
        Me.nudTiempoSalida12.Size = New System.Drawing.Size(76, 26)
        Me.nudTiempoSalida12.TabIndex = 20
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GroupBox20)
        Me.TabPage3.Controls.Add(Me.GroupBox45)
        Me.TabPage3.Controls.Add(Me.GroupBox31)
        Me.TabPage3.Controls.Add(Me.GroupBox3)
        Me.TabPage3.Controls.Add(Me.GroupBox30)
        Me.TabPage3.Controls.Add(Me.GroupBox29)
        Me.TabPage3.Controls.Add(Me.GroupBox21)
        Me.TabPage3.Controls.Add(Me.GroupBox49)
        Me.TabPage3.Controls.Add(Me.GroupBox28)
        Me.TabPage3.Controls.Add(Me.GroupBox22)
        Me.TabPage3.Controls.Add(Me.GroupBox48)
        Me.TabPage3.Controls.Add(Me.GroupBox27)
        Me.TabPage3.Controls.Add(Me.GroupBox23)
        Me.TabPage3.Controls.Add(Me.GroupBox26)
        Me.TabPage3.Controls.Add(Me.GroupBox24)
        Me.TabPage3.Controls.Add(Me.GroupBox25)
        Me.TabPage3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.TabPage3.Location = New System.Drawing.Point(4, 29)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
    End Sub

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.TabPage3.Size = New System.Drawing.Size(1032, 615)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "  ANALOG INPUTS  "
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'GroupBox45
        '
        Me.GroupBox45.Controls.Add(Me.nudOffsetV4)
        Me.GroupBox45.Controls.Add(Me.nudFactorV4)
        Me.GroupBox45.Controls.Add(Me.Label90)
        Me.GroupBox45.Controls.Add(Me.Label93)
        Me.GroupBox45.Controls.Add(Me.nudUmbralMinV4)
        Me.GroupBox45.Controls.Add(Me.nudUmbralMaxV4)
        Me.GroupBox45.Controls.Add(Me.Label105)
        Me.GroupBox45.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox45.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.GroupBox45.Location = New System.Drawing.Point(782, 6)
        Me.GroupBox45.Name = "GroupBox45"
        Me.GroupBox45.Size = New System.Drawing.Size(240, 144)
        Me.GroupBox45.TabIndex = 21
        Me.GroupBox45.TabStop = False
        Me.GroupBox45.Text = "Voltage V4"
        '
        'nudOffsetV4
        '
        Me.nudOffsetV4.DecimalPlaces = 2
        Me.nudOffsetV4.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudOffsetV4.Location = New System.Drawing.Point(174, 100)
        Me.nudOffsetV4.Maximum = New Decimal(New Integer() {1569325055, 23283064, 0, 131072})
        Me.nudOffsetV4.Minimum = New Decimal(New Integer() {1569325055, 23283064, 0, -2147352576})
        Me.nudOffsetV4.Name = "nudOffsetV4"
        Me.nudOffsetV4.Size = New System.Drawing.Size(60, 26)
        Me.nudOffsetV4.TabIndex = 23
        '
        'nudFactorV4
        '
        Me.nudFactorV4.DecimalPlaces = 2
        Me.nudFactorV4.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudFactorV4.Location = New System.Drawing.Point(99, 100)
        Me.nudFactorV4.Maximum = New Decimal(New Integer() {1569325055, 23283064, 0, 131072})
        Me.nudFactorV4.Name = "nudFactorV4"
        Me.nudFactorV4.Size = New System.Drawing.Size(60, 26)
        Me.nudFactorV4.TabIndex = 24
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.Location = New System.Drawing.Point(2, 71)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(132, 20)
        Me.Label90.TabIndex = 18
        Me.Label90.Text = "Disable alarm (V)"
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.Location = New System.Drawing.Point(2, 39)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(129, 20)
        Me.Label93.TabIndex = 18
        Me.Label93.Text = "Enable alarm (V)"
        '
        'nudUmbralMinV4
        '
        Me.nudUmbralMinV4.DecimalPlaces = 2
        Me.nudUmbralMinV4.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudUmbralMinV4.Location = New System.Drawing.Point(174, 68)
        Me.nudUmbralMinV4.Maximum = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.nudUmbralMinV4.Name = "nudUmbralMinV4"
        Me.nudUmbralMinV4.Size = New System.Drawing.Size(60, 26)
        Me.nudUmbralMinV4.TabIndex = 20
        '
        'nudUmbralMaxV4
        '
        Me.nudUmbralMaxV4.DecimalPlaces = 2
        Me.nudUmbralMaxV4.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudUmbralMaxV4.Location = New System.Drawing.Point(174, 36)
        Me.nudUmbralMaxV4.Maximum = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.nudUmbralMaxV4.Name = "nudUmbralMaxV4"
        Me.nudUmbralMaxV4.Size = New System.Drawing.Size(60, 26)
        Me.nudUmbralMaxV4.TabIndex = 20
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.Location = New System.Drawing.Point(2, 103)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(173, 20)
        Me.Label105.TabIndex = 22
        Me.Label105.Text = "Setting: V4 x                 +"
        '
        'GroupBox49
        '
        Me.GroupBox49.Controls.Add(Me.nudOffsetI3)
        Me.GroupBox49.Controls.Add(Me.nudFactorI3)
        Me.GroupBox49.Controls.Add(Me.Label96)
        Me.GroupBox49.Controls.Add(Me.Label97)
        Me.GroupBox49.Controls.Add(Me.nudUmbralMinI3)
        Me.GroupBox49.Controls.Add(Me.nudUmbralMaxI3)
        Me.GroupBox49.Controls.Add(Me.Label119)
        Me.GroupBox49.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox49.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.GroupBox49.Location = New System.Drawing.Point(526, 308)
        Me.GroupBox49.Name = "GroupBox49"
        Me.GroupBox49.Size = New System.Drawing.Size(240, 144)
        Me.GroupBox49.TabIndex = 21
        Me.GroupBox49.TabStop = False
        Me.GroupBox49.Text = "Current I3"
        '
        'nudOffsetI3
        '
        Me.nudOffsetI3.DecimalPlaces = 2
        Me.nudOffsetI3.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudOffsetI3.Location = New System.Drawing.Point(174, 100)
        Me.nudOffsetI3.Maximum = New Decimal(New Integer() {1569325055, 23283064, 0, 131072})
        Me.nudOffsetI3.Minimum = New Decimal(New Integer() {1569325055, 23283064, 0, -2147352576})
        Me.nudOffsetI3.Name = "nudOffsetI3"
        Me.nudOffsetI3.Size = New System.Drawing.Size(60, 26)
        Me.nudOffsetI3.TabIndex = 23
        '
        'nudFactorI3
        '
        Me.nudFactorI3.DecimalPlaces = 2
        Me.nudFactorI3.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudFactorI3.Location = New System.Drawing.Point(99, 100)
        Me.nudFactorI3.Maximum = New Decimal(New Integer() {1569325055, 23283064, 0, 131072})
        Me.nudFactorI3.Name = "nudFactorI3"
        Me.nudFactorI3.Size = New System.Drawing.Size(60, 26)
        Me.nudFactorI3.TabIndex = 24
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.Location = New System.Drawing.Point(2, 71)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(132, 20)
        Me.Label96.TabIndex = 18
        Me.Label96.Text = "Disable alarm (A)"
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.Location = New System.Drawing.Point(2, 39)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(129, 20)
        Me.Label97.TabIndex = 18
        Me.Label97.Text = "Enable alarm (A)"
        '
        'nudUmbralMinI3
        '
        Me.nudUmbralMinI3.DecimalPlaces = 2
        Me.nudUmbralMinI3.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudUmbralMinI3.Location = New System.Drawing.Point(174, 68)
        Me.nudUmbralMinI3.Maximum = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.nudUmbralMinI3.Name = "nudUmbralMinI3"
        Me.nudUmbralMinI3.Size = New System.Drawing.Size(60, 26)
        Me.nudUmbralMinI3.TabIndex = 20
        '
        'nudUmbralMaxI3
        '
        Me.nudUmbralMaxI3.DecimalPlaces = 2
        Me.nudUmbralMaxI3.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudUmbralMaxI3.Location = New System.Drawing.Point(174, 36)
        Me.nudUmbralMaxI3.Maximum = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.nudUmbralMaxI3.Name = "nudUmbralMaxI3"
        Me.nudUmbralMaxI3.Size = New System.Drawing.Size(60, 26)
        Me.nudUmbralMaxI3.TabIndex = 20
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.Location = New System.Drawing.Point(2, 103)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(175, 20)
        Me.Label119.TabIndex = 22
        Me.Label119.Text = "Setting: I3 x                   +"
        '
        'GroupBox48
        '
        Me.GroupBox48.Controls.Add(Me.nudOffsetI2)
        Me.GroupBox48.Controls.Add(Me.nudFactorI2)
        Me.GroupBox48.Controls.Add(Me.Label94)
        Me.GroupBox48.Controls.Add(Me.Label95)
        Me.GroupBox48.Controls.Add(Me.nudUmbralMinI2)
        Me.GroupBox48.Controls.Add(Me.nudUmbralMaxI2)
        Me.GroupBox48.Controls.Add(Me.Label117)
        Me.GroupBox48.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox48.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.GroupBox48.Location = New System.Drawing.Point(270, 308)
        Me.GroupBox48.Name = "GroupBox48"
        Me.GroupBox48.Size = New System.Drawing.Size(240, 144)
        Me.GroupBox48.TabIndex = 21
        Me.GroupBox48.TabStop = False
        Me.GroupBox48.Text = "Current I2"
        '
        'nudOffsetI2
        '
        Me.nudOffsetI2.DecimalPlaces = 2
        Me.nudOffsetI2.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudOffsetI2.Location = New System.Drawing.Point(174, 100)
        Me.nudOffsetI2.Maximum = New Decimal(New Integer() {1569325055, 23283064, 0, 131072})
        Me.nudOffsetI2.Minimum = New Decimal(New Integer() {1569325055, 23283064, 0, -2147352576})
        Me.nudOffsetI2.Name = "nudOffsetI2"
        Me.nudOffsetI2.Size = New System.Drawing.Size(60, 26)
        Me.nudOffsetI2.TabIndex = 23
        '
        'nudFactorI2
        '
        Me.nudFactorI2.DecimalPlaces = 2
        Me.nudFactorI2.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudFactorI2.Location = New System.Drawing.Point(99, 100)
        Me.nudFactorI2.Maximum = New Decimal(New Integer() {1569325055, 23283064, 0, 131072})
        Me.nudFactorI2.Name = "nudFactorI2"
        Me.nudFactorI2.Size = New System.Drawing.Size(60, 26)
        Me.nudFactorI2.TabIndex = 24
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.Location = New System.Drawing.Point(2, 71)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(132, 20)
        Me.Label94.TabIndex = 18
        Me.Label94.Text = "Disable alarm (A)"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.Location = New System.Drawing.Point(2, 39)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(129, 20)
        Me.Label95.TabIndex = 18
        Me.Label95.Text = "Enable alarm (A)"
        '
        'nudUmbralMinI2
        '
        Me.nudUmbralMinI2.DecimalPlaces = 2
        Me.nudUmbralMinI2.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudUmbralMinI2.Location = New System.Drawing.Point(174, 68)
        Me.nudUmbralMinI2.Maximum = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.nudUmbralMinI2.Name = "nudUmbralMinI2"
        Me.nudUmbralMinI2.Size = New System.Drawing.Size(60, 26)
        Me.nudUmbralMinI2.TabIndex = 20
        '
        'nudUmbralMaxI2
        '
        Me.nudUmbralMaxI2.DecimalPlaces = 2
        Me.nudUmbralMaxI2.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudUmbralMaxI2.Location = New System.Drawing.Point(174, 36)
        Me.nudUmbralMaxI2.Maximum = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.nudUmbralMaxI2.Name = "nudUmbralMaxI2"
        Me.nudUmbralMaxI2.Size = New System.Drawing.Size(60, 26)
        Me.nudUmbralMaxI2.TabIndex = 20
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.Location = New System.Drawing.Point(2, 103)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(175, 20)
        Me.Label117.TabIndex = 22
        Me.Label117.Text = "Setting: I2 x                   +"
        '
        'btnLeer
        '
        Me.btnLeer.Location = New System.Drawing.Point(909, 717)
        Me.btnLeer.Name = "btnLeer"
        Me.btnLeer.Size = New System.Drawing.Size(137, 41)
        Me.btnLeer.TabIndex = 23
        Me.btnLeer.Text = "Read Device"
        Me.btnLeer.UseVisualStyleBackColor = True
        '
        'btnEscribir
        '
        Me.btnEscribir.Location = New System.Drawing.Point(766, 717)
        Me.btnEscribir.Name = "btnEscribir"
        Me.btnEscribir.Size = New System.Drawing.Size(137, 41)
        Me.btnEscribir.TabIndex = 23
        Me.btnEscribir.Text = "Write Device"
        Me.btnEscribir.UseVisualStyleBackColor = True
        '
        'cmbPuertosCom
        '
        Me.cmbPuertosCom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPuertosCom.FormattingEnabled = True
        Me.cmbPuertosCom.Location = New System.Drawing.Point(109, 723)
        Me.cmbPuertosCom.Name = "cmbPuertosCom"
        Me.cmbPuertosCom.Size = New System.Drawing.Size(170, 28)
        Me.cmbPuertosCom.TabIndex = 24
        '
        'lnkPuertos
        '
        Me.lnkPuertos.AutoSize = True
        Me.lnkPuertos.Location = New System.Drawing.Point(12, 727)
        Me.lnkPuertos.Name = "lnkPuertos"
        Me.lnkPuertos.Size = New System.Drawing.Size(91, 20)
        Me.lnkPuertos.TabIndex = 25
        Me.lnkPuertos.TabStop = True
        Me.lnkPuertos.Text = "Serial COM"
        '
        'pbarEstado
        '
        Me.pbarEstado.Location = New System.Drawing.Point(294, 723)
        Me.pbarEstado.Name = "pbarEstado"
        Me.pbarEstado.Size = New System.Drawing.Size(457, 29)
        Me.pbarEstado.TabIndex = 26
        Me.pbarEstado.Visible = False
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(1061, 779)
        Me.Controls.Add(Me.pbarEstado)
        Me.Controls.Add(Me.lnkPuertos)
        Me.Controls.Add(Me.cmbPuertosCom)
        Me.Controls.Add(Me.btnEscribir)
        Me.Controls.Add(Me.btnLeer)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Panel32)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "OFFSHORE"
        Me.Panel32.ResumeLayout(False)
        CType(Me.picLogoTelsaRex, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudRemaEntrada1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.nudTempoEntrada1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.nudTiempoSalida1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.nudOffsetV5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFactorV5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudUmbralMinV5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudUmbralMaxV5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.nudTempoEntrada4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudRemaEntrada4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.nudTempoEntrada6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudRemaEntrada6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.nudTempoEntrada2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudRemaEntrada2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.nudTempoEntrada5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudRemaEntrada5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.nudTempoEntrada3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudRemaEntrada3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        CType(Me.nudTiempoSalida4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        CType(Me.nudTiempoSalida7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        CType(Me.nudTiempoSalida10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        CType(Me.nudTiempoSalida3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        CType(Me.nudTiempoSalida6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        CType(Me.nudTiempoSalida2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        CType(Me.nudTiempoSalida5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        CType(Me.nudTiempoSalida8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        CType(Me.nudTiempoSalida15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        CType(Me.nudTiempoSalida9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        CType(Me.nudTiempoSalida16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        CType(Me.nudOffsetV1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFactorV1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudUmbralMinV1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudUmbralMaxV1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        CType(Me.nudOffsetV8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFactorV8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudUmbralMinV8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudUmbralMaxV8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        CType(Me.nudOffsetI6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFactorI6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudUmbralMinI6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudUmbralMaxI6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        CType(Me.nudOffsetVbat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFactorVbat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudUmbralMinVbat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudUmbralMaxVBat, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox24.PerformLayout()
        CType(Me.nudOffsetI5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFactorI5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudUmbralMinI5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudUmbralMaxI5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox25.PerformLayout()
        CType(Me.nudOffsetV6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFactorV6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudUmbralMinV6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudUmbralMaxV6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox26.ResumeLayout(False)
        Me.GroupBox26.PerformLayout()
        CType(Me.nudOffsetI1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFactorI1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudUmbralMinI1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudUmbralMaxI1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox27.ResumeLayout(False)
        Me.GroupBox27.PerformLayout()
        CType(Me.nudOffsetI7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFactorI7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudUmbralMinI7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudUmbralMaxI7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox28.ResumeLayout(False)
        Me.GroupBox28.PerformLayout()
        CType(Me.nudOffsetI8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFactorI8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudUmbralMinI8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudUmbralMaxI8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox29.ResumeLayout(False)
        Me.GroupBox29.PerformLayout()
        CType(Me.nudOffsetV7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFactorV7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudUmbralMinV7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudUmbralMaxV7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox30.ResumeLayout(False)
        Me.GroupBox30.PerformLayout()
        CType(Me.nudOffsetV2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFactorV2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudUmbralMinV2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudUmbralMaxV2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox31.ResumeLayout(False)
        Me.GroupBox31.PerformLayout()
        CType(Me.nudOffsetV3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFactorV3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudUmbralMinV3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudUmbralMaxV3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox41.ResumeLayout(False)
        Me.GroupBox41.PerformLayout()
        CType(Me.nudTempoEntrada16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudRemaEntrada16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox37.ResumeLayout(False)
        Me.GroupBox37.PerformLayout()
        CType(Me.nudTempoEntrada12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudRemaEntrada12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox33.ResumeLayout(False)
        Me.GroupBox33.PerformLayout()
        CType(Me.nudTempoEntrada8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudRemaEntrada8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox40.ResumeLayout(False)
        Me.GroupBox40.PerformLayout()
        CType(Me.nudTempoEntrada13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudRemaEntrada13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox36.ResumeLayout(False)
        Me.GroupBox36.PerformLayout()
        CType(Me.nudTempoEntrada9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudRemaEntrada9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox39.ResumeLayout(False)
        Me.GroupBox39.PerformLayout()
        CType(Me.nudTempoEntrada14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudRemaEntrada14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox35.ResumeLayout(False)
        Me.GroupBox35.PerformLayout()
        CType(Me.nudTempoEntrada10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudRemaEntrada10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox38.ResumeLayout(False)
        Me.GroupBox38.PerformLayout()
        CType(Me.nudTempoEntrada15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudRemaEntrada15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox34.ResumeLayout(False)
        Me.GroupBox34.PerformLayout()
        CType(Me.nudTempoEntrada11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudRemaEntrada11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox32.ResumeLayout(False)
        Me.GroupBox32.PerformLayout()
        CType(Me.nudTempoEntrada7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudRemaEntrada7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox47.ResumeLayout(False)
        Me.GroupBox47.PerformLayout()
        CType(Me.nudTiempoSalida17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox43.ResumeLayout(False)
        Me.GroupBox43.PerformLayout()
        CType(Me.nudTiempoSalida11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox46.ResumeLayout(False)
        Me.GroupBox46.PerformLayout()
        CType(Me.nudTiempoSalida13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox44.ResumeLayout(False)
        Me.GroupBox44.PerformLayout()
        CType(Me.nudTiempoSalida14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox42.ResumeLayout(False)
        Me.GroupBox42.PerformLayout()
        CType(Me.nudTiempoSalida12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox45.ResumeLayout(False)
        Me.GroupBox45.PerformLayout()
        CType(Me.nudOffsetV4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFactorV4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudUmbralMinV4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudUmbralMaxV4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox49.ResumeLayout(False)
        Me.GroupBox49.PerformLayout()
        CType(Me.nudOffsetI3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFactorI3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudUmbralMinI3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudUmbralMaxI3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox48.ResumeLayout(False)
        Me.GroupBox48.PerformLayout()
        CType(Me.nudOffsetI2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFactorI2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudUmbralMinI2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudUmbralMaxI2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
