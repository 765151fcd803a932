Partial Class Main_Form
    Inherits System.Windows.Forms.Form

    'Windows Form 디자이너를 사용하여 수정할 수 있습니다.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.gb_comport = New System.Windows.Forms.GroupBox()
        Me.gbPort2 = New System.Windows.Forms.GroupBox()
        Me.cbbPort2 = New System.Windows.Forms.ComboBox()
        Me.btnComport = New System.Windows.Forms.Button()
        Me.gbPort1 = New System.Windows.Forms.GroupBox()
        Me.cbbPort1 = New System.Windows.Forms.ComboBox()
        Me.gbTimeSet = New System.Windows.Forms.GroupBox()
        Me.btnTimeSet = New System.Windows.Forms.Button()
        Me.lbSecond = New System.Windows.Forms.Label()
        Me.lbMinute = New System.Windows.Forms.Label()
        Me.nudSecond = New System.Windows.Forms.NumericUpDown()
        Me.nudMinute = New System.Windows.Forms.NumericUpDown()
        Me.btnAllRun = New System.Windows.Forms.Button()
        Me.btn_exit = New System.Windows.Forms.Button()
        Me.btnAllReset = New System.Windows.Forms.Button()
        Me.gb_ch1 = New System.Windows.Forms.GroupBox()
        Me.btn_reset_ch1 = New System.Windows.Forms.Button()
        Me.btn_reg_ch1 = New System.Windows.Forms.Button()
        Me.btn_updown_ch1 = New System.Windows.Forms.Button()
        Me.txb_timer_ch1 = New System.Windows.Forms.TextBox()
        Me.pnReg1 = New System.Windows.Forms.Panel()
        Me.lbSec1 = New System.Windows.Forms.Label()
        Me.nudMin1 = New System.Windows.Forms.NumericUpDown()
        Me.lbMin1 = New System.Windows.Forms.Label()
        Me.nudSec1 = New System.Windows.Forms.NumericUpDown()
        Me.Serial_1Port = New System.IO.Ports.SerialPort(Me.components)
        Me.gb_ch2 = New System.Windows.Forms.GroupBox()
        Me.btn_reset_ch2 = New System.Windows.Forms.Button()
        Me.btn_reg_ch2 = New System.Windows.Forms.Button()
        Me.btn_updown_ch2 = New System.Windows.Forms.Button()
        Me.txb_timer_ch2 = New System.Windows.Forms.TextBox()
        Me.pnReg2 = New System.Windows.Forms.Panel()
        Me.lbSec2 = New System.Windows.Forms.Label()
        Me.nudMin2 = New System.Windows.Forms.NumericUpDown()
        Me.lbMin2 = New System.Windows.Forms.Label()
        Me.nudSec2 = New System.Windows.Forms.NumericUpDown()
        Me.gb_ch3 = New System.Windows.Forms.GroupBox()
        Me.btn_reset_ch3 = New System.Windows.Forms.Button()
        Me.btn_reg_ch3 = New System.Windows.Forms.Button()
        Me.btn_updown_ch3 = New System.Windows.Forms.Button()
        Me.txb_timer_ch3 = New System.Windows.Forms.TextBox()
        Me.pnReg3 = New System.Windows.Forms.Panel()
        Me.lbSec3 = New System.Windows.Forms.Label()
        Me.nudMin3 = New System.Windows.Forms.NumericUpDown()
        Me.lbMin3 = New System.Windows.Forms.Label()
        Me.nudSec3 = New System.Windows.Forms.NumericUpDown()
        Me.gb_ch4 = New System.Windows.Forms.GroupBox()
        Me.btn_reset_ch4 = New System.Windows.Forms.Button()
        Me.btn_reg_ch4 = New System.Windows.Forms.Button()
        Me.btn_updown_ch4 = New System.Windows.Forms.Button()
        Me.txb_timer_ch4 = New System.Windows.Forms.TextBox()
        Me.pnReg4 = New System.Windows.Forms.Panel()
        Me.lbSec4 = New System.Windows.Forms.Label()
        Me.nudMin4 = New System.Windows.Forms.NumericUpDown()
        Me.lbMin4 = New System.Windows.Forms.Label()
        Me.nudSec4 = New System.Windows.Forms.NumericUpDown()
        Me.gb_ch5 = New System.Windows.Forms.GroupBox()
        Me.btn_reset_ch5 = New System.Windows.Forms.Button()
        Me.btn_reg_ch5 = New System.Windows.Forms.Button()
        Me.btn_updown_ch5 = New System.Windows.Forms.Button()
        Me.txb_timer_ch5 = New System.Windows.Forms.TextBox()
        Me.pnReg5 = New System.Windows.Forms.Panel()
        Me.lbSec5 = New System.Windows.Forms.Label()
        Me.nudMin5 = New System.Windows.Forms.NumericUpDown()
        Me.lbMin5 = New System.Windows.Forms.Label()
        Me.nudSec5 = New System.Windows.Forms.NumericUpDown()
        Me.gb_ch10 = New System.Windows.Forms.GroupBox()
        Me.btn_reset_ch10 = New System.Windows.Forms.Button()
        Me.btn_reg_ch10 = New System.Windows.Forms.Button()
        Me.btn_updown_ch10 = New System.Windows.Forms.Button()
        Me.txb_timer_ch10 = New System.Windows.Forms.TextBox()
        Me.pnReg10 = New System.Windows.Forms.Panel()
        Me.lbSec10 = New System.Windows.Forms.Label()
        Me.nudMin10 = New System.Windows.Forms.NumericUpDown()
        Me.lbMin10 = New System.Windows.Forms.Label()
        Me.nudSec10 = New System.Windows.Forms.NumericUpDown()
        Me.gb_ch9 = New System.Windows.Forms.GroupBox()
        Me.btn_reset_ch9 = New System.Windows.Forms.Button()
        Me.btn_reg_ch9 = New System.Windows.Forms.Button()
        Me.btn_updown_ch9 = New System.Windows.Forms.Button()
        Me.txb_timer_ch9 = New System.Windows.Forms.TextBox()
        Me.pnReg9 = New System.Windows.Forms.Panel()
        Me.lbSec9 = New System.Windows.Forms.Label()
        Me.nudMin9 = New System.Windows.Forms.NumericUpDown()
        Me.lbMin9 = New System.Windows.Forms.Label()
        Me.nudSec9 = New System.Windows.Forms.NumericUpDown()
        Me.gb_ch8 = New System.Windows.Forms.GroupBox()
        Me.btn_reset_ch8 = New System.Windows.Forms.Button()
        Me.btn_reg_ch8 = New System.Windows.Forms.Button()
        Me.btn_updown_ch8 = New System.Windows.Forms.Button()
        Me.txb_timer_ch8 = New System.Windows.Forms.TextBox()
        Me.pnReg8 = New System.Windows.Forms.Panel()
        Me.lbSec8 = New System.Windows.Forms.Label()
        Me.nudMin8 = New System.Windows.Forms.NumericUpDown()
        Me.lbMin8 = New System.Windows.Forms.Label()
        Me.nudSec8 = New System.Windows.Forms.NumericUpDown()
        Me.gb_ch7 = New System.Windows.Forms.GroupBox()
        Me.btn_reset_ch7 = New System.Windows.Forms.Button()
        Me.btn_reg_ch7 = New System.Windows.Forms.Button()
        Me.btn_updown_ch7 = New System.Windows.Forms.Button()
        Me.txb_timer_ch7 = New System.Windows.Forms.TextBox()
        Me.pnReg7 = New System.Windows.Forms.Panel()
        Me.lbSec7 = New System.Windows.Forms.Label()
        Me.nudMin7 = New System.Windows.Forms.NumericUpDown()
        Me.lbMin7 = New System.Windows.Forms.Label()
        Me.nudSec7 = New System.Windows.Forms.NumericUpDown()
        Me.gb_ch6 = New System.Windows.Forms.GroupBox()
        Me.btn_reset_ch6 = New System.Windows.Forms.Button()
        Me.btn_reg_ch6 = New System.Windows.Forms.Button()
        Me.btn_updown_ch6 = New System.Windows.Forms.Button()
        Me.txb_timer_ch6 = New System.Windows.Forms.TextBox()
        Me.pnReg6 = New System.Windows.Forms.Panel()
        Me.lbSec6 = New System.Windows.Forms.Label()
        Me.nudMin6 = New System.Windows.Forms.NumericUpDown()
        Me.lbMin6 = New System.Windows.Forms.Label()
        Me.nudSec6 = New System.Windows.Forms.NumericUpDown()
        Me.gb_ch15 = New System.Windows.Forms.GroupBox()
        Me.btn_reset_ch15 = New System.Windows.Forms.Button()
        Me.btn_reg_ch15 = New System.Windows.Forms.Button()
        Me.btn_updown_ch15 = New System.Windows.Forms.Button()
        Me.txb_timer_ch15 = New System.Windows.Forms.TextBox()
        Me.pnReg15 = New System.Windows.Forms.Panel()
        Me.lbSec15 = New System.Windows.Forms.Label()
        Me.nudMin15 = New System.Windows.Forms.NumericUpDown()
        Me.lbMin15 = New System.Windows.Forms.Label()
        Me.nudSec15 = New System.Windows.Forms.NumericUpDown()
        Me.gb_ch14 = New System.Windows.Forms.GroupBox()
        Me.btn_reset_ch14 = New System.Windows.Forms.Button()
        Me.btn_reg_ch14 = New System.Windows.Forms.Button()
        Me.btn_updown_ch14 = New System.Windows.Forms.Button()
        Me.txb_timer_ch14 = New System.Windows.Forms.TextBox()
        Me.pnReg14 = New System.Windows.Forms.Panel()
        Me.lbSec14 = New System.Windows.Forms.Label()
        Me.nudMin14 = New System.Windows.Forms.NumericUpDown()
        Me.lbMin14 = New System.Windows.Forms.Label()
        Me.nudSec14 = New System.Windows.Forms.NumericUpDown()
        Me.gb_ch13 = New System.Windows.Forms.GroupBox()
        Me.btn_reset_ch13 = New System.Windows.Forms.Button()
        Me.btn_reg_ch13 = New System.Windows.Forms.Button()
        Me.btn_updown_ch13 = New System.Windows.Forms.Button()
        Me.txb_timer_ch13 = New System.Windows.Forms.TextBox()
        Me.pnReg13 = New System.Windows.Forms.Panel()
        Me.lbSec13 = New System.Windows.Forms.Label()
        Me.nudMin13 = New System.Windows.Forms.NumericUpDown()
        Me.lbMin13 = New System.Windows.Forms.Label()
        Me.nudSec13 = New System.Windows.Forms.NumericUpDown()
        Me.gb_ch12 = New System.Windows.Forms.GroupBox()
        Me.btn_reset_ch12 = New System.Windows.Forms.Button()
        Me.btn_reg_ch12 = New System.Windows.Forms.Button()
        Me.btn_updown_ch12 = New System.Windows.Forms.Button()
        Me.txb_timer_ch12 = New System.Windows.Forms.TextBox()
        Me.pnReg12 = New System.Windows.Forms.Panel()
        Me.lbSec12 = New System.Windows.Forms.Label()
        Me.nudMin12 = New System.Windows.Forms.NumericUpDown()
        Me.lbMin12 = New System.Windows.Forms.Label()
        Me.nudSec12 = New System.Windows.Forms.NumericUpDown()
        Me.gb_ch11 = New System.Windows.Forms.GroupBox()
        Me.btn_reset_ch11 = New System.Windows.Forms.Button()
        Me.btn_reg_ch11 = New System.Windows.Forms.Button()
        Me.btn_updown_ch11 = New System.Windows.Forms.Button()
        Me.txb_timer_ch11 = New System.Windows.Forms.TextBox()
        Me.pnReg11 = New System.Windows.Forms.Panel()
        Me.lbSec11 = New System.Windows.Forms.Label()
        Me.nudMin11 = New System.Windows.Forms.NumericUpDown()
        Me.lbMin11 = New System.Windows.Forms.Label()
        Me.nudSec11 = New System.Windows.Forms.NumericUpDown()
        Me.gb_ch20 = New System.Windows.Forms.GroupBox()
        Me.btn_reset_ch20 = New System.Windows.Forms.Button()
        Me.btn_reg_ch20 = New System.Windows.Forms.Button()
        Me.btn_updown_ch20 = New System.Windows.Forms.Button()
        Me.txb_timer_ch20 = New System.Windows.Forms.TextBox()
        Me.pnReg20 = New System.Windows.Forms.Panel()
        Me.lbSec20 = New System.Windows.Forms.Label()
        Me.nudMin20 = New System.Windows.Forms.NumericUpDown()
        Me.lbMin20 = New System.Windows.Forms.Label()
        Me.nudSec20 = New System.Windows.Forms.NumericUpDown()
        Me.gb_ch19 = New System.Windows.Forms.GroupBox()
        Me.btn_reset_ch19 = New System.Windows.Forms.Button()
        Me.btn_reg_ch19 = New System.Windows.Forms.Button()
        Me.btn_updown_ch19 = New System.Windows.Forms.Button()
        Me.txb_timer_ch19 = New System.Windows.Forms.TextBox()
        Me.pnReg19 = New System.Windows.Forms.Panel()
        Me.lbSec19 = New System.Windows.Forms.Label()
        Me.nudMin19 = New System.Windows.Forms.NumericUpDown()
        Me.lbMin19 = New System.Windows.Forms.Label()
        Me.nudSec19 = New System.Windows.Forms.NumericUpDown()
        Me.gb_ch18 = New System.Windows.Forms.GroupBox()
        Me.btn_reset_ch18 = New System.Windows.Forms.Button()
        Me.btn_reg_ch18 = New System.Windows.Forms.Button()
        Me.btn_updown_ch18 = New System.Windows.Forms.Button()
        Me.txb_timer_ch18 = New System.Windows.Forms.TextBox()
        Me.pnReg18 = New System.Windows.Forms.Panel()
        Me.lbSec18 = New System.Windows.Forms.Label()
        Me.nudMin18 = New System.Windows.Forms.NumericUpDown()
        Me.lbMin18 = New System.Windows.Forms.Label()
        Me.nudSec18 = New System.Windows.Forms.NumericUpDown()
        Me.gb_ch17 = New System.Windows.Forms.GroupBox()
        Me.btn_reset_ch17 = New System.Windows.Forms.Button()
        Me.btn_reg_ch17 = New System.Windows.Forms.Button()
        Me.btn_updown_ch17 = New System.Windows.Forms.Button()
        Me.txb_timer_ch17 = New System.Windows.Forms.TextBox()
        Me.pnReg17 = New System.Windows.Forms.Panel()
        Me.lbSec17 = New System.Windows.Forms.Label()
        Me.nudMin17 = New System.Windows.Forms.NumericUpDown()
        Me.lbMin17 = New System.Windows.Forms.Label()
        Me.nudSec17 = New System.Windows.Forms.NumericUpDown()
        Me.gb_ch16 = New System.Windows.Forms.GroupBox()
        Me.btn_reset_ch16 = New System.Windows.Forms.Button()
        Me.btn_reg_ch16 = New System.Windows.Forms.Button()
        Me.btn_updown_ch16 = New System.Windows.Forms.Button()
        Me.txb_timer_ch16 = New System.Windows.Forms.TextBox()
        Me.pnReg16 = New System.Windows.Forms.Panel()
        Me.lbSec16 = New System.Windows.Forms.Label()
        Me.nudMin16 = New System.Windows.Forms.NumericUpDown()
        Me.lbMin16 = New System.Windows.Forms.Label()
        Me.nudSec16 = New System.Windows.Forms.NumericUpDown()
        Me.Serial_2Port = New System.IO.Ports.SerialPort(Me.components)
        Me.gbFunc = New System.Windows.Forms.GroupBox()
        Me.rdbPort = New System.Windows.Forms.RadioButton()
        Me.rdbTime = New System.Windows.Forms.RadioButton()
        Me.gbToday = New System.Windows.Forms.GroupBox()
        Me.txbState = New System.Windows.Forms.TextBox()
        Me.txbToday = New System.Windows.Forms.TextBox()
        Me.lbToday = New System.Windows.Forms.Label()
        Me.pn10Port = New System.Windows.Forms.Panel()
        Me.gbSglCH10 = New System.Windows.Forms.GroupBox()
        Me.btnSglStart10 = New System.Windows.Forms.Button()
        Me.btnSglEdit10 = New System.Windows.Forms.Button()
        Me.btnSglReset10 = New System.Windows.Forms.Button()
        Me.txbSglCH10 = New System.Windows.Forms.TextBox()
        Me.pnSglEdit10 = New System.Windows.Forms.Panel()
        Me.lbSglSec10 = New System.Windows.Forms.Label()
        Me.nudSglMin10 = New System.Windows.Forms.NumericUpDown()
        Me.lbSglMin10 = New System.Windows.Forms.Label()
        Me.nudSglSec10 = New System.Windows.Forms.NumericUpDown()
        Me.gbSglCH9 = New System.Windows.Forms.GroupBox()
        Me.btnSglStart9 = New System.Windows.Forms.Button()
        Me.btnSglEdit9 = New System.Windows.Forms.Button()
        Me.btnSglReset9 = New System.Windows.Forms.Button()
        Me.txbSglCH9 = New System.Windows.Forms.TextBox()
        Me.pnSglEdit9 = New System.Windows.Forms.Panel()
        Me.lbSglSec9 = New System.Windows.Forms.Label()
        Me.nudSglMin9 = New System.Windows.Forms.NumericUpDown()
        Me.lbSglMin9 = New System.Windows.Forms.Label()
        Me.nudSglSec9 = New System.Windows.Forms.NumericUpDown()
        Me.gbSglCH8 = New System.Windows.Forms.GroupBox()
        Me.btnSglStart8 = New System.Windows.Forms.Button()
        Me.btnSglEdit8 = New System.Windows.Forms.Button()
        Me.btnSglReset8 = New System.Windows.Forms.Button()
        Me.txbSglCH8 = New System.Windows.Forms.TextBox()
        Me.pnSglEdit8 = New System.Windows.Forms.Panel()
        Me.lbSglSec8 = New System.Windows.Forms.Label()
        Me.nudSglMin8 = New System.Windows.Forms.NumericUpDown()
        Me.lbSglMin8 = New System.Windows.Forms.Label()
        Me.nudSglSec8 = New System.Windows.Forms.NumericUpDown()
        Me.gbSglCH7 = New System.Windows.Forms.GroupBox()
        Me.btnSglStart7 = New System.Windows.Forms.Button()
        Me.btnSglEdit7 = New System.Windows.Forms.Button()
        Me.btnSglReset7 = New System.Windows.Forms.Button()
        Me.txbSglCH7 = New System.Windows.Forms.TextBox()
        Me.pnSglEdit7 = New System.Windows.Forms.Panel()
        Me.lbSglSec7 = New System.Windows.Forms.Label()
        Me.nudSglMin7 = New System.Windows.Forms.NumericUpDown()
        Me.lbSglMin7 = New System.Windows.Forms.Label()
        Me.nudSglSec7 = New System.Windows.Forms.NumericUpDown()
        Me.gbSglCH6 = New System.Windows.Forms.GroupBox()
        Me.btnSglStart6 = New System.Windows.Forms.Button()
        Me.btnSglEdit6 = New System.Windows.Forms.Button()
        Me.btnSglReset6 = New System.Windows.Forms.Button()
        Me.txbSglCH6 = New System.Windows.Forms.TextBox()
        Me.pnSglEdit6 = New System.Windows.Forms.Panel()
        Me.lbSglSec6 = New System.Windows.Forms.Label()
        Me.nudSglMin6 = New System.Windows.Forms.NumericUpDown()
        Me.lbSglMin6 = New System.Windows.Forms.Label()
        Me.nudSglSec6 = New System.Windows.Forms.NumericUpDown()
        Me.gbSglCH5 = New System.Windows.Forms.GroupBox()
        Me.btnSglStart5 = New System.Windows.Forms.Button()
        Me.btnSglEdit5 = New System.Windows.Forms.Button()
        Me.btnSglReset5 = New System.Windows.Forms.Button()
        Me.txbSglCH5 = New System.Windows.Forms.TextBox()
        Me.pnSglEdit5 = New System.Windows.Forms.Panel()
        Me.lbSglSec5 = New System.Windows.Forms.Label()
        Me.nudSglMin5 = New System.Windows.Forms.NumericUpDown()
        Me.lbSglMin5 = New System.Windows.Forms.Label()
        Me.nudSglSec5 = New System.Windows.Forms.NumericUpDown()
        Me.gbSglCH4 = New System.Windows.Forms.GroupBox()
        Me.btnSglStart4 = New System.Windows.Forms.Button()
        Me.btnSglEdit4 = New System.Windows.Forms.Button()
        Me.btnSglReset4 = New System.Windows.Forms.Button()
        Me.txbSglCH4 = New System.Windows.Forms.TextBox()
        Me.pnSglEdit4 = New System.Windows.Forms.Panel()
        Me.lbSglSec4 = New System.Windows.Forms.Label()
        Me.nudSglMin4 = New System.Windows.Forms.NumericUpDown()
        Me.lbSglMin4 = New System.Windows.Forms.Label()
        Me.nudSglSec4 = New System.Windows.Forms.NumericUpDown()
        Me.gbSglCH3 = New System.Windows.Forms.GroupBox()
        Me.btnSglStart3 = New System.Windows.Forms.Button()
        Me.btnSglEdit3 = New System.Windows.Forms.Button()
        Me.btnSglReset3 = New System.Windows.Forms.Button()
        Me.txbSglCH3 = New System.Windows.Forms.TextBox()
        Me.pnSglEdit3 = New System.Windows.Forms.Panel()
        Me.lbSglSec3 = New System.Windows.Forms.Label()
        Me.nudSglMin3 = New System.Windows.Forms.NumericUpDown()
        Me.lbSglMin3 = New System.Windows.Forms.Label()
        Me.nudSglSec3 = New System.Windows.Forms.NumericUpDown()
        Me.gbSglCH2 = New System.Windows.Forms.GroupBox()
        Me.btnSglStart2 = New System.Windows.Forms.Button()
        Me.btnSglEdit2 = New System.Windows.Forms.Button()
        Me.btnSglReset2 = New System.Windows.Forms.Button()
        Me.txbSglCH2 = New System.Windows.Forms.TextBox()
        Me.pnSglEdit2 = New System.Windows.Forms.Panel()
        Me.lbSglSec2 = New System.Windows.Forms.Label()
        Me.nudSglMin2 = New System.Windows.Forms.NumericUpDown()
        Me.lbSglMin2 = New System.Windows.Forms.Label()
        Me.nudSglSec2 = New System.Windows.Forms.NumericUpDown()
        Me.gbSglCH1 = New System.Windows.Forms.GroupBox()
        Me.btnSglStart1 = New System.Windows.Forms.Button()
        Me.btnSglEdit1 = New System.Windows.Forms.Button()
        Me.btnSglReset1 = New System.Windows.Forms.Button()
        Me.txbSglCH1 = New System.Windows.Forms.TextBox()
        Me.pnSglEdit1 = New System.Windows.Forms.Panel()
        Me.lbSglSec1 = New System.Windows.Forms.Label()
        Me.nudSglMin1 = New System.Windows.Forms.NumericUpDown()
        Me.lbSglMin1 = New System.Windows.Forms.Label()
        Me.nudSglSec1 = New System.Windows.Forms.NumericUpDown()
        Me.gbPortCount = New System.Windows.Forms.GroupBox()
        Me.rdbport20 = New System.Windows.Forms.RadioButton()
        Me.rdbport10 = New System.Windows.Forms.RadioButton()
        Me.pn20Port = New System.Windows.Forms.Panel()
        Me.btnManager = New System.Windows.Forms.Button()
        Me.playTimer = New System.Windows.Forms.Timer(Me.components)
        Me.gb_comport.SuspendLayout()
        Me.gbPort2.SuspendLayout()
        Me.gbPort1.SuspendLayout()
        Me.gbTimeSet.SuspendLayout()
        CType(Me.nudSecond, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudMinute, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gb_ch1.SuspendLayout()
        Me.pnReg1.SuspendLayout()
        CType(Me.nudMin1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudSec1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gb_ch2.SuspendLayout()
        Me.pnReg2.SuspendLayout()
        CType(Me.nudMin2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudSec2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gb_ch3.SuspendLayout()
        Me.pnReg3.SuspendLayout()
        CType(Me.nudMin3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudSec3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gb_ch4.SuspendLayout()
        Me.pnReg4.SuspendLayout()
        CType(Me.nudMin4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudSec4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gb_ch5.SuspendLayout()
        Me.pnReg5.SuspendLayout()
        CType(Me.nudMin5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudSec5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gb_ch10.SuspendLayout()
        Me.pnReg10.SuspendLayout()
        CType(Me.nudMin10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudSec10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gb_ch9.SuspendLayout()
        Me.pnReg9.SuspendLayout()
        CType(Me.nudMin9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudSec9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gb_ch8.SuspendLayout()
        Me.pnReg8.SuspendLayout()
        CType(Me.nudMin8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudSec8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gb_ch7.SuspendLayout()
        Me.pnReg7.SuspendLayout()
        CType(Me.nudMin7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudSec7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gb_ch6.SuspendLayout()
        Me.pnReg6.SuspendLayout()
        CType(Me.nudMin6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudSec6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gb_ch15.SuspendLayout()
        Me.pnReg15.SuspendLayout()
        CType(Me.nudMin15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudSec15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gb_ch14.SuspendLayout()
        Me.pnReg14.SuspendLayout()
        CType(Me.nudMin14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudSec14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gb_ch13.SuspendLayout()
        Me.pnReg13.SuspendLayout()
        CType(Me.nudMin13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudSec13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gb_ch12.SuspendLayout()
        Me.pnReg12.SuspendLayout()
        CType(Me.nudMin12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudSec12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gb_ch11.SuspendLayout()
        Me.pnReg11.SuspendLayout()
        CType(Me.nudMin11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudSec11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gb_ch20.SuspendLayout()
        Me.pnReg20.SuspendLayout()
        CType(Me.nudMin20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudSec20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gb_ch19.SuspendLayout()
        Me.pnReg19.SuspendLayout()
        CType(Me.nudMin19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudSec19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gb_ch18.SuspendLayout()
        Me.pnReg18.SuspendLayout()
        CType(Me.nudMin18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudSec18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gb_ch17.SuspendLayout()
        Me.pnReg17.SuspendLayout()
        CType(Me.nudMin17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudSec17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gb_ch16.SuspendLayout()
        Me.pnReg16.SuspendLayout()
        CType(Me.nudMin16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudSec16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbFunc.SuspendLayout()
        Me.gbToday.SuspendLayout()
        Me.pn10Port.SuspendLayout()
        Me.gbSglCH10.SuspendLayout()
        Me.pnSglEdit10.SuspendLayout()
        CType(Me.nudSglMin10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudSglSec10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbSglCH9.SuspendLayout()
        Me.pnSglEdit9.SuspendLayout()
        CType(Me.nudSglMin9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudSglSec9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbSglCH8.SuspendLayout()
        Me.pnSglEdit8.SuspendLayout()
        CType(Me.nudSglMin8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudSglSec8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbSglCH7.SuspendLayout()
        Me.pnSglEdit7.SuspendLayout()
        CType(Me.nudSglMin7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudSglSec7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbSglCH6.SuspendLayout()
        Me.pnSglEdit6.SuspendLayout()
        CType(Me.nudSglMin6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudSglSec6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbSglCH5.SuspendLayout()
        Me.pnSglEdit5.SuspendLayout()
        CType(Me.nudSglMin5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudSglSec5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbSglCH4.SuspendLayout()
        Me.pnSglEdit4.SuspendLayout()
        CType(Me.nudSglMin4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudSglSec4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbSglCH3.SuspendLayout()
        Me.pnSglEdit3.SuspendLayout()
        CType(Me.nudSglMin3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudSglSec3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbSglCH2.SuspendLayout()
        Me.pnSglEdit2.SuspendLayout()
        CType(Me.nudSglMin2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudSglSec2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbSglCH1.SuspendLayout()
        Me.pnSglEdit1.SuspendLayout()
        CType(Me.nudSglMin1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudSglSec1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbPortCount.SuspendLayout()
        Me.pn20Port.SuspendLayout()
        Me.SuspendLayout()
        '
        'gb_comport
        '
        Me.gb_comport.BackColor = System.Drawing.Color.Silver
        Me.gb_comport.Controls.Add(Me.gbPort2)
        Me.gb_comport.Controls.Add(Me.btnComport)
        Me.gb_comport.Controls.Add(Me.gbPort1)
        Me.gb_comport.Font = New System.Drawing.Font("굴림", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.gb_comport.Location = New System.Drawing.Point(10, 4)
        Me.gb_comport.Name = "gb_comport"
        Me.gb_comport.Size = New System.Drawing.Size(499, 75)
        Me.gb_comport.TabIndex = 2
        Me.gb_comport.TabStop = False
        Me.gb_comport.Text = "통신 설정"
        '
        'gbPort2
        '
        Me.gbPort2.BackColor = System.Drawing.Color.Silver
        Me.gbPort2.Controls.Add(Me.cbbPort2)
        Me.gbPort2.Font = New System.Drawing.Font("굴림", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.gbPort2.Location = New System.Drawing.Point(212, 17)
        Me.gbPort2.Name = "gbPort2"
        Me.gbPort2.Size = New System.Drawing.Size(181, 58)
        Me.gbPort2.TabIndex = 28
        Me.gbPort2.TabStop = False
        Me.gbPort2.Text = "2포트(11~20)"
        '
        'cbbPort2
        '
        Me.cbbPort2.BackColor = System.Drawing.Color.Yellow
        Me.cbbPort2.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cbbPort2.FormattingEnabled = True
        Me.cbbPort2.Location = New System.Drawing.Point(31, 20)
        Me.cbbPort2.Name = "cbbPort2"
        Me.cbbPort2.Size = New System.Drawing.Size(128, 32)
        Me.cbbPort2.TabIndex = 3
        '
        'btnComport
        '
        Me.btnComport.Font = New System.Drawing.Font("굴림", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnComport.Location = New System.Drawing.Point(408, 27)
        Me.btnComport.Name = "btnComport"
        Me.btnComport.Size = New System.Drawing.Size(85, 40)
        Me.btnComport.TabIndex = 3
        Me.btnComport.Text = "스캔"
        Me.btnComport.UseVisualStyleBackColor = True
        '
        'gbPort1
        '
        Me.gbPort1.BackColor = System.Drawing.Color.Silver
        Me.gbPort1.Controls.Add(Me.cbbPort1)
        Me.gbPort1.Font = New System.Drawing.Font("굴림", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.gbPort1.Location = New System.Drawing.Point(25, 17)
        Me.gbPort1.Name = "gbPort1"
        Me.gbPort1.Size = New System.Drawing.Size(181, 58)
        Me.gbPort1.TabIndex = 27
        Me.gbPort1.TabStop = False
        Me.gbPort1.Text = "1포트(1~10)"
        '
        'cbbPort1
        '
        Me.cbbPort1.BackColor = System.Drawing.Color.Yellow
        Me.cbbPort1.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cbbPort1.FormattingEnabled = True
        Me.cbbPort1.Location = New System.Drawing.Point(31, 21)
        Me.cbbPort1.Name = "cbbPort1"
        Me.cbbPort1.Size = New System.Drawing.Size(128, 32)
        Me.cbbPort1.TabIndex = 3
        '
        'gbTimeSet
        '
        Me.gbTimeSet.BackColor = System.Drawing.Color.Silver
        Me.gbTimeSet.Controls.Add(Me.btnTimeSet)
        Me.gbTimeSet.Controls.Add(Me.lbSecond)
        Me.gbTimeSet.Controls.Add(Me.lbMinute)
        Me.gbTimeSet.Controls.Add(Me.nudSecond)
        Me.gbTimeSet.Controls.Add(Me.nudMinute)
        Me.gbTimeSet.Font = New System.Drawing.Font("굴림", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.gbTimeSet.Location = New System.Drawing.Point(10, 4)
        Me.gbTimeSet.Name = "gbTimeSet"
        Me.gbTimeSet.Size = New System.Drawing.Size(499, 75)
        Me.gbTimeSet.TabIndex = 3
        Me.gbTimeSet.TabStop = False
        Me.gbTimeSet.Text = "전체 시간 설정"
        '
        'btnTimeSet
        '
        Me.btnTimeSet.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnTimeSet.Location = New System.Drawing.Point(377, 15)
        Me.btnTimeSet.Name = "btnTimeSet"
        Me.btnTimeSet.Size = New System.Drawing.Size(116, 52)
        Me.btnTimeSet.TabIndex = 4
        Me.btnTimeSet.Text = "설정"
        Me.btnTimeSet.UseVisualStyleBackColor = True
        '
        'lbSecond
        '
        Me.lbSecond.AutoSize = True
        Me.lbSecond.Font = New System.Drawing.Font("굴림", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbSecond.Location = New System.Drawing.Point(323, 28)
        Me.lbSecond.Name = "lbSecond"
        Me.lbSecond.Size = New System.Drawing.Size(47, 32)
        Me.lbSecond.TabIndex = 5
        Me.lbSecond.Text = "초"
        '
        'lbMinute
        '
        Me.lbMinute.AutoSize = True
        Me.lbMinute.Font = New System.Drawing.Font("굴림", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbMinute.Location = New System.Drawing.Point(151, 28)
        Me.lbMinute.Name = "lbMinute"
        Me.lbMinute.Size = New System.Drawing.Size(47, 32)
        Me.lbMinute.TabIndex = 4
        Me.lbMinute.Text = "분"
        '
        'nudSecond
        '
        Me.nudSecond.Font = New System.Drawing.Font("굴림", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.nudSecond.Location = New System.Drawing.Point(218, 23)
        Me.nudSecond.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nudSecond.Name = "nudSecond"
        Me.nudSecond.Size = New System.Drawing.Size(96, 44)
        Me.nudSecond.TabIndex = 6
        Me.nudSecond.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudMinute
        '
        Me.nudMinute.Font = New System.Drawing.Font("굴림", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.nudMinute.Location = New System.Drawing.Point(49, 23)
        Me.nudMinute.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.nudMinute.Name = "nudMinute"
        Me.nudMinute.Size = New System.Drawing.Size(96, 44)
        Me.nudMinute.TabIndex = 4
        Me.nudMinute.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudMinute.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'btnAllRun
        '
        Me.btnAllRun.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnAllRun.ForeColor = System.Drawing.Color.Red
        Me.btnAllRun.Location = New System.Drawing.Point(1455, 5)
        Me.btnAllRun.Name = "btnAllRun"
        Me.btnAllRun.Size = New System.Drawing.Size(130, 75)
        Me.btnAllRun.TabIndex = 5
        Me.btnAllRun.Text = "전체" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "내리기"
        Me.btnAllRun.UseVisualStyleBackColor = True
        '
        'btn_exit
        '
        Me.btn_exit.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btn_exit.ForeColor = System.Drawing.Color.Black
        Me.btn_exit.Location = New System.Drawing.Point(1715, 5)
        Me.btn_exit.Name = "btn_exit"
        Me.btn_exit.Size = New System.Drawing.Size(195, 75)
        Me.btn_exit.TabIndex = 6
        Me.btn_exit.Text = "나 가 기"
        Me.btn_exit.UseVisualStyleBackColor = True
        '
        'btnAllReset
        '
        Me.btnAllReset.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnAllReset.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAllReset.Location = New System.Drawing.Point(1585, 5)
        Me.btnAllReset.Name = "btnAllReset"
        Me.btnAllReset.Size = New System.Drawing.Size(130, 75)
        Me.btnAllReset.TabIndex = 7
        Me.btnAllReset.Text = "초 기 화"
        Me.btnAllReset.UseVisualStyleBackColor = True
        '
        'gb_ch1
        '
        Me.gb_ch1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.gb_ch1.Controls.Add(Me.btn_reset_ch1)
        Me.gb_ch1.Controls.Add(Me.btn_reg_ch1)
        Me.gb_ch1.Controls.Add(Me.btn_updown_ch1)
        Me.gb_ch1.Controls.Add(Me.txb_timer_ch1)
        Me.gb_ch1.Controls.Add(Me.pnReg1)
        Me.gb_ch1.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.gb_ch1.Location = New System.Drawing.Point(5, 2)
        Me.gb_ch1.Name = "gb_ch1"
        Me.gb_ch1.Size = New System.Drawing.Size(320, 220)
        Me.gb_ch1.TabIndex = 8
        Me.gb_ch1.TabStop = False
        Me.gb_ch1.Text = "채널 01"
        '
        'btn_reset_ch1
        '
        Me.btn_reset_ch1.Font = New System.Drawing.Font("굴림", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btn_reset_ch1.Location = New System.Drawing.Point(166, 117)
        Me.btn_reset_ch1.Name = "btn_reset_ch1"
        Me.btn_reset_ch1.Size = New System.Drawing.Size(144, 97)
        Me.btn_reset_ch1.TabIndex = 25
        Me.btn_reset_ch1.Text = "초기화"
        Me.btn_reset_ch1.UseVisualStyleBackColor = True
        '
        'btn_reg_ch1
        '
        Me.btn_reg_ch1.Font = New System.Drawing.Font("굴림", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btn_reg_ch1.Location = New System.Drawing.Point(9, 117)
        Me.btn_reg_ch1.Name = "btn_reg_ch1"
        Me.btn_reg_ch1.Size = New System.Drawing.Size(151, 48)
        Me.btn_reg_ch1.TabIndex = 20
        Me.btn_reg_ch1.Text = "타이머 수정"
        Me.btn_reg_ch1.UseVisualStyleBackColor = True
        '
        'btn_updown_ch1
        '
        Me.btn_updown_ch1.Location = New System.Drawing.Point(9, 171)
        Me.btn_updown_ch1.Name = "btn_updown_ch1"
        Me.btn_updown_ch1.Size = New System.Drawing.Size(151, 43)
        Me.btn_updown_ch1.TabIndex = 2
        Me.btn_updown_ch1.Text = "시  작"
        Me.btn_updown_ch1.UseVisualStyleBackColor = True
        '
        'txb_timer_ch1
        '
        Me.txb_timer_ch1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txb_timer_ch1.Font = New System.Drawing.Font("굴림", 45.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txb_timer_ch1.Location = New System.Drawing.Point(9, 35)
        Me.txb_timer_ch1.Name = "txb_timer_ch1"
        Me.txb_timer_ch1.ReadOnly = True
        Me.txb_timer_ch1.Size = New System.Drawing.Size(301, 76)
        Me.txb_timer_ch1.TabIndex = 3
        Me.txb_timer_ch1.Text = "60:00"
        Me.txb_timer_ch1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pnReg1
        '
        Me.pnReg1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.pnReg1.Controls.Add(Me.lbSec1)
        Me.pnReg1.Controls.Add(Me.nudMin1)
        Me.pnReg1.Controls.Add(Me.lbMin1)
        Me.pnReg1.Controls.Add(Me.nudSec1)
        Me.pnReg1.Location = New System.Drawing.Point(9, 35)
        Me.pnReg1.Name = "pnReg1"
        Me.pnReg1.Size = New System.Drawing.Size(301, 76)
        Me.pnReg1.TabIndex = 28
        '
        'lbSec1
        '
        Me.lbSec1.AutoSize = True
        Me.lbSec1.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbSec1.Location = New System.Drawing.Point(242, 25)
        Me.lbSec1.Name = "lbSec1"
        Me.lbSec1.Size = New System.Drawing.Size(35, 24)
        Me.lbSec1.TabIndex = 31
        Me.lbSec1.Text = "초"
        '
        'nudMin1
        '
        Me.nudMin1.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.nudMin1.Location = New System.Drawing.Point(27, 21)
        Me.nudMin1.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.nudMin1.Name = "nudMin1"
        Me.nudMin1.Size = New System.Drawing.Size(75, 35)
        Me.nudMin1.TabIndex = 30
        Me.nudMin1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudMin1.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'lbMin1
        '
        Me.lbMin1.AutoSize = True
        Me.lbMin1.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbMin1.Location = New System.Drawing.Point(108, 26)
        Me.lbMin1.Name = "lbMin1"
        Me.lbMin1.Size = New System.Drawing.Size(35, 24)
        Me.lbMin1.TabIndex = 29
        Me.lbMin1.Text = "분"
        '
        'nudSec1
        '
        Me.nudSec1.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.nudSec1.Location = New System.Drawing.Point(161, 20)
        Me.nudSec1.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nudSec1.Name = "nudSec1"
        Me.nudSec1.Size = New System.Drawing.Size(75, 35)
        Me.nudSec1.TabIndex = 32
        Me.nudSec1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Serial_1Port
        '
        Me.Serial_1Port.ReadBufferSize = 1024
        Me.Serial_1Port.ReadTimeout = 1
        Me.Serial_1Port.WriteBufferSize = 1024
        Me.Serial_1Port.WriteTimeout = 1
        '
        'gb_ch2
        '
        Me.gb_ch2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.gb_ch2.Controls.Add(Me.btn_reset_ch2)
        Me.gb_ch2.Controls.Add(Me.btn_reg_ch2)
        Me.gb_ch2.Controls.Add(Me.btn_updown_ch2)
        Me.gb_ch2.Controls.Add(Me.txb_timer_ch2)
        Me.gb_ch2.Controls.Add(Me.pnReg2)
        Me.gb_ch2.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.gb_ch2.Location = New System.Drawing.Point(400, 2)
        Me.gb_ch2.Name = "gb_ch2"
        Me.gb_ch2.Size = New System.Drawing.Size(320, 220)
        Me.gb_ch2.TabIndex = 9
        Me.gb_ch2.TabStop = False
        Me.gb_ch2.Text = "채널 02"
        '
        'btn_reset_ch2
        '
        Me.btn_reset_ch2.Font = New System.Drawing.Font("굴림", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btn_reset_ch2.Location = New System.Drawing.Point(166, 117)
        Me.btn_reset_ch2.Name = "btn_reset_ch2"
        Me.btn_reset_ch2.Size = New System.Drawing.Size(144, 97)
        Me.btn_reset_ch2.TabIndex = 25
        Me.btn_reset_ch2.Text = "초기화"
        Me.btn_reset_ch2.UseVisualStyleBackColor = True
        '
        'btn_reg_ch2
        '
        Me.btn_reg_ch2.Font = New System.Drawing.Font("굴림", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btn_reg_ch2.Location = New System.Drawing.Point(9, 117)
        Me.btn_reg_ch2.Name = "btn_reg_ch2"
        Me.btn_reg_ch2.Size = New System.Drawing.Size(151, 48)
        Me.btn_reg_ch2.TabIndex = 20
        Me.btn_reg_ch2.Text = "타이머 수정"
        Me.btn_reg_ch2.UseVisualStyleBackColor = True
        '
        'btn_updown_ch2
        '
        Me.btn_updown_ch2.Location = New System.Drawing.Point(9, 171)
        Me.btn_updown_ch2.Name = "btn_updown_ch2"
        Me.btn_updown_ch2.Size = New System.Drawing.Size(151, 43)
        Me.btn_updown_ch2.TabIndex = 2
        Me.btn_updown_ch2.Text = "시  작"
        Me.btn_updown_ch2.UseVisualStyleBackColor = True
        '
        'txb_timer_ch2
        '
        Me.txb_timer_ch2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txb_timer_ch2.Font = New System.Drawing.Font("굴림", 45.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txb_timer_ch2.Location = New System.Drawing.Point(9, 35)
        Me.txb_timer_ch2.Name = "txb_timer_ch2"
        Me.txb_timer_ch2.ReadOnly = True
        Me.txb_timer_ch2.Size = New System.Drawing.Size(301, 76)
        Me.txb_timer_ch2.TabIndex = 3
        Me.txb_timer_ch2.Text = "60:00"
        Me.txb_timer_ch2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pnReg2
        '
        Me.pnReg2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.pnReg2.Controls.Add(Me.lbSec2)
        Me.pnReg2.Controls.Add(Me.nudMin2)
        Me.pnReg2.Controls.Add(Me.lbMin2)
        Me.pnReg2.Controls.Add(Me.nudSec2)
        Me.pnReg2.Location = New System.Drawing.Point(9, 35)
        Me.pnReg2.Name = "pnReg2"
        Me.pnReg2.Size = New System.Drawing.Size(301, 76)
        Me.pnReg2.TabIndex = 33
        '
        'lbSec2
        '
        Me.lbSec2.AutoSize = True
        Me.lbSec2.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbSec2.Location = New System.Drawing.Point(242, 25)
        Me.lbSec2.Name = "lbSec2"
        Me.lbSec2.Size = New System.Drawing.Size(35, 24)
        Me.lbSec2.TabIndex = 31
        Me.lbSec2.Text = "초"
        '
        'nudMin2
        '
        Me.nudMin2.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.nudMin2.Location = New System.Drawing.Point(27, 21)
        Me.nudMin2.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.nudMin2.Name = "nudMin2"
        Me.nudMin2.Size = New System.Drawing.Size(75, 35)
        Me.nudMin2.TabIndex = 30
        Me.nudMin2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudMin2.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'lbMin2
        '
        Me.lbMin2.AutoSize = True
        Me.lbMin2.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbMin2.Location = New System.Drawing.Point(108, 26)
        Me.lbMin2.Name = "lbMin2"
        Me.lbMin2.Size = New System.Drawing.Size(35, 24)
        Me.lbMin2.TabIndex = 29
        Me.lbMin2.Text = "분"
        '
        'nudSec2
        '
        Me.nudSec2.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.nudSec2.Location = New System.Drawing.Point(161, 20)
        Me.nudSec2.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nudSec2.Name = "nudSec2"
        Me.nudSec2.Size = New System.Drawing.Size(75, 35)
        Me.nudSec2.TabIndex = 32
        Me.nudSec2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'gb_ch3
        '
        Me.gb_ch3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.gb_ch3.Controls.Add(Me.btn_reset_ch3)
        Me.gb_ch3.Controls.Add(Me.btn_reg_ch3)
        Me.gb_ch3.Controls.Add(Me.btn_updown_ch3)
        Me.gb_ch3.Controls.Add(Me.txb_timer_ch3)
        Me.gb_ch3.Controls.Add(Me.pnReg3)
        Me.gb_ch3.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.gb_ch3.Location = New System.Drawing.Point(795, 2)
        Me.gb_ch3.Name = "gb_ch3"
        Me.gb_ch3.Size = New System.Drawing.Size(320, 220)
        Me.gb_ch3.TabIndex = 10
        Me.gb_ch3.TabStop = False
        Me.gb_ch3.Text = "채널 03"
        '
        'btn_reset_ch3
        '
        Me.btn_reset_ch3.Font = New System.Drawing.Font("굴림", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btn_reset_ch3.Location = New System.Drawing.Point(166, 117)
        Me.btn_reset_ch3.Name = "btn_reset_ch3"
        Me.btn_reset_ch3.Size = New System.Drawing.Size(144, 97)
        Me.btn_reset_ch3.TabIndex = 25
        Me.btn_reset_ch3.Text = "초기화"
        Me.btn_reset_ch3.UseVisualStyleBackColor = True
        '
        'btn_reg_ch3
        '
        Me.btn_reg_ch3.Font = New System.Drawing.Font("굴림", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btn_reg_ch3.Location = New System.Drawing.Point(9, 117)
        Me.btn_reg_ch3.Name = "btn_reg_ch3"
        Me.btn_reg_ch3.Size = New System.Drawing.Size(151, 48)
        Me.btn_reg_ch3.TabIndex = 20
        Me.btn_reg_ch3.Text = "타이머 수정"
        Me.btn_reg_ch3.UseVisualStyleBackColor = True
        '
        'btn_updown_ch3
        '
        Me.btn_updown_ch3.Location = New System.Drawing.Point(9, 171)
        Me.btn_updown_ch3.Name = "btn_updown_ch3"
        Me.btn_updown_ch3.Size = New System.Drawing.Size(151, 43)
        Me.btn_updown_ch3.TabIndex = 2
        Me.btn_updown_ch3.Text = "시  작"
        Me.btn_updown_ch3.UseVisualStyleBackColor = True
        '
        'txb_timer_ch3
        '
        Me.txb_timer_ch3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txb_timer_ch3.Font = New System.Drawing.Font("굴림", 45.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txb_timer_ch3.Location = New System.Drawing.Point(9, 35)
        Me.txb_timer_ch3.Name = "txb_timer_ch3"
        Me.txb_timer_ch3.ReadOnly = True
        Me.txb_timer_ch3.Size = New System.Drawing.Size(301, 76)
        Me.txb_timer_ch3.TabIndex = 3
        Me.txb_timer_ch3.Text = "60:00"
        Me.txb_timer_ch3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pnReg3
        '
        Me.pnReg3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.pnReg3.Controls.Add(Me.lbSec3)
        Me.pnReg3.Controls.Add(Me.nudMin3)
        Me.pnReg3.Controls.Add(Me.lbMin3)
        Me.pnReg3.Controls.Add(Me.nudSec3)
        Me.pnReg3.Location = New System.Drawing.Point(9, 35)
        Me.pnReg3.Name = "pnReg3"
        Me.pnReg3.Size = New System.Drawing.Size(301, 76)
        Me.pnReg3.TabIndex = 34
        '
        'lbSec3
        '
        Me.lbSec3.AutoSize = True
        Me.lbSec3.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbSec3.Location = New System.Drawing.Point(242, 25)
        Me.lbSec3.Name = "lbSec3"
        Me.lbSec3.Size = New System.Drawing.Size(35, 24)
        Me.lbSec3.TabIndex = 31
        Me.lbSec3.Text = "초"
        '
        'nudMin3
        '
        Me.nudMin3.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.nudMin3.Location = New System.Drawing.Point(27, 21)
        Me.nudMin3.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.nudMin3.Name = "nudMin3"
        Me.nudMin3.Size = New System.Drawing.Size(75, 35)
        Me.nudMin3.TabIndex = 30
        Me.nudMin3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudMin3.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'lbMin3
        '
        Me.lbMin3.AutoSize = True
        Me.lbMin3.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbMin3.Location = New System.Drawing.Point(108, 26)
        Me.lbMin3.Name = "lbMin3"
        Me.lbMin3.Size = New System.Drawing.Size(35, 24)
        Me.lbMin3.TabIndex = 29
        Me.lbMin3.Text = "분"
        '
        'nudSec3
        '
        Me.nudSec3.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.nudSec3.Location = New System.Drawing.Point(161, 20)
        Me.nudSec3.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nudSec3.Name = "nudSec3"
        Me.nudSec3.Size = New System.Drawing.Size(75, 35)
        Me.nudSec3.TabIndex = 32
        Me.nudSec3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'gb_ch4
        '
        Me.gb_ch4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.gb_ch4.Controls.Add(Me.btn_reset_ch4)
        Me.gb_ch4.Controls.Add(Me.btn_reg_ch4)
        Me.gb_ch4.Controls.Add(Me.btn_updown_ch4)
        Me.gb_ch4.Controls.Add(Me.txb_timer_ch4)
        Me.gb_ch4.Controls.Add(Me.pnReg4)
        Me.gb_ch4.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.gb_ch4.Location = New System.Drawing.Point(1190, 2)
        Me.gb_ch4.Name = "gb_ch4"
        Me.gb_ch4.Size = New System.Drawing.Size(320, 220)
        Me.gb_ch4.TabIndex = 11
        Me.gb_ch4.TabStop = False
        Me.gb_ch4.Text = "채널 04"
        '
        'btn_reset_ch4
        '
        Me.btn_reset_ch4.Font = New System.Drawing.Font("굴림", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btn_reset_ch4.Location = New System.Drawing.Point(166, 117)
        Me.btn_reset_ch4.Name = "btn_reset_ch4"
        Me.btn_reset_ch4.Size = New System.Drawing.Size(144, 97)
        Me.btn_reset_ch4.TabIndex = 25
        Me.btn_reset_ch4.Text = "초기화"
        Me.btn_reset_ch4.UseVisualStyleBackColor = True
        '
        'btn_reg_ch4
        '
        Me.btn_reg_ch4.Font = New System.Drawing.Font("굴림", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btn_reg_ch4.Location = New System.Drawing.Point(9, 117)
        Me.btn_reg_ch4.Name = "btn_reg_ch4"
        Me.btn_reg_ch4.Size = New System.Drawing.Size(151, 48)
        Me.btn_reg_ch4.TabIndex = 20
        Me.btn_reg_ch4.Text = "타이머 수정"
        Me.btn_reg_ch4.UseVisualStyleBackColor = True
        '
        'btn_updown_ch4
        '
        Me.btn_updown_ch4.Location = New System.Drawing.Point(9, 171)
        Me.btn_updown_ch4.Name = "btn_updown_ch4"
        Me.btn_updown_ch4.Size = New System.Drawing.Size(151, 43)
        Me.btn_updown_ch4.TabIndex = 2
        Me.btn_updown_ch4.Text = "시  작"
        Me.btn_updown_ch4.UseVisualStyleBackColor = True
        '
        'txb_timer_ch4
        '
        Me.txb_timer_ch4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txb_timer_ch4.Font = New System.Drawing.Font("굴림", 45.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txb_timer_ch4.Location = New System.Drawing.Point(9, 35)
        Me.txb_timer_ch4.Name = "txb_timer_ch4"
        Me.txb_timer_ch4.ReadOnly = True
        Me.txb_timer_ch4.Size = New System.Drawing.Size(301, 76)
        Me.txb_timer_ch4.TabIndex = 3
        Me.txb_timer_ch4.Text = "60:00"
        Me.txb_timer_ch4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pnReg4
        '
        Me.pnReg4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.pnReg4.Controls.Add(Me.lbSec4)
        Me.pnReg4.Controls.Add(Me.nudMin4)
        Me.pnReg4.Controls.Add(Me.lbMin4)
        Me.pnReg4.Controls.Add(Me.nudSec4)
        Me.pnReg4.Location = New System.Drawing.Point(9, 35)
        Me.pnReg4.Name = "pnReg4"
        Me.pnReg4.Size = New System.Drawing.Size(301, 76)
        Me.pnReg4.TabIndex = 34
        '
        'lbSec4
        '
        Me.lbSec4.AutoSize = True
        Me.lbSec4.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbSec4.Location = New System.Drawing.Point(242, 25)
        Me.lbSec4.Name = "lbSec4"
        Me.lbSec4.Size = New System.Drawing.Size(35, 24)
        Me.lbSec4.TabIndex = 31
        Me.lbSec4.Text = "초"
        '
        'nudMin4
        '
        Me.nudMin4.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.nudMin4.Location = New System.Drawing.Point(27, 21)
        Me.nudMin4.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.nudMin4.Name = "nudMin4"
        Me.nudMin4.Size = New System.Drawing.Size(75, 35)
        Me.nudMin4.TabIndex = 30
        Me.nudMin4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudMin4.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'lbMin4
        '
        Me.lbMin4.AutoSize = True
        Me.lbMin4.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbMin4.Location = New System.Drawing.Point(108, 26)
        Me.lbMin4.Name = "lbMin4"
        Me.lbMin4.Size = New System.Drawing.Size(35, 24)
        Me.lbMin4.TabIndex = 29
        Me.lbMin4.Text = "분"
        '
        'nudSec4
        '
        Me.nudSec4.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.nudSec4.Location = New System.Drawing.Point(161, 20)
        Me.nudSec4.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nudSec4.Name = "nudSec4"
        Me.nudSec4.Size = New System.Drawing.Size(75, 35)
        Me.nudSec4.TabIndex = 32
        Me.nudSec4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'gb_ch5
        '
        Me.gb_ch5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.gb_ch5.Controls.Add(Me.btn_reset_ch5)
        Me.gb_ch5.Controls.Add(Me.btn_reg_ch5)
        Me.gb_ch5.Controls.Add(Me.btn_updown_ch5)
        Me.gb_ch5.Controls.Add(Me.txb_timer_ch5)
        Me.gb_ch5.Controls.Add(Me.pnReg5)
        Me.gb_ch5.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.gb_ch5.Location = New System.Drawing.Point(1585, 2)
        Me.gb_ch5.Name = "gb_ch5"
        Me.gb_ch5.Size = New System.Drawing.Size(320, 220)
        Me.gb_ch5.TabIndex = 12
        Me.gb_ch5.TabStop = False
        Me.gb_ch5.Text = "채널 05"
        '
        'btn_reset_ch5
        '
        Me.btn_reset_ch5.Font = New System.Drawing.Font("굴림", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btn_reset_ch5.Location = New System.Drawing.Point(166, 117)
        Me.btn_reset_ch5.Name = "btn_reset_ch5"
        Me.btn_reset_ch5.Size = New System.Drawing.Size(144, 97)
        Me.btn_reset_ch5.TabIndex = 25
        Me.btn_reset_ch5.Text = "초기화"
        Me.btn_reset_ch5.UseVisualStyleBackColor = True
        '
        'btn_reg_ch5
        '
        Me.btn_reg_ch5.Font = New System.Drawing.Font("굴림", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btn_reg_ch5.Location = New System.Drawing.Point(9, 117)
        Me.btn_reg_ch5.Name = "btn_reg_ch5"
        Me.btn_reg_ch5.Size = New System.Drawing.Size(151, 48)
        Me.btn_reg_ch5.TabIndex = 20
        Me.btn_reg_ch5.Text = "타이머 수정"
        Me.btn_reg_ch5.UseVisualStyleBackColor = True
        '
        'btn_updown_ch5
        '
        Me.btn_updown_ch5.Location = New System.Drawing.Point(9, 171)
        Me.btn_updown_ch5.Name = "btn_updown_ch5"
        Me.btn_updown_ch5.Size = New System.Drawing.Size(151, 43)
        Me.btn_updown_ch5.TabIndex = 2
        Me.btn_updown_ch5.Text = "시  작"
        Me.btn_updown_ch5.UseVisualStyleBackColor = True
        '
        'txb_timer_ch5
        '
        Me.txb_timer_ch5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txb_timer_ch5.Font = New System.Drawing.Font("굴림", 45.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txb_timer_ch5.Location = New System.Drawing.Point(9, 35)
        Me.txb_timer_ch5.Name = "txb_timer_ch5"
        Me.txb_timer_ch5.ReadOnly = True
        Me.txb_timer_ch5.Size = New System.Drawing.Size(301, 76)
        Me.txb_timer_ch5.TabIndex = 3
        Me.txb_timer_ch5.Text = "60:00"
        Me.txb_timer_ch5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        Call Me.InitializeComponentPart2()
        Call Me.InitializeComponentPart3()
        Call Me.InitializeComponentPart4()

    End Sub

End Class
