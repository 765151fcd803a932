Partial Class Main_Form
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'lbMin20
        '
        Me.lbMin20.Size = New System.Drawing.Size(35, 24)
        Me.lbMin20.TabIndex = 29
        Me.lbMin20.Text = "분"
        '
        'nudSec20
        '
        Me.nudSec20.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.nudSec20.Location = New System.Drawing.Point(161, 20)
        Me.nudSec20.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nudSec20.Name = "nudSec20"
        Me.nudSec20.Size = New System.Drawing.Size(75, 35)
        Me.nudSec20.TabIndex = 32
        Me.nudSec20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'gb_ch19
        '
        Me.gb_ch19.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.gb_ch19.Controls.Add(Me.btn_reset_ch19)
        Me.gb_ch19.Controls.Add(Me.btn_reg_ch19)
        Me.gb_ch19.Controls.Add(Me.btn_updown_ch19)
        Me.gb_ch19.Controls.Add(Me.txb_timer_ch19)
        Me.gb_ch19.Controls.Add(Me.pnReg19)
        Me.gb_ch19.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.gb_ch19.Location = New System.Drawing.Point(1190, 692)
        Me.gb_ch19.Name = "gb_ch19"
        Me.gb_ch19.Size = New System.Drawing.Size(320, 220)
        Me.gb_ch19.TabIndex = 26
        Me.gb_ch19.TabStop = False
        Me.gb_ch19.Text = "채널 19"
        '
        'btn_reset_ch19
        '
        Me.btn_reset_ch19.Font = New System.Drawing.Font("굴림", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btn_reset_ch19.Location = New System.Drawing.Point(166, 117)
        Me.btn_reset_ch19.Name = "btn_reset_ch19"
        Me.btn_reset_ch19.Size = New System.Drawing.Size(144, 97)
        Me.btn_reset_ch19.TabIndex = 25
        Me.btn_reset_ch19.Text = "초기화"
        Me.btn_reset_ch19.UseVisualStyleBackColor = True
        '
        'btn_reg_ch19
        '
        Me.btn_reg_ch19.Font = New System.Drawing.Font("굴림", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btn_reg_ch19.Location = New System.Drawing.Point(9, 117)
        Me.btn_reg_ch19.Name = "btn_reg_ch19"
        Me.btn_reg_ch19.Size = New System.Drawing.Size(151, 48)
        Me.btn_reg_ch19.TabIndex = 20
        Me.btn_reg_ch19.Text = "타이머 수정"
        Me.btn_reg_ch19.UseVisualStyleBackColor = True
        '
        'btn_updown_ch19
        '
        Me.btn_updown_ch19.Location = New System.Drawing.Point(9, 171)
        Me.btn_updown_ch19.Name = "btn_updown_ch19"
        Me.btn_updown_ch19.Size = New System.Drawing.Size(151, 43)
        Me.btn_updown_ch19.TabIndex = 2
        Me.btn_updown_ch19.Text = "시  작"
        Me.btn_updown_ch19.UseVisualStyleBackColor = True
        '
        'txb_timer_ch19
        '
        Me.txb_timer_ch19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txb_timer_ch19.Font = New System.Drawing.Font("굴림", 45.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txb_timer_ch19.Location = New System.Drawing.Point(9, 35)
        Me.txb_timer_ch19.Name = "txb_timer_ch19"
        Me.txb_timer_ch19.ReadOnly = True
        Me.txb_timer_ch19.Size = New System.Drawing.Size(301, 76)
        Me.txb_timer_ch19.TabIndex = 3
        Me.txb_timer_ch19.Text = "60:00"
        Me.txb_timer_ch19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pnReg19
        '
        Me.pnReg19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.pnReg19.Controls.Add(Me.lbSec19)
        Me.pnReg19.Controls.Add(Me.nudMin19)
        Me.pnReg19.Controls.Add(Me.lbMin19)
        Me.pnReg19.Controls.Add(Me.nudSec19)
        Me.pnReg19.Location = New System.Drawing.Point(9, 35)
        Me.pnReg19.Name = "pnReg19"
        Me.pnReg19.Size = New System.Drawing.Size(301, 76)
        Me.pnReg19.TabIndex = 30
        '
        'lbSec19
        '
        Me.lbSec19.AutoSize = True
        Me.lbSec19.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbSec19.Location = New System.Drawing.Point(242, 25)
        Me.lbSec19.Name = "lbSec19"
        Me.lbSec19.Size = New System.Drawing.Size(35, 24)
        Me.lbSec19.TabIndex = 31
        Me.lbSec19.Text = "초"
        '
        'nudMin19
        '
        Me.nudMin19.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.nudMin19.Location = New System.Drawing.Point(27, 21)
        Me.nudMin19.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.nudMin19.Name = "nudMin19"
        Me.nudMin19.Size = New System.Drawing.Size(75, 35)
        Me.nudMin19.TabIndex = 30
        Me.nudMin19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudMin19.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'lbMin19
        '
        Me.lbMin19.AutoSize = True
        Me.lbMin19.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbMin19.Location = New System.Drawing.Point(108, 26)
        Me.lbMin19.Name = "lbMin19"
        Me.lbMin19.Size = New System.Drawing.Size(35, 24)
        Me.lbMin19.TabIndex = 29
        Me.lbMin19.Text = "분"
        '
        'nudSec19
        '
        Me.nudSec19.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.nudSec19.Location = New System.Drawing.Point(161, 20)
        Me.nudSec19.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nudSec19.Name = "nudSec19"
        Me.nudSec19.Size = New System.Drawing.Size(75, 35)
        Me.nudSec19.TabIndex = 32
        Me.nudSec19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'gb_ch18
        '
        Me.gb_ch18.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.gb_ch18.Controls.Add(Me.btn_reset_ch18)
        Me.gb_ch18.Controls.Add(Me.btn_reg_ch18)
        Me.gb_ch18.Controls.Add(Me.btn_updown_ch18)
        Me.gb_ch18.Controls.Add(Me.txb_timer_ch18)
        Me.gb_ch18.Controls.Add(Me.pnReg18)
        Me.gb_ch18.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.gb_ch18.Location = New System.Drawing.Point(795, 692)
        Me.gb_ch18.Name = "gb_ch18"
        Me.gb_ch18.Size = New System.Drawing.Size(320, 220)
        Me.gb_ch18.TabIndex = 25
        Me.gb_ch18.TabStop = False
        Me.gb_ch18.Text = "채널 18"
        '
        'btn_reset_ch18
        '
        Me.btn_reset_ch18.Font = New System.Drawing.Font("굴림", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btn_reset_ch18.Location = New System.Drawing.Point(166, 117)
        Me.btn_reset_ch18.Name = "btn_reset_ch18"
        Me.btn_reset_ch18.Size = New System.Drawing.Size(144, 97)
        Me.btn_reset_ch18.TabIndex = 25
        Me.btn_reset_ch18.Text = "초기화"
        Me.btn_reset_ch18.UseVisualStyleBackColor = True
        '
        'btn_reg_ch18
        '
        Me.btn_reg_ch18.Font = New System.Drawing.Font("굴림", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btn_reg_ch18.Location = New System.Drawing.Point(9, 117)
        Me.btn_reg_ch18.Name = "btn_reg_ch18"
        Me.btn_reg_ch18.Size = New System.Drawing.Size(151, 48)
        Me.btn_reg_ch18.TabIndex = 20
        Me.btn_reg_ch18.Text = "타이머 수정"
        Me.btn_reg_ch18.UseVisualStyleBackColor = True
        '
        'btn_updown_ch18
        '
        Me.btn_updown_ch18.Location = New System.Drawing.Point(9, 171)
        Me.btn_updown_ch18.Name = "btn_updown_ch18"
        Me.btn_updown_ch18.Size = New System.Drawing.Size(151, 43)
        Me.btn_updown_ch18.TabIndex = 2
        Me.btn_updown_ch18.Text = "시  작"
        Me.btn_updown_ch18.UseVisualStyleBackColor = True
        '
        'txb_timer_ch18
        '
        Me.txb_timer_ch18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txb_timer_ch18.Font = New System.Drawing.Font("굴림", 45.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txb_timer_ch18.Location = New System.Drawing.Point(9, 35)
        Me.txb_timer_ch18.Name = "txb_timer_ch18"
        Me.txb_timer_ch18.ReadOnly = True
        Me.txb_timer_ch18.Size = New System.Drawing.Size(301, 76)
        Me.txb_timer_ch18.TabIndex = 3
        Me.txb_timer_ch18.Text = "60:00"
        Me.txb_timer_ch18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pnReg18
        '
        Me.pnReg18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.pnReg18.Controls.Add(Me.lbSec18)
        Me.pnReg18.Controls.Add(Me.nudMin18)
        Me.pnReg18.Controls.Add(Me.lbMin18)
        Me.pnReg18.Controls.Add(Me.nudSec18)
        Me.pnReg18.Location = New System.Drawing.Point(9, 35)
        Me.pnReg18.Name = "pnReg18"
        Me.pnReg18.Size = New System.Drawing.Size(301, 76)
        Me.pnReg18.TabIndex = 30
        '
        'lbSec18
        '
        Me.lbSec18.AutoSize = True
        Me.lbSec18.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbSec18.Location = New System.Drawing.Point(242, 25)
        Me.lbSec18.Name = "lbSec18"
        Me.lbSec18.Size = New System.Drawing.Size(35, 24)
        Me.lbSec18.TabIndex = 31
        Me.lbSec18.Text = "초"
        '
        'nudMin18
        '
        Me.nudMin18.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.nudMin18.Location = New System.Drawing.Point(27, 21)
        Me.nudMin18.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.nudMin18.Name = "nudMin18"
        Me.nudMin18.Size = New System.Drawing.Size(75, 35)
        Me.nudMin18.TabIndex = 30
        Me.nudMin18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudMin18.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'lbMin18
        '
        Me.lbMin18.AutoSize = True
        Me.lbMin18.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbMin18.Location = New System.Drawing.Point(108, 26)
        Me.lbMin18.Name = "lbMin18"
        Me.lbMin18.Size = New System.Drawing.Size(35, 24)
        Me.lbMin18.TabIndex = 29
        Me.lbMin18.Text = "분"
        '
        'nudSec18
        '
        Me.nudSec18.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.nudSec18.Location = New System.Drawing.Point(161, 20)
        Me.nudSec18.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nudSec18.Name = "nudSec18"
        Me.nudSec18.Size = New System.Drawing.Size(75, 35)
        Me.nudSec18.TabIndex = 32
        Me.nudSec18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'gb_ch17
        '
        Me.gb_ch17.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.gb_ch17.Controls.Add(Me.btn_reset_ch17)
        Me.gb_ch17.Controls.Add(Me.btn_reg_ch17)
        Me.gb_ch17.Controls.Add(Me.btn_updown_ch17)
        Me.gb_ch17.Controls.Add(Me.txb_timer_ch17)
        Me.gb_ch17.Controls.Add(Me.pnReg17)
        Me.gb_ch17.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.gb_ch17.Location = New System.Drawing.Point(400, 692)
        Me.gb_ch17.Name = "gb_ch17"
        Me.gb_ch17.Size = New System.Drawing.Size(320, 220)
        Me.gb_ch17.TabIndex = 24
        Me.gb_ch17.TabStop = False
        Me.gb_ch17.Text = "채널 17"
        '
        'btn_reset_ch17
        '
        Me.btn_reset_ch17.Font = New System.Drawing.Font("굴림", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btn_reset_ch17.Location = New System.Drawing.Point(166, 117)
        Me.btn_reset_ch17.Name = "btn_reset_ch17"
        Me.btn_reset_ch17.Size = New System.Drawing.Size(144, 97)
        Me.btn_reset_ch17.TabIndex = 25
        Me.btn_reset_ch17.Text = "초기화"
        Me.btn_reset_ch17.UseVisualStyleBackColor = True
        '
        'btn_reg_ch17
        '
        Me.btn_reg_ch17.Font = New System.Drawing.Font("굴림", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btn_reg_ch17.Location = New System.Drawing.Point(9, 117)
        Me.btn_reg_ch17.Name = "btn_reg_ch17"
        Me.btn_reg_ch17.Size = New System.Drawing.Size(151, 48)
        Me.btn_reg_ch17.TabIndex = 20
        Me.btn_reg_ch17.Text = "타이머 수정"
        Me.btn_reg_ch17.UseVisualStyleBackColor = True
        '
        'btn_updown_ch17
        '
        Me.btn_updown_ch17.Location = New System.Drawing.Point(9, 171)
        Me.btn_updown_ch17.Name = "btn_updown_ch17"
        Me.btn_updown_ch17.Size = New System.Drawing.Size(151, 43)
        Me.btn_updown_ch17.TabIndex = 2
        Me.btn_updown_ch17.Text = "시  작"
        Me.btn_updown_ch17.UseVisualStyleBackColor = True
        '
        'txb_timer_ch17
        '
        Me.txb_timer_ch17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txb_timer_ch17.Font = New System.Drawing.Font("굴림", 45.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txb_timer_ch17.Location = New System.Drawing.Point(9, 35)
        Me.txb_timer_ch17.Name = "txb_timer_ch17"
        Me.txb_timer_ch17.ReadOnly = True
        Me.txb_timer_ch17.Size = New System.Drawing.Size(301, 76)
        Me.txb_timer_ch17.TabIndex = 3
        Me.txb_timer_ch17.Text = "60:00"
        Me.txb_timer_ch17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pnReg17
        '
        Me.pnReg17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.pnReg17.Controls.Add(Me.lbSec17)
        Me.pnReg17.Controls.Add(Me.nudMin17)
        Me.pnReg17.Controls.Add(Me.lbMin17)
        Me.pnReg17.Controls.Add(Me.nudSec17)
        Me.pnReg17.Location = New System.Drawing.Point(9, 35)
        Me.pnReg17.Name = "pnReg17"
        Me.pnReg17.Size = New System.Drawing.Size(301, 76)
        Me.pnReg17.TabIndex = 30
        '
        'lbSec17
        '
        Me.lbSec17.AutoSize = True
        Me.lbSec17.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbSec17.Location = New System.Drawing.Point(242, 25)
        Me.lbSec17.Name = "lbSec17"
        Me.lbSec17.Size = New System.Drawing.Size(35, 24)
        Me.lbSec17.TabIndex = 31
        Me.lbSec17.Text = "초"
        '
        'nudMin17
        '
        Me.nudMin17.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.nudMin17.Location = New System.Drawing.Point(27, 21)
        Me.nudMin17.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.nudMin17.Name = "nudMin17"
        Me.nudMin17.Size = New System.Drawing.Size(75, 35)
        Me.nudMin17.TabIndex = 30
        Me.nudMin17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudMin17.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'lbMin17
        '
        Me.lbMin17.AutoSize = True
        Me.lbMin17.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbMin17.Location = New System.Drawing.Point(108, 26)
        Me.lbMin17.Name = "lbMin17"
        Me.lbMin17.Size = New System.Drawing.Size(35, 24)
        Me.lbMin17.TabIndex = 29
        Me.lbMin17.Text = "분"
        '
        'nudSec17
        '
        Me.nudSec17.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.nudSec17.Location = New System.Drawing.Point(161, 20)
        Me.nudSec17.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nudSec17.Name = "nudSec17"
        Me.nudSec17.Size = New System.Drawing.Size(75, 35)
        Me.nudSec17.TabIndex = 32
        Me.nudSec17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'gb_ch16
        '
        Me.gb_ch16.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.gb_ch16.Controls.Add(Me.btn_reset_ch16)
        Me.gb_ch16.Controls.Add(Me.btn_reg_ch16)
        Me.gb_ch16.Controls.Add(Me.btn_updown_ch16)
        Me.gb_ch16.Controls.Add(Me.txb_timer_ch16)
        Me.gb_ch16.Controls.Add(Me.pnReg16)
        Me.gb_ch16.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.gb_ch16.Location = New System.Drawing.Point(5, 692)
        Me.gb_ch16.Name = "gb_ch16"
        Me.gb_ch16.Size = New System.Drawing.Size(320, 220)
        Me.gb_ch16.TabIndex = 23
        Me.gb_ch16.TabStop = False
        Me.gb_ch16.Text = "채널 16"
        '
        'btn_reset_ch16
        '
        Me.btn_reset_ch16.Font = New System.Drawing.Font("굴림", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btn_reset_ch16.Location = New System.Drawing.Point(166, 117)
        Me.btn_reset_ch16.Name = "btn_reset_ch16"
        Me.btn_reset_ch16.Size = New System.Drawing.Size(144, 97)
        Me.btn_reset_ch16.TabIndex = 25
        Me.btn_reset_ch16.Text = "초기화"
        Me.btn_reset_ch16.UseVisualStyleBackColor = True
        '
        'btn_reg_ch16
        '
        Me.btn_reg_ch16.Font = New System.Drawing.Font("굴림", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btn_reg_ch16.Location = New System.Drawing.Point(9, 117)
        Me.btn_reg_ch16.Name = "btn_reg_ch16"
        Me.btn_reg_ch16.Size = New System.Drawing.Size(151, 48)
        Me.btn_reg_ch16.TabIndex = 20
        Me.btn_reg_ch16.Text = "타이머 수정"
        Me.btn_reg_ch16.UseVisualStyleBackColor = True
        '
        'btn_updown_ch16
        '
        Me.btn_updown_ch16.Location = New System.Drawing.Point(9, 171)
        Me.btn_updown_ch16.Name = "btn_updown_ch16"
        Me.btn_updown_ch16.Size = New System.Drawing.Size(151, 43)
        Me.btn_updown_ch16.TabIndex = 2
        Me.btn_updown_ch16.Text = "시  작"
        Me.btn_updown_ch16.UseVisualStyleBackColor = True
        '
        'txb_timer_ch16
        '
        Me.txb_timer_ch16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txb_timer_ch16.Font = New System.Drawing.Font("굴림", 45.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txb_timer_ch16.Location = New System.Drawing.Point(9, 35)
        Me.txb_timer_ch16.Name = "txb_timer_ch16"
        Me.txb_timer_ch16.ReadOnly = True
        Me.txb_timer_ch16.Size = New System.Drawing.Size(301, 76)
        Me.txb_timer_ch16.TabIndex = 3
        Me.txb_timer_ch16.Text = "60:00"
        Me.txb_timer_ch16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pnReg16
        '
        Me.pnReg16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.pnReg16.Controls.Add(Me.lbSec16)
        Me.pnReg16.Controls.Add(Me.nudMin16)
        Me.pnReg16.Controls.Add(Me.lbMin16)
        Me.pnReg16.Controls.Add(Me.nudSec16)
        Me.pnReg16.Location = New System.Drawing.Point(9, 35)
        Me.pnReg16.Name = "pnReg16"
        Me.pnReg16.Size = New System.Drawing.Size(301, 76)
        Me.pnReg16.TabIndex = 30
        '
        'lbSec16
        '
        Me.lbSec16.AutoSize = True
        Me.lbSec16.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbSec16.Location = New System.Drawing.Point(242, 25)
        Me.lbSec16.Name = "lbSec16"
        Me.lbSec16.Size = New System.Drawing.Size(35, 24)
        Me.lbSec16.TabIndex = 31
        Me.lbSec16.Text = "초"
        '
        'nudMin16
        '
        Me.nudMin16.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.nudMin16.Location = New System.Drawing.Point(27, 21)
        Me.nudMin16.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.nudMin16.Name = "nudMin16"
        Me.nudMin16.Size = New System.Drawing.Size(75, 35)
        Me.nudMin16.TabIndex = 30
        Me.nudMin16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudMin16.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'lbMin16
        '
        Me.lbMin16.AutoSize = True
        Me.lbMin16.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbMin16.Location = New System.Drawing.Point(108, 26)
        Me.lbMin16.Name = "lbMin16"
        Me.lbMin16.Size = New System.Drawing.Size(35, 24)
        Me.lbMin16.TabIndex = 29
        Me.lbMin16.Text = "분"
        '
        'nudSec16
        '
        Me.nudSec16.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.nudSec16.Location = New System.Drawing.Point(161, 20)
        Me.nudSec16.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nudSec16.Name = "nudSec16"
        Me.nudSec16.Size = New System.Drawing.Size(75, 35)
        Me.nudSec16.TabIndex = 32
        Me.nudSec16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Serial_2Port
        '
        Me.Serial_2Port.PortName = "COM2"
        Me.Serial_2Port.ReadBufferSize = 1024
        Me.Serial_2Port.ReadTimeout = 1
        Me.Serial_2Port.WriteBufferSize = 1024
        Me.Serial_2Port.WriteTimeout = 1
        '
        'gbFunc
        '
        Me.gbFunc.BackColor = System.Drawing.Color.Silver
        Me.gbFunc.Controls.Add(Me.rdbPort)
        Me.gbFunc.Controls.Add(Me.rdbTime)
        Me.gbFunc.Font = New System.Drawing.Font("굴림", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.gbFunc.Location = New System.Drawing.Point(509, 4)
        Me.gbFunc.Name = "gbFunc"
        Me.gbFunc.Size = New System.Drawing.Size(235, 75)
        Me.gbFunc.TabIndex = 28
        Me.gbFunc.TabStop = False
        Me.gbFunc.Text = "기능설정"
        '
        'rdbPort
        '
        Me.rdbPort.AutoSize = True
        Me.rdbPort.Checked = True
        Me.rdbPort.Font = New System.Drawing.Font("함초롬바탕", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.rdbPort.Location = New System.Drawing.Point(17, 31)
        Me.rdbPort.Name = "rdbPort"
        Me.rdbPort.Size = New System.Drawing.Size(92, 25)
        Me.rdbPort.TabIndex = 30
        Me.rdbPort.TabStop = True
        Me.rdbPort.Text = "포트설정"
        Me.rdbPort.UseVisualStyleBackColor = True
        '
        'rdbTime
        '
        Me.rdbTime.AutoSize = True
        Me.rdbTime.Font = New System.Drawing.Font("함초롬바탕", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.rdbTime.Location = New System.Drawing.Point(124, 31)
        Me.rdbTime.Name = "rdbTime"
        Me.rdbTime.Size = New System.Drawing.Size(92, 25)
        Me.rdbTime.TabIndex = 0
        Me.rdbTime.Text = "시간설정"
        Me.rdbTime.UseVisualStyleBackColor = True
        '
        'gbToday
        '
        Me.gbToday.BackColor = System.Drawing.Color.Silver
        Me.gbToday.Controls.Add(Me.txbState)
        Me.gbToday.Controls.Add(Me.txbToday)
        Me.gbToday.Controls.Add(Me.lbToday)
        Me.gbToday.Font = New System.Drawing.Font("굴림", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.gbToday.Location = New System.Drawing.Point(744, 4)
        Me.gbToday.Name = "gbToday"
        Me.gbToday.Size = New System.Drawing.Size(330, 75)
        Me.gbToday.TabIndex = 30
        Me.gbToday.TabStop = False
        Me.gbToday.Text = "금일 수량"
        '
        'txbState
        '
        Me.txbState.BackColor = System.Drawing.SystemColors.Window
        Me.txbState.Location = New System.Drawing.Point(275, 18)
        Me.txbState.Multiline = True
        Me.txbState.Name = "txbState"
        Me.txbState.ReadOnly = True
        Me.txbState.Size = New System.Drawing.Size(50, 49)
        Me.txbState.TabIndex = 32
        '
        'txbToday
        '
        Me.txbToday.BackColor = System.Drawing.SystemColors.Window
        Me.txbToday.Font = New System.Drawing.Font("함초롬바탕", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbToday.Location = New System.Drawing.Point(108, 18)
        Me.txbToday.Name = "txbToday"
        Me.txbToday.ReadOnly = True
        Me.txbToday.Size = New System.Drawing.Size(165, 49)
        Me.txbToday.TabIndex = 4
        Me.txbToday.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbToday
        '
        Me.lbToday.AutoSize = True
        Me.lbToday.Font = New System.Drawing.Font("함초롬바탕", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbToday.Location = New System.Drawing.Point(6, 26)
        Me.lbToday.Name = "lbToday"
        Me.lbToday.Size = New System.Drawing.Size(106, 32)
        Me.lbToday.TabIndex = 5
        Me.lbToday.Text = "완료개수"
        '
        'pn10Port
        '
        Me.pn10Port.Controls.Add(Me.gbSglCH10)
        Me.pn10Port.Controls.Add(Me.gbSglCH9)
        Me.pn10Port.Controls.Add(Me.gbSglCH8)
        Me.pn10Port.Controls.Add(Me.gbSglCH7)
        Me.pn10Port.Controls.Add(Me.gbSglCH6)
        Me.pn10Port.Controls.Add(Me.gbSglCH5)
        Me.pn10Port.Controls.Add(Me.gbSglCH4)
        Me.pn10Port.Controls.Add(Me.gbSglCH3)
        Me.pn10Port.Controls.Add(Me.gbSglCH2)
        Me.pn10Port.Controls.Add(Me.gbSglCH1)
        Me.pn10Port.Location = New System.Drawing.Point(5, 80)
        Me.pn10Port.Name = "pn10Port"
        Me.pn10Port.Size = New System.Drawing.Size(1900, 915)
        Me.pn10Port.TabIndex = 31
        '
        'gbSglCH10
        '
        Me.gbSglCH10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.gbSglCH10.Controls.Add(Me.btnSglStart10)
        Me.gbSglCH10.Controls.Add(Me.btnSglEdit10)
        Me.gbSglCH10.Controls.Add(Me.btnSglReset10)
        Me.gbSglCH10.Controls.Add(Me.txbSglCH10)
        Me.gbSglCH10.Controls.Add(Me.pnSglEdit10)
        Me.gbSglCH10.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.gbSglCH10.Location = New System.Drawing.Point(1529, 465)
        Me.gbSglCH10.Name = "gbSglCH10"
        Me.gbSglCH10.Size = New System.Drawing.Size(360, 445)
        Me.gbSglCH10.TabIndex = 27
        Me.gbSglCH10.TabStop = False
        Me.gbSglCH10.Text = "채널 10"
        '
        'btnSglStart10
        '
        Me.btnSglStart10.Font = New System.Drawing.Font("굴림", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnSglStart10.Location = New System.Drawing.Point(6, 200)
        Me.btnSglStart10.Name = "btnSglStart10"
        Me.btnSglStart10.Size = New System.Drawing.Size(348, 78)
        Me.btnSglStart10.TabIndex = 30
        Me.btnSglStart10.Text = "시 작"
        Me.btnSglStart10.UseVisualStyleBackColor = True
        '
        'btnSglEdit10
        '
        Me.btnSglEdit10.Font = New System.Drawing.Font("굴림", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnSglEdit10.Location = New System.Drawing.Point(6, 281)
        Me.btnSglEdit10.Name = "btnSglEdit10"
        Me.btnSglEdit10.Size = New System.Drawing.Size(348, 78)
        Me.btnSglEdit10.TabIndex = 29
        Me.btnSglEdit10.Text = "타이머 수정"
        Me.btnSglEdit10.UseVisualStyleBackColor = True
        '
        'btnSglReset10
        '
        Me.btnSglReset10.Font = New System.Drawing.Font("굴림", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnSglReset10.Location = New System.Drawing.Point(6, 362)
        Me.btnSglReset10.Name = "btnSglReset10"
        Me.btnSglReset10.Size = New System.Drawing.Size(348, 78)
        Me.btnSglReset10.TabIndex = 25
        Me.btnSglReset10.Text = "초 기 화"
        Me.btnSglReset10.UseVisualStyleBackColor = True
        '
        'txbSglCH10
        '
        Me.txbSglCH10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txbSglCH10.Font = New System.Drawing.Font("굴림", 90.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbSglCH10.Location = New System.Drawing.Point(9, 38)
        Me.txbSglCH10.Name = "txbSglCH10"
        Me.txbSglCH10.ReadOnly = True
        Me.txbSglCH10.Size = New System.Drawing.Size(345, 145)
        Me.txbSglCH10.TabIndex = 3
        Me.txbSglCH10.Text = "59:59"
        Me.txbSglCH10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pnSglEdit10
        '
        Me.pnSglEdit10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.pnSglEdit10.Controls.Add(Me.lbSglSec10)
        Me.pnSglEdit10.Controls.Add(Me.nudSglMin10)
        Me.pnSglEdit10.Controls.Add(Me.lbSglMin10)
        Me.pnSglEdit10.Controls.Add(Me.nudSglSec10)
        Me.pnSglEdit10.Location = New System.Drawing.Point(9, 38)
        Me.pnSglEdit10.Name = "pnSglEdit10"
        Me.pnSglEdit10.Size = New System.Drawing.Size(345, 145)
        Me.pnSglEdit10.TabIndex = 28
        '
        'lbSglSec10
        '
        Me.lbSglSec10.AutoSize = True
        Me.lbSglSec10.Font = New System.Drawing.Font("굴림", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbSglSec10.Location = New System.Drawing.Point(267, 46)
        Me.lbSglSec10.Name = "lbSglSec10"
        Me.lbSglSec10.Size = New System.Drawing.Size(69, 48)
        Me.lbSglSec10.TabIndex = 31
        Me.lbSglSec10.Text = "초"
        '
        'nudSglMin10
        '
        Me.nudSglMin10.Font = New System.Drawing.Font("굴림", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.nudSglMin10.Location = New System.Drawing.Point(17, 40)
        Me.nudSglMin10.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.nudSglMin10.Name = "nudSglMin10"
        Me.nudSglMin10.Size = New System.Drawing.Size(75, 63)
        Me.nudSglMin10.TabIndex = 30
        Me.nudSglMin10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudSglMin10.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'lbSglMin10
        '
        Me.lbSglMin10.AutoSize = True
        Me.lbSglMin10.Font = New System.Drawing.Font("굴림", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbSglMin10.Location = New System.Drawing.Point(104, 46)
        Me.lbSglMin10.Name = "lbSglMin10"
        Me.lbSglMin10.Size = New System.Drawing.Size(69, 48)
        Me.lbSglMin10.TabIndex = 29
        Me.lbSglMin10.Text = "분"
        '
        'nudSglSec10
        '
        Me.nudSglSec10.Font = New System.Drawing.Font("굴림", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.nudSglSec10.Location = New System.Drawing.Point(186, 40)
        Me.nudSglSec10.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nudSglSec10.Name = "nudSglSec10"
        Me.nudSglSec10.Size = New System.Drawing.Size(75, 63)
        Me.nudSglSec10.TabIndex = 32
        Me.nudSglSec10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'gbSglCH9
        '
        Me.gbSglCH9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.gbSglCH9.Controls.Add(Me.btnSglStart9)
        Me.gbSglCH9.Controls.Add(Me.btnSglEdit9)
        Me.gbSglCH9.Controls.Add(Me.btnSglReset9)
        Me.gbSglCH9.Controls.Add(Me.txbSglCH9)
        Me.gbSglCH9.Controls.Add(Me.pnSglEdit9)
        Me.gbSglCH9.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.gbSglCH9.Location = New System.Drawing.Point(1149, 465)
        Me.gbSglCH9.Name = "gbSglCH9"
        Me.gbSglCH9.Size = New System.Drawing.Size(360, 445)
        Me.gbSglCH9.TabIndex = 26
        Me.gbSglCH9.TabStop = False
        Me.gbSglCH9.Text = "채널 09"
        '
        'btnSglStart9
        '
        Me.btnSglStart9.Font = New System.Drawing.Font("굴림", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnSglStart9.Location = New System.Drawing.Point(6, 200)
        Me.btnSglStart9.Name = "btnSglStart9"
        Me.btnSglStart9.Size = New System.Drawing.Size(348, 78)
        Me.btnSglStart9.TabIndex = 30
        Me.btnSglStart9.Text = "시 작"
        Me.btnSglStart9.UseVisualStyleBackColor = True
        '
        'btnSglEdit9
        '
        Me.btnSglEdit9.Font = New System.Drawing.Font("굴림", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnSglEdit9.Location = New System.Drawing.Point(6, 281)
        Me.btnSglEdit9.Name = "btnSglEdit9"
        Me.btnSglEdit9.Size = New System.Drawing.Size(348, 78)
        Me.btnSglEdit9.TabIndex = 29
        Me.btnSglEdit9.Text = "타이머 수정"
        Me.btnSglEdit9.UseVisualStyleBackColor = True
        '
        'btnSglReset9
        '
        Me.btnSglReset9.Font = New System.Drawing.Font("굴림", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnSglReset9.Location = New System.Drawing.Point(6, 362)
        Me.btnSglReset9.Name = "btnSglReset9"
        Me.btnSglReset9.Size = New System.Drawing.Size(348, 78)
        Me.btnSglReset9.TabIndex = 25
        Me.btnSglReset9.Text = "초 기 화"
        Me.btnSglReset9.UseVisualStyleBackColor = True
        '
        'txbSglCH9
        '
        Me.txbSglCH9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txbSglCH9.Font = New System.Drawing.Font("굴림", 90.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbSglCH9.Location = New System.Drawing.Point(9, 38)
        Me.txbSglCH9.Name = "txbSglCH9"
        Me.txbSglCH9.ReadOnly = True
        Me.txbSglCH9.Size = New System.Drawing.Size(345, 145)
        Me.txbSglCH9.TabIndex = 3
        Me.txbSglCH9.Text = "59:59"
        Me.txbSglCH9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pnSglEdit9
        '
        Me.pnSglEdit9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.pnSglEdit9.Controls.Add(Me.lbSglSec9)
        Me.pnSglEdit9.Controls.Add(Me.nudSglMin9)
        Me.pnSglEdit9.Controls.Add(Me.lbSglMin9)
        Me.pnSglEdit9.Controls.Add(Me.nudSglSec9)
        Me.pnSglEdit9.Location = New System.Drawing.Point(9, 38)
        Me.pnSglEdit9.Name = "pnSglEdit9"
        Me.pnSglEdit9.Size = New System.Drawing.Size(345, 145)
        Me.pnSglEdit9.TabIndex = 28
        '
        'lbSglSec9
        '
        Me.lbSglSec9.AutoSize = True
        Me.lbSglSec9.Font = New System.Drawing.Font("굴림", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbSglSec9.Location = New System.Drawing.Point(267, 46)
        Me.lbSglSec9.Name = "lbSglSec9"
        Me.lbSglSec9.Size = New System.Drawing.Size(69, 48)
        Me.lbSglSec9.TabIndex = 31
        Me.lbSglSec9.Text = "초"
        '
        'nudSglMin9
        '
        Me.nudSglMin9.Font = New System.Drawing.Font("굴림", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.nudSglMin9.Location = New System.Drawing.Point(17, 40)
        Me.nudSglMin9.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.nudSglMin9.Name = "nudSglMin9"
        Me.nudSglMin9.Size = New System.Drawing.Size(75, 63)
        Me.nudSglMin9.TabIndex = 30
        Me.nudSglMin9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudSglMin9.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'lbSglMin9
        '
        Me.lbSglMin9.AutoSize = True
        Me.lbSglMin9.Font = New System.Drawing.Font("굴림", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbSglMin9.Location = New System.Drawing.Point(104, 46)
        Me.lbSglMin9.Name = "lbSglMin9"
        Me.lbSglMin9.Size = New System.Drawing.Size(69, 48)
        Me.lbSglMin9.TabIndex = 29
        Me.lbSglMin9.Text = "분"
        '
        'nudSglSec9
        '
        Me.nudSglSec9.Font = New System.Drawing.Font("굴림", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.nudSglSec9.Location = New System.Drawing.Point(186, 40)
        Me.nudSglSec9.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nudSglSec9.Name = "nudSglSec9"
        Me.nudSglSec9.Size = New System.Drawing.Size(75, 63)
        Me.nudSglSec9.TabIndex = 32
        Me.nudSglSec9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'gbSglCH8
        '
        Me.gbSglCH8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.gbSglCH8.Controls.Add(Me.btnSglStart8)
        Me.gbSglCH8.Controls.Add(Me.btnSglEdit8)
        Me.gbSglCH8.Controls.Add(Me.btnSglReset8)
        Me.gbSglCH8.Controls.Add(Me.txbSglCH8)
        Me.gbSglCH8.Controls.Add(Me.pnSglEdit8)
        Me.gbSglCH8.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.gbSglCH8.Location = New System.Drawing.Point(769, 465)
        Me.gbSglCH8.Name = "gbSglCH8"
        Me.gbSglCH8.Size = New System.Drawing.Size(360, 445)
        Me.gbSglCH8.TabIndex = 25
        Me.gbSglCH8.TabStop = False
        Me.gbSglCH8.Text = "채널 08"
        '
        'btnSglStart8
        '
        Me.btnSglStart8.Font = New System.Drawing.Font("굴림", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnSglStart8.Location = New System.Drawing.Point(6, 200)
        Me.btnSglStart8.Name = "btnSglStart8"
        Me.btnSglStart8.Size = New System.Drawing.Size(348, 78)
        Me.btnSglStart8.TabIndex = 30
        Me.btnSglStart8.Text = "시 작"
        Me.btnSglStart8.UseVisualStyleBackColor = True
        '
        'btnSglEdit8
        '
        Me.btnSglEdit8.Font = New System.Drawing.Font("굴림", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnSglEdit8.Location = New System.Drawing.Point(6, 281)
        Me.btnSglEdit8.Name = "btnSglEdit8"
        Me.btnSglEdit8.Size = New System.Drawing.Size(348, 78)
        Me.btnSglEdit8.TabIndex = 29
        Me.btnSglEdit8.Text = "타이머 수정"
        Me.btnSglEdit8.UseVisualStyleBackColor = True
        '
        'btnSglReset8
        '
        Me.btnSglReset8.Font = New System.Drawing.Font("굴림", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnSglReset8.Location = New System.Drawing.Point(6, 362)
        Me.btnSglReset8.Name = "btnSglReset8"
        Me.btnSglReset8.Size = New System.Drawing.Size(348, 78)
        Me.btnSglReset8.TabIndex = 25
        Me.btnSglReset8.Text = "초 기 화"
        Me.btnSglReset8.UseVisualStyleBackColor = True
        '
        'txbSglCH8
        '
        Me.txbSglCH8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txbSglCH8.Font = New System.Drawing.Font("굴림", 90.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbSglCH8.Location = New System.Drawing.Point(9, 38)
        Me.txbSglCH8.Name = "txbSglCH8"
        Me.txbSglCH8.ReadOnly = True
        Me.txbSglCH8.Size = New System.Drawing.Size(345, 145)
        Me.txbSglCH8.TabIndex = 3
        Me.txbSglCH8.Text = "59:59"
        Me.txbSglCH8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pnSglEdit8
        '
        Me.pnSglEdit8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.pnSglEdit8.Controls.Add(Me.lbSglSec8)
        Me.pnSglEdit8.Controls.Add(Me.nudSglMin8)
        Me.pnSglEdit8.Controls.Add(Me.lbSglMin8)
        Me.pnSglEdit8.Controls.Add(Me.nudSglSec8)
        Me.pnSglEdit8.Location = New System.Drawing.Point(9, 38)
        Me.pnSglEdit8.Name = "pnSglEdit8"
        Me.pnSglEdit8.Size = New System.Drawing.Size(345, 145)
        Me.pnSglEdit8.TabIndex = 28
        '
        'lbSglSec8
        '
        Me.lbSglSec8.AutoSize = True
        Me.lbSglSec8.Font = New System.Drawing.Font("굴림", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbSglSec8.Location = New System.Drawing.Point(267, 46)
        Me.lbSglSec8.Name = "lbSglSec8"
        Me.lbSglSec8.Size = New System.Drawing.Size(69, 48)
        Me.lbSglSec8.TabIndex = 31
        Me.lbSglSec8.Text = "초"
        '
        'nudSglMin8
        '
        Me.nudSglMin8.Font = New System.Drawing.Font("굴림", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.nudSglMin8.Location = New System.Drawing.Point(17, 40)
        Me.nudSglMin8.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.nudSglMin8.Name = "nudSglMin8"
        Me.nudSglMin8.Size = New System.Drawing.Size(75, 63)
        Me.nudSglMin8.TabIndex = 30
        Me.nudSglMin8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudSglMin8.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'lbSglMin8
        '
        Me.lbSglMin8.AutoSize = True
        Me.lbSglMin8.Font = New System.Drawing.Font("굴림", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbSglMin8.Location = New System.Drawing.Point(104, 46)
        Me.lbSglMin8.Name = "lbSglMin8"
        Me.lbSglMin8.Size = New System.Drawing.Size(69, 48)
        Me.lbSglMin8.TabIndex = 29
        Me.lbSglMin8.Text = "분"
        '
        'nudSglSec8
        '
        Me.nudSglSec8.Font = New System.Drawing.Font("굴림", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.nudSglSec8.Location = New System.Drawing.Point(186, 40)
        Me.nudSglSec8.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nudSglSec8.Name = "nudSglSec8"
        Me.nudSglSec8.Size = New System.Drawing.Size(75, 63)
        Me.nudSglSec8.TabIndex = 32
        Me.nudSglSec8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'gbSglCH7
        '
        Me.gbSglCH7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.gbSglCH7.Controls.Add(Me.btnSglStart7)
        Me.gbSglCH7.Controls.Add(Me.btnSglEdit7)
        Me.gbSglCH7.Controls.Add(Me.btnSglReset7)
        Me.gbSglCH7.Controls.Add(Me.txbSglCH7)
        Me.gbSglCH7.Controls.Add(Me.pnSglEdit7)
        Me.gbSglCH7.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.gbSglCH7.Location = New System.Drawing.Point(389, 465)
        Me.gbSglCH7.Name = "gbSglCH7"
        Me.gbSglCH7.Size = New System.Drawing.Size(360, 445)
        Me.gbSglCH7.TabIndex = 24
        Me.gbSglCH7.TabStop = False
        Me.gbSglCH7.Text = "채널 07"
        '
        'btnSglStart7
        '
        Me.btnSglStart7.Font = New System.Drawing.Font("굴림", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnSglStart7.Location = New System.Drawing.Point(6, 200)
        Me.btnSglStart7.Name = "btnSglStart7"
        Me.btnSglStart7.Size = New System.Drawing.Size(348, 78)
        Me.btnSglStart7.TabIndex = 30
        Me.btnSglStart7.Text = "시 작"
        Me.btnSglStart7.UseVisualStyleBackColor = True
        '
        'btnSglEdit7
        '
        Me.btnSglEdit7.Font = New System.Drawing.Font("굴림", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnSglEdit7.Location = New System.Drawing.Point(6, 281)
        Me.btnSglEdit7.Name = "btnSglEdit7"
        Me.btnSglEdit7.Size = New System.Drawing.Size(348, 78)
        Me.btnSglEdit7.TabIndex = 29
        Me.btnSglEdit7.Text = "타이머 수정"
        Me.btnSglEdit7.UseVisualStyleBackColor = True
        '
        'btnSglReset7
        '
        Me.btnSglReset7.Font = New System.Drawing.Font("굴림", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnSglReset7.Location = New System.Drawing.Point(6, 362)
        Me.btnSglReset7.Name = "btnSglReset7"
        Me.btnSglReset7.Size = New System.Drawing.Size(348, 78)
        Me.btnSglReset7.TabIndex = 25
        Me.btnSglReset7.Text = "초 기 화"
        Me.btnSglReset7.UseVisualStyleBackColor = True
        '
        'txbSglCH7
        '
        Me.txbSglCH7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txbSglCH7.Font = New System.Drawing.Font("굴림", 90.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbSglCH7.Location = New System.Drawing.Point(9, 38)
        Me.txbSglCH7.Name = "txbSglCH7"
        Me.txbSglCH7.ReadOnly = True
        Me.txbSglCH7.Size = New System.Drawing.Size(345, 145)
        Me.txbSglCH7.TabIndex = 3
        Me.txbSglCH7.Text = "59:59"
        Me.txbSglCH7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pnSglEdit7
        '
        Me.pnSglEdit7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.pnSglEdit7.Controls.Add(Me.lbSglSec7)
        Me.pnSglEdit7.Controls.Add(Me.nudSglMin7)
        Me.pnSglEdit7.Controls.Add(Me.lbSglMin7)
        Me.pnSglEdit7.Controls.Add(Me.nudSglSec7)
        Me.pnSglEdit7.Location = New System.Drawing.Point(9, 38)
        Me.pnSglEdit7.Name = "pnSglEdit7"
        Me.pnSglEdit7.Size = New System.Drawing.Size(345, 145)
        Me.pnSglEdit7.TabIndex = 28
        '
        'lbSglSec7
        '
        Me.lbSglSec7.AutoSize = True
        Me.lbSglSec7.Font = New System.Drawing.Font("굴림", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbSglSec7.Location = New System.Drawing.Point(267, 46)
        Me.lbSglSec7.Name = "lbSglSec7"
        Me.lbSglSec7.Size = New System.Drawing.Size(69, 48)
        Me.lbSglSec7.TabIndex = 31
        Me.lbSglSec7.Text = "초"
        '
        'nudSglMin7
        '
        Me.nudSglMin7.Font = New System.Drawing.Font("굴림", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.nudSglMin7.Location = New System.Drawing.Point(17, 40)
        Me.nudSglMin7.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.nudSglMin7.Name = "nudSglMin7"
        Me.nudSglMin7.Size = New System.Drawing.Size(75, 63)
        Me.nudSglMin7.TabIndex = 30
        Me.nudSglMin7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudSglMin7.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'lbSglMin7
        '
        Me.lbSglMin7.AutoSize = True
        Me.lbSglMin7.Font = New System.Drawing.Font("굴림", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbSglMin7.Location = New System.Drawing.Point(104, 46)
        Me.lbSglMin7.Name = "lbSglMin7"
        Me.lbSglMin7.Size = New System.Drawing.Size(69, 48)
        Me.lbSglMin7.TabIndex = 29
        Me.lbSglMin7.Text = "분"
        '
        'nudSglSec7
        '
        Me.nudSglSec7.Font = New System.Drawing.Font("굴림", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.nudSglSec7.Location = New System.Drawing.Point(186, 40)
        Me.nudSglSec7.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nudSglSec7.Name = "nudSglSec7"
        Me.nudSglSec7.Size = New System.Drawing.Size(75, 63)
        Me.nudSglSec7.TabIndex = 32
        Me.nudSglSec7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'gbSglCH6
        '
        Me.gbSglCH6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.gbSglCH6.Controls.Add(Me.btnSglStart6)
        Me.gbSglCH6.Controls.Add(Me.btnSglEdit6)
        Me.gbSglCH6.Controls.Add(Me.btnSglReset6)
        Me.gbSglCH6.Controls.Add(Me.txbSglCH6)
        Me.gbSglCH6.Controls.Add(Me.pnSglEdit6)
        Me.gbSglCH6.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.gbSglCH6.Location = New System.Drawing.Point(9, 465)
        Me.gbSglCH6.Name = "gbSglCH6"
        Me.gbSglCH6.Size = New System.Drawing.Size(360, 445)
        Me.gbSglCH6.TabIndex = 23
        Me.gbSglCH6.TabStop = False
        Me.gbSglCH6.Text = "채널 06"
        '
        'btnSglStart6
        '
        Me.btnSglStart6.Font = New System.Drawing.Font("굴림", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnSglStart6.Location = New System.Drawing.Point(6, 200)
        Me.btnSglStart6.Name = "btnSglStart6"
        Me.btnSglStart6.Size = New System.Drawing.Size(348, 78)
        Me.btnSglStart6.TabIndex = 30
        Me.btnSglStart6.Text = "시 작"
        Me.btnSglStart6.UseVisualStyleBackColor = True
        '
        'btnSglEdit6
        '
        Me.btnSglEdit6.Font = New System.Drawing.Font("굴림", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnSglEdit6.Location = New System.Drawing.Point(6, 281)
        Me.btnSglEdit6.Name = "btnSglEdit6"
        Me.btnSglEdit6.Size = New System.Drawing.Size(348, 78)
        Me.btnSglEdit6.TabIndex = 29
        Me.btnSglEdit6.Text = "타이머 수정"
        Me.btnSglEdit6.UseVisualStyleBackColor = True
        '
        'btnSglReset6
        '
        Me.btnSglReset6.Font = New System.Drawing.Font("굴림", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnSglReset6.Location = New System.Drawing.Point(6, 362)
        Me.btnSglReset6.Name = "btnSglReset6"
        Me.btnSglReset6.Size = New System.Drawing.Size(348, 78)
        Me.btnSglReset6.TabIndex = 25
        Me.btnSglReset6.Text = "초 기 화"
        Me.btnSglReset6.UseVisualStyleBackColor = True
        '
        'txbSglCH6
        '
        Me.txbSglCH6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txbSglCH6.Font = New System.Drawing.Font("굴림", 90.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbSglCH6.Location = New System.Drawing.Point(9, 38)
        Me.txbSglCH6.Name = "txbSglCH6"
        Me.txbSglCH6.ReadOnly = True
        Me.txbSglCH6.Size = New System.Drawing.Size(345, 145)
        Me.txbSglCH6.TabIndex = 3
        Me.txbSglCH6.Text = "59:59"
        Me.txbSglCH6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pnSglEdit6
        '
        Me.pnSglEdit6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.pnSglEdit6.Controls.Add(Me.lbSglSec6)
        Me.pnSglEdit6.Controls.Add(Me.nudSglMin6)
        Me.pnSglEdit6.Controls.Add(Me.lbSglMin6)
        Me.pnSglEdit6.Controls.Add(Me.nudSglSec6)
        Me.pnSglEdit6.Location = New System.Drawing.Point(9, 38)
        Me.pnSglEdit6.Name = "pnSglEdit6"
        Me.pnSglEdit6.Size = New System.Drawing.Size(345, 145)
        Me.pnSglEdit6.TabIndex = 28
        '
        'lbSglSec6
        '
        Me.lbSglSec6.AutoSize = True
        Me.lbSglSec6.Font = New System.Drawing.Font("굴림", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbSglSec6.Location = New System.Drawing.Point(267, 46)
        Me.lbSglSec6.Name = "lbSglSec6"
        Me.lbSglSec6.Size = New System.Drawing.Size(69, 48)
        Me.lbSglSec6.TabIndex = 31
        Me.lbSglSec6.Text = "초"
        '
        'nudSglMin6
        '
        Me.nudSglMin6.Font = New System.Drawing.Font("굴림", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.nudSglMin6.Location = New System.Drawing.Point(17, 40)
        Me.nudSglMin6.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.nudSglMin6.Name = "nudSglMin6"
        Me.nudSglMin6.Size = New System.Drawing.Size(75, 63)
        Me.nudSglMin6.TabIndex = 30
        Me.nudSglMin6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudSglMin6.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'lbSglMin6
        '
        Me.lbSglMin6.AutoSize = True
        Me.lbSglMin6.Font = New System.Drawing.Font("굴림", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbSglMin6.Location = New System.Drawing.Point(104, 46)
        Me.lbSglMin6.Name = "lbSglMin6"
        Me.lbSglMin6.Size = New System.Drawing.Size(69, 48)
        Me.lbSglMin6.TabIndex = 29
        Me.lbSglMin6.Text = "분"
        '
        'nudSglSec6
        '
        Me.nudSglSec6.Font = New System.Drawing.Font("굴림", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.nudSglSec6.Location = New System.Drawing.Point(186, 40)
        Me.nudSglSec6.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nudSglSec6.Name = "nudSglSec6"
        Me.nudSglSec6.Size = New System.Drawing.Size(75, 63)
        Me.nudSglSec6.TabIndex = 32
        Me.nudSglSec6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'gbSglCH5
        '
        Me.gbSglCH5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.gbSglCH5.Controls.Add(Me.btnSglStart5)
        Me.gbSglCH5.Controls.Add(Me.btnSglEdit5)
        Me.gbSglCH5.Controls.Add(Me.btnSglReset5)
        Me.gbSglCH5.Controls.Add(Me.txbSglCH5)
        Me.gbSglCH5.Controls.Add(Me.pnSglEdit5)
        Me.gbSglCH5.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.gbSglCH5.Location = New System.Drawing.Point(1530, 10)
        Me.gbSglCH5.Name = "gbSglCH5"
        Me.gbSglCH5.Size = New System.Drawing.Size(360, 445)
        Me.gbSglCH5.TabIndex = 22
        Me.gbSglCH5.TabStop = False
        Me.gbSglCH5.Text = "채널 05"
        '
        'btnSglStart5
        '
        Me.btnSglStart5.Font = New System.Drawing.Font("굴림", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnSglStart5.Location = New System.Drawing.Point(6, 200)
        Me.btnSglStart5.Name = "btnSglStart5"
        Me.btnSglStart5.Size = New System.Drawing.Size(348, 78)
        Me.btnSglStart5.TabIndex = 30
        Me.btnSglStart5.Text = "시 작"
        Me.btnSglStart5.UseVisualStyleBackColor = True
        '
        'btnSglEdit5
        '
        Me.btnSglEdit5.Font = New System.Drawing.Font("굴림", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnSglEdit5.Location = New System.Drawing.Point(6, 281)
        Me.btnSglEdit5.Name = "btnSglEdit5"
        Me.btnSglEdit5.Size = New System.Drawing.Size(348, 78)
        Me.btnSglEdit5.TabIndex = 29
        Me.btnSglEdit5.Text = "타이머 수정"
        Me.btnSglEdit5.UseVisualStyleBackColor = True
        '
        'btnSglReset5
        '
        Me.btnSglReset5.Font = New System.Drawing.Font("굴림", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnSglReset5.Location = New System.Drawing.Point(6, 362)
        Me.btnSglReset5.Name = "btnSglReset5"
        Me.btnSglReset5.Size = New System.Drawing.Size(348, 78)
        Me.btnSglReset5.TabIndex = 25
        Me.btnSglReset5.Text = "초 기 화"
        Me.btnSglReset5.UseVisualStyleBackColor = True
        '
        'txbSglCH5
        '
        Me.txbSglCH5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txbSglCH5.Font = New System.Drawing.Font("굴림", 90.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbSglCH5.Location = New System.Drawing.Point(9, 38)
        Me.txbSglCH5.Name = "txbSglCH5"
        Me.txbSglCH5.ReadOnly = True
        Me.txbSglCH5.Size = New System.Drawing.Size(345, 145)
        Me.txbSglCH5.TabIndex = 3
        Me.txbSglCH5.Text = "59:59"
        Me.txbSglCH5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pnSglEdit5
        '
        Me.pnSglEdit5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.pnSglEdit5.Controls.Add(Me.lbSglSec5)
        Me.pnSglEdit5.Controls.Add(Me.nudSglMin5)
        Me.pnSglEdit5.Controls.Add(Me.lbSglMin5)
        Me.pnSglEdit5.Controls.Add(Me.nudSglSec5)
        Me.pnSglEdit5.Location = New System.Drawing.Point(9, 38)
        Me.pnSglEdit5.Name = "pnSglEdit5"
        Me.pnSglEdit5.Size = New System.Drawing.Size(345, 145)
        Me.pnSglEdit5.TabIndex = 28
        '
        'lbSglSec5
        '
        Me.lbSglSec5.AutoSize = True
        Me.lbSglSec5.Font = New System.Drawing.Font("굴림", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbSglSec5.Location = New System.Drawing.Point(267, 46)
        Me.lbSglSec5.Name = "lbSglSec5"
        Me.lbSglSec5.Size = New System.Drawing.Size(69, 48)
        Me.lbSglSec5.TabIndex = 31
        Me.lbSglSec5.Text = "초"
        '
        'nudSglMin5
        '
        Me.nudSglMin5.Font = New System.Drawing.Font("굴림", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.nudSglMin5.Location = New System.Drawing.Point(17, 40)
        Me.nudSglMin5.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.nudSglMin5.Name = "nudSglMin5"
        Me.nudSglMin5.Size = New System.Drawing.Size(75, 63)
        Me.nudSglMin5.TabIndex = 30
        Me.nudSglMin5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudSglMin5.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'lbSglMin5
        '
        Me.lbSglMin5.AutoSize = True
        Me.lbSglMin5.Font = New System.Drawing.Font("굴림", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbSglMin5.Location = New System.Drawing.Point(104, 46)
        Me.lbSglMin5.Name = "lbSglMin5"
        Me.lbSglMin5.Size = New System.Drawing.Size(69, 48)
        Me.lbSglMin5.TabIndex = 29
        Me.lbSglMin5.Text = "분"
        '
        'nudSglSec5
        '
        Me.nudSglSec5.Font = New System.Drawing.Font("굴림", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.nudSglSec5.Location = New System.Drawing.Point(186, 40)
        Me.nudSglSec5.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nudSglSec5.Name = "nudSglSec5"
        Me.nudSglSec5.Size = New System.Drawing.Size(75, 63)
        Me.nudSglSec5.TabIndex = 32
        Me.nudSglSec5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'gbSglCH4
        '
        Me.gbSglCH4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.gbSglCH4.Controls.Add(Me.btnSglStart4)
    End Sub
    
End Class
