Partial Class Main_Form
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        pnReg5.BackColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        pnReg5.Controls.Add(Me.lbSec5)
        pnReg5.Controls.Add(Me.nudMin5)
        pnReg5.Controls.Add(Me.lbMin5)
        pnReg5.Controls.Add(Me.nudSec5)
        pnReg5.Location = New System.Drawing.Point(9, 35)
        pnReg5.Name = "pnReg5"
        pnReg5.Size = New System.Drawing.Size(301, 76)
        pnReg5.TabIndex = 34
        '
        'lbSec5
        '
        Me.lbSec5.AutoSize = True
        Me.lbSec5.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbSec5.Location = New System.Drawing.Point(242, 25)
        Me.lbSec5.Name = "lbSec5"
        Me.lbSec5.Size = New System.Drawing.Size(35, 24)
        Me.lbSec5.TabIndex = 31
        Me.lbSec5.Text = "초"
        '
        'nudMin5
        '
        Me.nudMin5.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.nudMin5.Location = New System.Drawing.Point(27, 21)
        Me.nudMin5.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.nudMin5.Name = "nudMin5"
        Me.nudMin5.Size = New System.Drawing.Size(75, 35)
        Me.nudMin5.TabIndex = 30
        Me.nudMin5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudMin5.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'lbMin5
        '
        Me.lbMin5.AutoSize = True
        Me.lbMin5.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbMin5.Location = New System.Drawing.Point(108, 26)
        Me.lbMin5.Name = "lbMin5"
        Me.lbMin5.Size = New System.Drawing.Size(35, 24)
        Me.lbMin5.TabIndex = 29
        Me.lbMin5.Text = "분"
        '
        'nudSec5
        '
        Me.nudSec5.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.nudSec5.Location = New System.Drawing.Point(161, 20)
        Me.nudSec5.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nudSec5.Name = "nudSec5"
        Me.nudSec5.Size = New System.Drawing.Size(75, 35)
        Me.nudSec5.TabIndex = 32
        Me.nudSec5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'gb_ch10
        '
        Me.gb_ch10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.gb_ch10.Controls.Add(Me.btn_reset_ch10)
        Me.gb_ch10.Controls.Add(Me.btn_reg_ch10)
        Me.gb_ch10.Controls.Add(Me.btn_updown_ch10)
        Me.gb_ch10.Controls.Add(Me.txb_timer_ch10)
        Me.gb_ch10.Controls.Add(Me.pnReg10)
        Me.gb_ch10.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.gb_ch10.Location = New System.Drawing.Point(1585, 232)
        Me.gb_ch10.Name = "gb_ch10"
        Me.gb_ch10.Size = New System.Drawing.Size(320, 220)
        Me.gb_ch10.TabIndex = 17
        Me.gb_ch10.TabStop = False
        Me.gb_ch10.Text = "채널 10"
        '
        'btn_reset_ch10
        '
        Me.btn_reset_ch10.Font = New System.Drawing.Font("굴림", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btn_reset_ch10.Location = New System.Drawing.Point(166, 117)
        Me.btn_reset_ch10.Name = "btn_reset_ch10"
        Me.btn_reset_ch10.Size = New System.Drawing.Size(144, 97)
        Me.btn_reset_ch10.TabIndex = 25
        Me.btn_reset_ch10.Text = "초기화"
        Me.btn_reset_ch10.UseVisualStyleBackColor = True
        '
        'btn_reg_ch10
        '
        Me.btn_reg_ch10.Font = New System.Drawing.Font("굴림", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btn_reg_ch10.Location = New System.Drawing.Point(9, 117)
        Me.btn_reg_ch10.Name = "btn_reg_ch10"
        Me.btn_reg_ch10.Size = New System.Drawing.Size(151, 48)
        Me.btn_reg_ch10.TabIndex = 20
        Me.btn_reg_ch10.Text = "타이머 수정"
        Me.btn_reg_ch10.UseVisualStyleBackColor = True
        '
        'btn_updown_ch10
        '
        Me.btn_updown_ch10.Location = New System.Drawing.Point(9, 171)
        Me.btn_updown_ch10.Name = "btn_updown_ch10"
        Me.btn_updown_ch10.Size = New System.Drawing.Size(151, 43)
        Me.btn_updown_ch10.TabIndex = 2
        Me.btn_updown_ch10.Text = "시  작"
        Me.btn_updown_ch10.UseVisualStyleBackColor = True
        '
        'txb_timer_ch10
        '
        Me.txb_timer_ch10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txb_timer_ch10.Font = New System.Drawing.Font("굴림", 45.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txb_timer_ch10.Location = New System.Drawing.Point(9, 35)
        Me.txb_timer_ch10.Name = "txb_timer_ch10"
        Me.txb_timer_ch10.ReadOnly = True
        Me.txb_timer_ch10.Size = New System.Drawing.Size(301, 76)
        Me.txb_timer_ch10.TabIndex = 3
        Me.txb_timer_ch10.Text = "60:00"
        Me.txb_timer_ch10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pnReg10
        '
        Me.pnReg10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.pnReg10.Controls.Add(Me.lbSec10)
        Me.pnReg10.Controls.Add(Me.nudMin10)
        Me.pnReg10.Controls.Add(Me.lbMin10)
        Me.pnReg10.Controls.Add(Me.nudSec10)
        Me.pnReg10.Location = New System.Drawing.Point(9, 35)
        Me.pnReg10.Name = "pnReg10"
        Me.pnReg10.Size = New System.Drawing.Size(301, 76)
        Me.pnReg10.TabIndex = 29
        '
        'lbSec10
        '
        Me.lbSec10.AutoSize = True
        Me.lbSec10.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbSec10.Location = New System.Drawing.Point(242, 25)
        Me.lbSec10.Name = "lbSec10"
        Me.lbSec10.Size = New System.Drawing.Size(35, 24)
        Me.lbSec10.TabIndex = 31
        Me.lbSec10.Text = "초"
        '
        'nudMin10
        '
        Me.nudMin10.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.nudMin10.Location = New System.Drawing.Point(27, 21)
        Me.nudMin10.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.nudMin10.Name = "nudMin10"
        Me.nudMin10.Size = New System.Drawing.Size(75, 35)
        Me.nudMin10.TabIndex = 30
        Me.nudMin10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudMin10.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'lbMin10
        '
        Me.lbMin10.AutoSize = True
        Me.lbMin10.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbMin10.Location = New System.Drawing.Point(108, 26)
        Me.lbMin10.Name = "lbMin10"
        Me.lbMin10.Size = New System.Drawing.Size(35, 24)
        Me.lbMin10.TabIndex = 29
        Me.lbMin10.Text = "분"
        '
        'nudSec10
        '
        Me.nudSec10.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.nudSec10.Location = New System.Drawing.Point(161, 20)
        Me.nudSec10.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nudSec10.Name = "nudSec10"
        Me.nudSec10.Size = New System.Drawing.Size(75, 35)
        Me.nudSec10.TabIndex = 32
        Me.nudSec10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'gb_ch9
        '
        Me.gb_ch9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.gb_ch9.Controls.Add(Me.btn_reset_ch9)
        Me.gb_ch9.Controls.Add(Me.btn_reg_ch9)
        Me.gb_ch9.Controls.Add(Me.btn_updown_ch9)
        Me.gb_ch9.Controls.Add(Me.txb_timer_ch9)
        Me.gb_ch9.Controls.Add(Me.pnReg9)
        Me.gb_ch9.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.gb_ch9.Location = New System.Drawing.Point(1190, 232)
        Me.gb_ch9.Name = "gb_ch9"
        Me.gb_ch9.Size = New System.Drawing.Size(320, 220)
        Me.gb_ch9.TabIndex = 16
        Me.gb_ch9.TabStop = False
        Me.gb_ch9.Text = "채널 09"
        '
        'btn_reset_ch9
        '
        Me.btn_reset_ch9.Font = New System.Drawing.Font("굴림", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btn_reset_ch9.Location = New System.Drawing.Point(166, 117)
        Me.btn_reset_ch9.Name = "btn_reset_ch9"
        Me.btn_reset_ch9.Size = New System.Drawing.Size(144, 97)
        Me.btn_reset_ch9.TabIndex = 25
        Me.btn_reset_ch9.Text = "초기화"
        Me.btn_reset_ch9.UseVisualStyleBackColor = True
        '
        'btn_reg_ch9
        '
        Me.btn_reg_ch9.Font = New System.Drawing.Font("굴림", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btn_reg_ch9.Location = New System.Drawing.Point(9, 117)
        Me.btn_reg_ch9.Name = "btn_reg_ch9"
        Me.btn_reg_ch9.Size = New System.Drawing.Size(151, 48)
        Me.btn_reg_ch9.TabIndex = 20
        Me.btn_reg_ch9.Text = "타이머 수정"
        Me.btn_reg_ch9.UseVisualStyleBackColor = True
        '
        'btn_updown_ch9
        '
        Me.btn_updown_ch9.Location = New System.Drawing.Point(9, 171)
        Me.btn_updown_ch9.Name = "btn_updown_ch9"
        Me.btn_updown_ch9.Size = New System.Drawing.Size(151, 43)
        Me.btn_updown_ch9.TabIndex = 2
        Me.btn_updown_ch9.Text = "시  작"
        Me.btn_updown_ch9.UseVisualStyleBackColor = True
        '
        'txb_timer_ch9
        '
        Me.txb_timer_ch9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txb_timer_ch9.Font = New System.Drawing.Font("굴림", 45.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txb_timer_ch9.Location = New System.Drawing.Point(9, 35)
        Me.txb_timer_ch9.Name = "txb_timer_ch9"
        Me.txb_timer_ch9.ReadOnly = True
        Me.txb_timer_ch9.Size = New System.Drawing.Size(301, 76)
        Me.txb_timer_ch9.TabIndex = 3
        Me.txb_timer_ch9.Text = "60:00"
        Me.txb_timer_ch9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pnReg9
        '
        Me.pnReg9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.pnReg9.Controls.Add(Me.lbSec9)
        Me.pnReg9.Controls.Add(Me.nudMin9)
        Me.pnReg9.Controls.Add(Me.lbMin9)
        Me.pnReg9.Controls.Add(Me.nudSec9)
        Me.pnReg9.Location = New System.Drawing.Point(9, 35)
        Me.pnReg9.Name = "pnReg9"
        Me.pnReg9.Size = New System.Drawing.Size(301, 76)
        Me.pnReg9.TabIndex = 29
        '
        'lbSec9
        '
        Me.lbSec9.AutoSize = True
        Me.lbSec9.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbSec9.Location = New System.Drawing.Point(242, 25)
        Me.lbSec9.Name = "lbSec9"
        Me.lbSec9.Size = New System.Drawing.Size(35, 24)
        Me.lbSec9.TabIndex = 31
        Me.lbSec9.Text = "초"
        '
        'nudMin9
        '
        Me.nudMin9.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.nudMin9.Location = New System.Drawing.Point(27, 21)
        Me.nudMin9.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.nudMin9.Name = "nudMin9"
        Me.nudMin9.Size = New System.Drawing.Size(75, 35)
        Me.nudMin9.TabIndex = 30
        Me.nudMin9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudMin9.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'lbMin9
        '
        Me.lbMin9.AutoSize = True
        Me.lbMin9.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbMin9.Location = New System.Drawing.Point(108, 26)
        Me.lbMin9.Name = "lbMin9"
        Me.lbMin9.Size = New System.Drawing.Size(35, 24)
        Me.lbMin9.TabIndex = 29
        Me.lbMin9.Text = "분"
        '
        'nudSec9
        '
        Me.nudSec9.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.nudSec9.Location = New System.Drawing.Point(161, 20)
        Me.nudSec9.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nudSec9.Name = "nudSec9"
        Me.nudSec9.Size = New System.Drawing.Size(75, 35)
        Me.nudSec9.TabIndex = 32
        Me.nudSec9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'gb_ch8
        '
        Me.gb_ch8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.gb_ch8.Controls.Add(Me.btn_reset_ch8)
        Me.gb_ch8.Controls.Add(Me.btn_reg_ch8)
        Me.gb_ch8.Controls.Add(Me.btn_updown_ch8)
        Me.gb_ch8.Controls.Add(Me.txb_timer_ch8)
        Me.gb_ch8.Controls.Add(Me.pnReg8)
        Me.gb_ch8.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.gb_ch8.Location = New System.Drawing.Point(795, 232)
        Me.gb_ch8.Name = "gb_ch8"
        Me.gb_ch8.Size = New System.Drawing.Size(320, 220)
        Me.gb_ch8.TabIndex = 15
        Me.gb_ch8.TabStop = False
        Me.gb_ch8.Text = "채널 08"
        '
        'btn_reset_ch8
        '
        Me.btn_reset_ch8.Font = New System.Drawing.Font("굴림", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btn_reset_ch8.Location = New System.Drawing.Point(166, 117)
        Me.btn_reset_ch8.Name = "btn_reset_ch8"
        Me.btn_reset_ch8.Size = New System.Drawing.Size(144, 97)
        Me.btn_reset_ch8.TabIndex = 25
        Me.btn_reset_ch8.Text = "초기화"
        Me.btn_reset_ch8.UseVisualStyleBackColor = True
        '
        'btn_reg_ch8
        '
        Me.btn_reg_ch8.Font = New System.Drawing.Font("굴림", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btn_reg_ch8.Location = New System.Drawing.Point(9, 117)
        Me.btn_reg_ch8.Name = "btn_reg_ch8"
        Me.btn_reg_ch8.Size = New System.Drawing.Size(151, 48)
        Me.btn_reg_ch8.TabIndex = 20
        Me.btn_reg_ch8.Text = "타이머 수정"
        Me.btn_reg_ch8.UseVisualStyleBackColor = True
        '
        'btn_updown_ch8
        '
        Me.btn_updown_ch8.Location = New System.Drawing.Point(9, 171)
        Me.btn_updown_ch8.Name = "btn_updown_ch8"
        Me.btn_updown_ch8.Size = New System.Drawing.Size(151, 43)
        Me.btn_updown_ch8.TabIndex = 2
        Me.btn_updown_ch8.Text = "시  작"
        Me.btn_updown_ch8.UseVisualStyleBackColor = True
        '
        'txb_timer_ch8
        '
        Me.txb_timer_ch8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txb_timer_ch8.Font = New System.Drawing.Font("굴림", 45.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txb_timer_ch8.Location = New System.Drawing.Point(9, 35)
        Me.txb_timer_ch8.Name = "txb_timer_ch8"
        Me.txb_timer_ch8.ReadOnly = True
        Me.txb_timer_ch8.Size = New System.Drawing.Size(301, 76)
        Me.txb_timer_ch8.TabIndex = 3
        Me.txb_timer_ch8.Text = "60:00"
        Me.txb_timer_ch8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pnReg8
        '
        Me.pnReg8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.pnReg8.Controls.Add(Me.lbSec8)
        Me.pnReg8.Controls.Add(Me.nudMin8)
        Me.pnReg8.Controls.Add(Me.lbMin8)
        Me.pnReg8.Controls.Add(Me.nudSec8)
        Me.pnReg8.Location = New System.Drawing.Point(9, 35)
        Me.pnReg8.Name = "pnReg8"
        Me.pnReg8.Size = New System.Drawing.Size(301, 76)
        Me.pnReg8.TabIndex = 29
        '
        'lbSec8
        '
        Me.lbSec8.AutoSize = True
        Me.lbSec8.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbSec8.Location = New System.Drawing.Point(242, 25)
        Me.lbSec8.Name = "lbSec8"
        Me.lbSec8.Size = New System.Drawing.Size(35, 24)
        Me.lbSec8.TabIndex = 31
        Me.lbSec8.Text = "초"
        '
        'nudMin8
        '
        Me.nudMin8.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.nudMin8.Location = New System.Drawing.Point(27, 21)
        Me.nudMin8.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.nudMin8.Name = "nudMin8"
        Me.nudMin8.Size = New System.Drawing.Size(75, 35)
        Me.nudMin8.TabIndex = 30
        Me.nudMin8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudMin8.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'lbMin8
        '
        Me.lbMin8.AutoSize = True
        Me.lbMin8.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbMin8.Location = New System.Drawing.Point(108, 26)
        Me.lbMin8.Name = "lbMin8"
        Me.lbMin8.Size = New System.Drawing.Size(35, 24)
        Me.lbMin8.TabIndex = 29
        Me.lbMin8.Text = "분"
        '
        'nudSec8
        '
        Me.nudSec8.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.nudSec8.Location = New System.Drawing.Point(161, 20)
        Me.nudSec8.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nudSec8.Name = "nudSec8"
        Me.nudSec8.Size = New System.Drawing.Size(75, 35)
        Me.nudSec8.TabIndex = 32
        Me.nudSec8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'gb_ch7
        '
        Me.gb_ch7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.gb_ch7.Controls.Add(Me.btn_reset_ch7)
        Me.gb_ch7.Controls.Add(Me.btn_reg_ch7)
        Me.gb_ch7.Controls.Add(Me.btn_updown_ch7)
        Me.gb_ch7.Controls.Add(Me.txb_timer_ch7)
        Me.gb_ch7.Controls.Add(Me.pnReg7)
        Me.gb_ch7.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.gb_ch7.Location = New System.Drawing.Point(400, 232)
        Me.gb_ch7.Name = "gb_ch7"
        Me.gb_ch7.Size = New System.Drawing.Size(320, 220)
        Me.gb_ch7.TabIndex = 14
        Me.gb_ch7.TabStop = False
        Me.gb_ch7.Text = "채널 07"
        '
        'btn_reset_ch7
        '
        Me.btn_reset_ch7.Font = New System.Drawing.Font("굴림", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btn_reset_ch7.Location = New System.Drawing.Point(166, 117)
        Me.btn_reset_ch7.Name = "btn_reset_ch7"
        Me.btn_reset_ch7.Size = New System.Drawing.Size(144, 97)
        Me.btn_reset_ch7.TabIndex = 25
        Me.btn_reset_ch7.Text = "초기화"
        Me.btn_reset_ch7.UseVisualStyleBackColor = True
        '
        'btn_reg_ch7
        '
        Me.btn_reg_ch7.Font = New System.Drawing.Font("굴림", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btn_reg_ch7.Location = New System.Drawing.Point(9, 117)
        Me.btn_reg_ch7.Name = "btn_reg_ch7"
        Me.btn_reg_ch7.Size = New System.Drawing.Size(151, 48)
        Me.btn_reg_ch7.TabIndex = 20
        Me.btn_reg_ch7.Text = "타이머 수정"
        Me.btn_reg_ch7.UseVisualStyleBackColor = True
        '
        'btn_updown_ch7
        '
        Me.btn_updown_ch7.Location = New System.Drawing.Point(9, 171)
        Me.btn_updown_ch7.Name = "btn_updown_ch7"
        Me.btn_updown_ch7.Size = New System.Drawing.Size(151, 43)
        Me.btn_updown_ch7.TabIndex = 2
        Me.btn_updown_ch7.Text = "시  작"
        Me.btn_updown_ch7.UseVisualStyleBackColor = True
        '
        'txb_timer_ch7
        '
        Me.txb_timer_ch7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txb_timer_ch7.Font = New System.Drawing.Font("굴림", 45.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txb_timer_ch7.Location = New System.Drawing.Point(9, 35)
        Me.txb_timer_ch7.Name = "txb_timer_ch7"
        Me.txb_timer_ch7.ReadOnly = True
        Me.txb_timer_ch7.Size = New System.Drawing.Size(301, 76)
        Me.txb_timer_ch7.TabIndex = 3
        Me.txb_timer_ch7.Text = "60:00"
        Me.txb_timer_ch7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pnReg7
        '
        Me.pnReg7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.pnReg7.Controls.Add(Me.lbSec7)
        Me.pnReg7.Controls.Add(Me.nudMin7)
        Me.pnReg7.Controls.Add(Me.lbMin7)
        Me.pnReg7.Controls.Add(Me.nudSec7)
        Me.pnReg7.Location = New System.Drawing.Point(9, 35)
        Me.pnReg7.Name = "pnReg7"
        Me.pnReg7.Size = New System.Drawing.Size(301, 76)
        Me.pnReg7.TabIndex = 29
        '
        'lbSec7
        '
        Me.lbSec7.AutoSize = True
        Me.lbSec7.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbSec7.Location = New System.Drawing.Point(242, 25)
        Me.lbSec7.Name = "lbSec7"
        Me.lbSec7.Size = New System.Drawing.Size(35, 24)
        Me.lbSec7.TabIndex = 31
        Me.lbSec7.Text = "초"
        '
        'nudMin7
        '
        Me.nudMin7.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.nudMin7.Location = New System.Drawing.Point(27, 21)
        Me.nudMin7.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.nudMin7.Name = "nudMin7"
        Me.nudMin7.Size = New System.Drawing.Size(75, 35)
        Me.nudMin7.TabIndex = 30
        Me.nudMin7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudMin7.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'lbMin7
        '
        Me.lbMin7.AutoSize = True
        Me.lbMin7.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbMin7.Location = New System.Drawing.Point(108, 26)
        Me.lbMin7.Name = "lbMin7"
        Me.lbMin7.Size = New System.Drawing.Size(35, 24)
        Me.lbMin7.TabIndex = 29
        Me.lbMin7.Text = "분"
        '
        'nudSec7
        '
        Me.nudSec7.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.nudSec7.Location = New System.Drawing.Point(161, 20)
        Me.nudSec7.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nudSec7.Name = "nudSec7"
        Me.nudSec7.Size = New System.Drawing.Size(75, 35)
        Me.nudSec7.TabIndex = 32
        Me.nudSec7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'gb_ch6
        '
        Me.gb_ch6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.gb_ch6.Controls.Add(Me.btn_reset_ch6)
        Me.gb_ch6.Controls.Add(Me.btn_reg_ch6)
        Me.gb_ch6.Controls.Add(Me.btn_updown_ch6)
        Me.gb_ch6.Controls.Add(Me.txb_timer_ch6)
        Me.gb_ch6.Controls.Add(Me.pnReg6)
        Me.gb_ch6.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.gb_ch6.Location = New System.Drawing.Point(5, 232)
        Me.gb_ch6.Name = "gb_ch6"
        Me.gb_ch6.Size = New System.Drawing.Size(320, 220)
        Me.gb_ch6.TabIndex = 13
        Me.gb_ch6.TabStop = False
        Me.gb_ch6.Text = "채널 06"
        '
        'btn_reset_ch6
        '
        Me.btn_reset_ch6.Font = New System.Drawing.Font("굴림", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btn_reset_ch6.Location = New System.Drawing.Point(166, 117)
        Me.btn_reset_ch6.Name = "btn_reset_ch6"
        Me.btn_reset_ch6.Size = New System.Drawing.Size(144, 97)
        Me.btn_reset_ch6.TabIndex = 25
        Me.btn_reset_ch6.Text = "초기화"
        Me.btn_reset_ch6.UseVisualStyleBackColor = True
        '
        'btn_reg_ch6
        '
        Me.btn_reg_ch6.Font = New System.Drawing.Font("굴림", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btn_reg_ch6.Location = New System.Drawing.Point(9, 117)
        Me.btn_reg_ch6.Name = "btn_reg_ch6"
        Me.btn_reg_ch6.Size = New System.Drawing.Size(151, 48)
        Me.btn_reg_ch6.TabIndex = 20
        Me.btn_reg_ch6.Text = "타이머 수정"
        Me.btn_reg_ch6.UseVisualStyleBackColor = True
        '
        'btn_updown_ch6
        '
        Me.btn_updown_ch6.Location = New System.Drawing.Point(9, 171)
        Me.btn_updown_ch6.Name = "btn_updown_ch6"
        Me.btn_updown_ch6.Size = New System.Drawing.Size(151, 43)
        Me.btn_updown_ch6.TabIndex = 2
        Me.btn_updown_ch6.Text = "시  작"
        Me.btn_updown_ch6.UseVisualStyleBackColor = True
        '
        'txb_timer_ch6
        '
        Me.txb_timer_ch6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txb_timer_ch6.Font = New System.Drawing.Font("굴림", 45.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txb_timer_ch6.Location = New System.Drawing.Point(9, 35)
        Me.txb_timer_ch6.Name = "txb_timer_ch6"
        Me.txb_timer_ch6.ReadOnly = True
        Me.txb_timer_ch6.Size = New System.Drawing.Size(301, 76)
        Me.txb_timer_ch6.TabIndex = 3
        Me.txb_timer_ch6.Text = "60:00"
        Me.txb_timer_ch6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pnReg6
        '
        Me.pnReg6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.pnReg6.Controls.Add(Me.lbSec6)
        Me.pnReg6.Controls.Add(Me.nudMin6)
        Me.pnReg6.Controls.Add(Me.lbMin6)
        Me.pnReg6.Controls.Add(Me.nudSec6)
        Me.pnReg6.Location = New System.Drawing.Point(9, 35)
        Me.pnReg6.Name = "pnReg6"
        Me.pnReg6.Size = New System.Drawing.Size(301, 76)
        Me.pnReg6.TabIndex = 29
        '
        'lbSec6
        '
        Me.lbSec6.AutoSize = True
        Me.lbSec6.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbSec6.Location = New System.Drawing.Point(242, 25)
        Me.lbSec6.Name = "lbSec6"
        Me.lbSec6.Size = New System.Drawing.Size(35, 24)
        Me.lbSec6.TabIndex = 31
        Me.lbSec6.Text = "초"
        '
        'nudMin6
        '
        Me.nudMin6.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.nudMin6.Location = New System.Drawing.Point(27, 21)
        Me.nudMin6.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.nudMin6.Name = "nudMin6"
        Me.nudMin6.Size = New System.Drawing.Size(75, 35)
        Me.nudMin6.TabIndex = 30
        Me.nudMin6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudMin6.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'lbMin6
        '
        Me.lbMin6.AutoSize = True
        Me.lbMin6.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbMin6.Location = New System.Drawing.Point(108, 26)
        Me.lbMin6.Name = "lbMin6"
        Me.lbMin6.Size = New System.Drawing.Size(35, 24)
        Me.lbMin6.TabIndex = 29
        Me.lbMin6.Text = "분"
        '
        'nudSec6
        '
        Me.nudSec6.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.nudSec6.Location = New System.Drawing.Point(161, 20)
        Me.nudSec6.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nudSec6.Name = "nudSec6"
        Me.nudSec6.Size = New System.Drawing.Size(75, 35)
        Me.nudSec6.TabIndex = 32
        Me.nudSec6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'gb_ch15
        '
        Me.gb_ch15.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.gb_ch15.Controls.Add(Me.btn_reset_ch15)
        Me.gb_ch15.Controls.Add(Me.btn_reg_ch15)
        Me.gb_ch15.Controls.Add(Me.btn_updown_ch15)
        Me.gb_ch15.Controls.Add(Me.txb_timer_ch15)
        Me.gb_ch15.Controls.Add(Me.pnReg15)
        Me.gb_ch15.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.gb_ch15.Location = New System.Drawing.Point(1585, 462)
        Me.gb_ch15.Name = "gb_ch15"
        Me.gb_ch15.Size = New System.Drawing.Size(320, 220)
        Me.gb_ch15.TabIndex = 22
        Me.gb_ch15.TabStop = False
        Me.gb_ch15.Text = "채널 15"
        '
        'btn_reset_ch15
        '
        Me.btn_reset_ch15.Font = New System.Drawing.Font("굴림", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btn_reset_ch15.Location = New System.Drawing.Point(166, 117)
        Me.btn_reset_ch15.Name = "btn_reset_ch15"
        Me.btn_reset_ch15.Size = New System.Drawing.Size(144, 97)
        Me.btn_reset_ch15.TabIndex = 25
        Me.btn_reset_ch15.Text = "초기화"
        Me.btn_reset_ch15.UseVisualStyleBackColor = True
        '
        'btn_reg_ch15
        '
        Me.btn_reg_ch15.Font = New System.Drawing.Font("굴림", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btn_reg_ch15.Location = New System.Drawing.Point(9, 117)
        Me.btn_reg_ch15.Name = "btn_reg_ch15"
        Me.btn_reg_ch15.Size = New System.Drawing.Size(151, 48)
        Me.btn_reg_ch15.TabIndex = 20
        Me.btn_reg_ch15.Text = "타이머 수정"
        Me.btn_reg_ch15.UseVisualStyleBackColor = True
        '
        'btn_updown_ch15
        '
        Me.btn_updown_ch15.Location = New System.Drawing.Point(9, 171)
        Me.btn_updown_ch15.Name = "btn_updown_ch15"
        Me.btn_updown_ch15.Size = New System.Drawing.Size(151, 43)
        Me.btn_updown_ch15.TabIndex = 2
        Me.btn_updown_ch15.Text = "시  작"
        Me.btn_updown_ch15.UseVisualStyleBackColor = True
        '
        'txb_timer_ch15
        '
        Me.txb_timer_ch15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txb_timer_ch15.Font = New System.Drawing.Font("굴림", 45.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txb_timer_ch15.Location = New System.Drawing.Point(9, 35)
        Me.txb_timer_ch15.Name = "txb_timer_ch15"
        Me.txb_timer_ch15.ReadOnly = True
        Me.txb_timer_ch15.Size = New System.Drawing.Size(301, 76)
        Me.txb_timer_ch15.TabIndex = 3
        Me.txb_timer_ch15.Text = "60:00"
        Me.txb_timer_ch15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pnReg15
        '
        Me.pnReg15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.pnReg15.Controls.Add(Me.lbSec15)
        Me.pnReg15.Controls.Add(Me.nudMin15)
        Me.pnReg15.Controls.Add(Me.lbMin15)
        Me.pnReg15.Controls.Add(Me.nudSec15)
        Me.pnReg15.Location = New System.Drawing.Point(9, 35)
        Me.pnReg15.Name = "pnReg15"
        Me.pnReg15.Size = New System.Drawing.Size(301, 76)
        Me.pnReg15.TabIndex = 30
        '
        'lbSec15
        '
        Me.lbSec15.AutoSize = True
        Me.lbSec15.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbSec15.Location = New System.Drawing.Point(242, 25)
        Me.lbSec15.Name = "lbSec15"
        Me.lbSec15.Size = New System.Drawing.Size(35, 24)
        Me.lbSec15.TabIndex = 31
        Me.lbSec15.Text = "초"
        '
        'nudMin15
        '
        Me.nudMin15.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.nudMin15.Location = New System.Drawing.Point(27, 21)
        Me.nudMin15.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.nudMin15.Name = "nudMin15"
        Me.nudMin15.Size = New System.Drawing.Size(75, 35)
        Me.nudMin15.TabIndex = 30
        Me.nudMin15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudMin15.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'lbMin15
        '
        Me.lbMin15.AutoSize = True
        Me.lbMin15.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbMin15.Location = New System.Drawing.Point(108, 26)
        Me.lbMin15.Name = "lbMin15"
        Me.lbMin15.Size = New System.Drawing.Size(35, 24)
        Me.lbMin15.TabIndex = 29
        Me.lbMin15.Text = "분"
        '
        'nudSec15
        '
        Me.nudSec15.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.nudSec15.Location = New System.Drawing.Point(161, 20)
        Me.nudSec15.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nudSec15.Name = "nudSec15"
        Me.nudSec15.Size = New System.Drawing.Size(75, 35)
        Me.nudSec15.TabIndex = 32
        Me.nudSec15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'gb_ch14
        '
        Me.gb_ch14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.gb_ch14.Controls.Add(Me.btn_reset_ch14)
        Me.gb_ch14.Controls.Add(Me.btn_reg_ch14)
        Me.gb_ch14.Controls.Add(Me.btn_updown_ch14)
        Me.gb_ch14.Controls.Add(Me.txb_timer_ch14)
        Me.gb_ch14.Controls.Add(Me.pnReg14)
        Me.gb_ch14.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.gb_ch14.Location = New System.Drawing.Point(1190, 462)
        Me.gb_ch14.Name = "gb_ch14"
        Me.gb_ch14.Size = New System.Drawing.Size(320, 220)
        Me.gb_ch14.TabIndex = 21
        Me.gb_ch14.TabStop = False
        Me.gb_ch14.Text = "채널 14"
        '
        'btn_reset_ch14
        '
        Me.btn_reset_ch14.Font = New System.Drawing.Font("굴림", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btn_reset_ch14.Location = New System.Drawing.Point(166, 117)
        Me.btn_reset_ch14.Name = "btn_reset_ch14"
        Me.btn_reset_ch14.Size = New System.Drawing.Size(144, 97)
        Me.btn_reset_ch14.TabIndex = 25
        Me.btn_reset_ch14.Text = "초기화"
        Me.btn_reset_ch14.UseVisualStyleBackColor = True
        '
        'btn_reg_ch14
        '
        Me.btn_reg_ch14.Font = New System.Drawing.Font("굴림", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btn_reg_ch14.Location = New System.Drawing.Point(9, 117)
        Me.btn_reg_ch14.Name = "btn_reg_ch14"
        Me.btn_reg_ch14.Size = New System.Drawing.Size(151, 48)
        Me.btn_reg_ch14.TabIndex = 20
        Me.btn_reg_ch14.Text = "타이머 수정"
        Me.btn_reg_ch14.UseVisualStyleBackColor = True
        '
        'btn_updown_ch14
        '
        Me.btn_updown_ch14.Location = New System.Drawing.Point(9, 171)
        Me.btn_updown_ch14.Name = "btn_updown_ch14"
        Me.btn_updown_ch14.Size = New System.Drawing.Size(151, 43)
        Me.btn_updown_ch14.TabIndex = 2
        Me.btn_updown_ch14.Text = "시  작"
        Me.btn_updown_ch14.UseVisualStyleBackColor = True
        '
        'txb_timer_ch14
        '
        Me.txb_timer_ch14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txb_timer_ch14.Font = New System.Drawing.Font("굴림", 45.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txb_timer_ch14.Location = New System.Drawing.Point(9, 35)
        Me.txb_timer_ch14.Name = "txb_timer_ch14"
        Me.txb_timer_ch14.ReadOnly = True
        Me.txb_timer_ch14.Size = New System.Drawing.Size(301, 76)
        Me.txb_timer_ch14.TabIndex = 3
        Me.txb_timer_ch14.Text = "60:00"
        Me.txb_timer_ch14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pnReg14
        '
        Me.pnReg14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.pnReg14.Controls.Add(Me.lbSec14)
        Me.pnReg14.Controls.Add(Me.nudMin14)
        Me.pnReg14.Controls.Add(Me.lbMin14)
        Me.pnReg14.Controls.Add(Me.nudSec14)
        Me.pnReg14.Location = New System.Drawing.Point(9, 35)
        Me.pnReg14.Name = "pnReg14"
        Me.pnReg14.Size = New System.Drawing.Size(301, 76)
        Me.pnReg14.TabIndex = 30
        '
        'lbSec14
        '
        Me.lbSec14.AutoSize = True
        Me.lbSec14.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbSec14.Location = New System.Drawing.Point(242, 25)
        Me.lbSec14.Name = "lbSec14"
        Me.lbSec14.Size = New System.Drawing.Size(35, 24)
        Me.lbSec14.TabIndex = 31
        Me.lbSec14.Text = "초"
        '
        'nudMin14
        '
        Me.nudMin14.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.nudMin14.Location = New System.Drawing.Point(27, 21)
        Me.nudMin14.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.nudMin14.Name = "nudMin14"
        Me.nudMin14.Size = New System.Drawing.Size(75, 35)
        Me.nudMin14.TabIndex = 30
        Me.nudMin14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudMin14.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'lbMin14
        '
        Me.lbMin14.AutoSize = True
        Me.lbMin14.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbMin14.Location = New System.Drawing.Point(108, 26)
        Me.lbMin14.Name = "lbMin14"
        Me.lbMin14.Size = New System.Drawing.Size(35, 24)
        Me.lbMin14.TabIndex = 29
        Me.lbMin14.Text = "분"
        '
        'nudSec14
        '
        Me.nudSec14.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.nudSec14.Location = New System.Drawing.Point(161, 20)
        Me.nudSec14.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nudSec14.Name = "nudSec14"
        Me.nudSec14.Size = New System.Drawing.Size(75, 35)
        Me.nudSec14.TabIndex = 32
        Me.nudSec14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'gb_ch13
        '
        Me.gb_ch13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.gb_ch13.Controls.Add(Me.btn_reset_ch13)
        Me.gb_ch13.Controls.Add(Me.btn_reg_ch13)
        Me.gb_ch13.Controls.Add(Me.btn_updown_ch13)
        Me.gb_ch13.Controls.Add(Me.txb_timer_ch13)
        Me.gb_ch13.Controls.Add(Me.pnReg13)
        Me.gb_ch13.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.gb_ch13.Location = New System.Drawing.Point(795, 462)
        Me.gb_ch13.Name = "gb_ch13"
        Me.gb_ch13.Size = New System.Drawing.Size(320, 220)
        Me.gb_ch13.TabIndex = 20
        Me.gb_ch13.TabStop = False
        Me.gb_ch13.Text = "채널 13"
        '
        'btn_reset_ch13
        '
        Me.btn_reset_ch13.Font = New System.Drawing.Font("굴림", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btn_reset_ch13.Location = New System.Drawing.Point(166, 117)
        Me.btn_reset_ch13.Name = "btn_reset_ch13"
        Me.btn_reset_ch13.Size = New System.Drawing.Size(144, 97)
        Me.btn_reset_ch13.TabIndex = 25
        Me.btn_reset_ch13.Text = "초기화"
        Me.btn_reset_ch13.UseVisualStyleBackColor = True
        '
        'btn_reg_ch13
        '
        Me.btn_reg_ch13.Font = New System.Drawing.Font("굴림", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btn_reg_ch13.Location = New System.Drawing.Point(9, 117)
        Me.btn_reg_ch13.Name = "btn_reg_ch13"
        Me.btn_reg_ch13.Size = New System.Drawing.Size(151, 48)
        Me.btn_reg_ch13.TabIndex = 20
        Me.btn_reg_ch13.Text = "타이머 수정"
        Me.btn_reg_ch13.UseVisualStyleBackColor = True
        '
        'btn_updown_ch13
        '
        Me.btn_updown_ch13.Location = New System.Drawing.Point(9, 171)
        Me.btn_updown_ch13.Name = "btn_updown_ch13"
        Me.btn_updown_ch13.Size = New System.Drawing.Size(151, 43)
        Me.btn_updown_ch13.TabIndex = 2
        Me.btn_updown_ch13.Text = "시  작"
        Me.btn_updown_ch13.UseVisualStyleBackColor = True
        '
        'txb_timer_ch13
        '
        Me.txb_timer_ch13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txb_timer_ch13.Font = New System.Drawing.Font("굴림", 45.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txb_timer_ch13.Location = New System.Drawing.Point(9, 35)
        Me.txb_timer_ch13.Name = "txb_timer_ch13"
        Me.txb_timer_ch13.ReadOnly = True
        Me.txb_timer_ch13.Size = New System.Drawing.Size(301, 76)
        Me.txb_timer_ch13.TabIndex = 3
        Me.txb_timer_ch13.Text = "60:00"
        Me.txb_timer_ch13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pnReg13
        '
        Me.pnReg13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.pnReg13.Controls.Add(Me.lbSec13)
        Me.pnReg13.Controls.Add(Me.nudMin13)
        Me.pnReg13.Controls.Add(Me.lbMin13)
        Me.pnReg13.Controls.Add(Me.nudSec13)
        Me.pnReg13.Location = New System.Drawing.Point(9, 35)
        Me.pnReg13.Name = "pnReg13"
        Me.pnReg13.Size = New System.Drawing.Size(301, 76)
        Me.pnReg13.TabIndex = 30
        '
        'lbSec13
        '
        Me.lbSec13.AutoSize = True
        Me.lbSec13.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbSec13.Location = New System.Drawing.Point(242, 25)
        Me.lbSec13.Name = "lbSec13"
        Me.lbSec13.Size = New System.Drawing.Size(35, 24)
        Me.lbSec13.TabIndex = 31
        Me.lbSec13.Text = "초"
        '
        'nudMin13
        '
        Me.nudMin13.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.nudMin13.Location = New System.Drawing.Point(27, 21)
        Me.nudMin13.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.nudMin13.Name = "nudMin13"
        Me.nudMin13.Size = New System.Drawing.Size(75, 35)
        Me.nudMin13.TabIndex = 30
        Me.nudMin13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudMin13.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'lbMin13
        '
        Me.lbMin13.AutoSize = True
        Me.lbMin13.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbMin13.Location = New System.Drawing.Point(108, 26)
        Me.lbMin13.Name = "lbMin13"
        Me.lbMin13.Size = New System.Drawing.Size(35, 24)
        Me.lbMin13.TabIndex = 29
        Me.lbMin13.Text = "분"
        '
        'nudSec13
        '
        Me.nudSec13.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.nudSec13.Location = New System.Drawing.Point(161, 20)
        Me.nudSec13.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nudSec13.Name = "nudSec13"
        Me.nudSec13.Size = New System.Drawing.Size(75, 35)
        Me.nudSec13.TabIndex = 32
        Me.nudSec13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'gb_ch12
        '
        Me.gb_ch12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.gb_ch12.Controls.Add(Me.btn_reset_ch12)
        Me.gb_ch12.Controls.Add(Me.btn_reg_ch12)
        Me.gb_ch12.Controls.Add(Me.btn_updown_ch12)
        Me.gb_ch12.Controls.Add(Me.txb_timer_ch12)
        Me.gb_ch12.Controls.Add(Me.pnReg12)
        Me.gb_ch12.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.gb_ch12.Location = New System.Drawing.Point(400, 462)
        Me.gb_ch12.Name = "gb_ch12"
        Me.gb_ch12.Size = New System.Drawing.Size(320, 220)
        Me.gb_ch12.TabIndex = 19
        Me.gb_ch12.TabStop = False
        Me.gb_ch12.Text = "채널 12"
        '
        'btn_reset_ch12
        '
        Me.btn_reset_ch12.Font = New System.Drawing.Font("굴림", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btn_reset_ch12.Location = New System.Drawing.Point(166, 117)
        Me.btn_reset_ch12.Name = "btn_reset_ch12"
        Me.btn_reset_ch12.Size = New System.Drawing.Size(144, 97)
        Me.btn_reset_ch12.TabIndex = 25
        Me.btn_reset_ch12.Text = "초기화"
        Me.btn_reset_ch12.UseVisualStyleBackColor = True
        '
        'btn_reg_ch12
        '
        Me.btn_reg_ch12.Font = New System.Drawing.Font("굴림", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btn_reg_ch12.Location = New System.Drawing.Point(9, 117)
        Me.btn_reg_ch12.Name = "btn_reg_ch12"
        Me.btn_reg_ch12.Size = New System.Drawing.Size(151, 48)
        Me.btn_reg_ch12.TabIndex = 20
        Me.btn_reg_ch12.Text = "타이머 수정"
        Me.btn_reg_ch12.UseVisualStyleBackColor = True
        '
        'btn_updown_ch12
        '
        Me.btn_updown_ch12.Location = New System.Drawing.Point(9, 171)
        Me.btn_updown_ch12.Name = "btn_updown_ch12"
        Me.btn_updown_ch12.Size = New System.Drawing.Size(151, 43)
        Me.btn_updown_ch12.TabIndex = 2
        Me.btn_updown_ch12.Text = "시  작"
        Me.btn_updown_ch12.UseVisualStyleBackColor = True
        '
        'txb_timer_ch12
        '
        Me.txb_timer_ch12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txb_timer_ch12.Font = New System.Drawing.Font("굴림", 45.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txb_timer_ch12.Location = New System.Drawing.Point(9, 35)
        Me.txb_timer_ch12.Name = "txb_timer_ch12"
        Me.txb_timer_ch12.ReadOnly = True
        Me.txb_timer_ch12.Size = New System.Drawing.Size(301, 76)
        Me.txb_timer_ch12.TabIndex = 3
        Me.txb_timer_ch12.Text = "60:00"
        Me.txb_timer_ch12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pnReg12
        '
        Me.pnReg12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.pnReg12.Controls.Add(Me.lbSec12)
        Me.pnReg12.Controls.Add(Me.nudMin12)
        Me.pnReg12.Controls.Add(Me.lbMin12)
        Me.pnReg12.Controls.Add(Me.nudSec12)
        Me.pnReg12.Location = New System.Drawing.Point(9, 35)
        Me.pnReg12.Name = "pnReg12"
        Me.pnReg12.Size = New System.Drawing.Size(301, 76)
        Me.pnReg12.TabIndex = 29
        '
        'lbSec12
        '
        Me.lbSec12.AutoSize = True
        Me.lbSec12.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbSec12.Location = New System.Drawing.Point(242, 25)
        Me.lbSec12.Name = "lbSec12"
        Me.lbSec12.Size = New System.Drawing.Size(35, 24)
        Me.lbSec12.TabIndex = 31
        Me.lbSec12.Text = "초"
        '
        'nudMin12
        '
        Me.nudMin12.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.nudMin12.Location = New System.Drawing.Point(27, 21)
        Me.nudMin12.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.nudMin12.Name = "nudMin12"
        Me.nudMin12.Size = New System.Drawing.Size(75, 35)
        Me.nudMin12.TabIndex = 30
        Me.nudMin12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudMin12.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'lbMin12
        '
        Me.lbMin12.AutoSize = True
        Me.lbMin12.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbMin12.Location = New System.Drawing.Point(108, 26)
        Me.lbMin12.Name = "lbMin12"
        Me.lbMin12.Size = New System.Drawing.Size(35, 24)
        Me.lbMin12.TabIndex = 29
        Me.lbMin12.Text = "분"
        '
        'nudSec12
        '
        Me.nudSec12.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.nudSec12.Location = New System.Drawing.Point(161, 20)
        Me.nudSec12.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nudSec12.Name = "nudSec12"
        Me.nudSec12.Size = New System.Drawing.Size(75, 35)
        Me.nudSec12.TabIndex = 32
        Me.nudSec12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'gb_ch11
        '
        Me.gb_ch11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.gb_ch11.Controls.Add(Me.btn_reset_ch11)
        Me.gb_ch11.Controls.Add(Me.btn_reg_ch11)
        Me.gb_ch11.Controls.Add(Me.btn_updown_ch11)
        Me.gb_ch11.Controls.Add(Me.txb_timer_ch11)
        Me.gb_ch11.Controls.Add(Me.pnReg11)
        Me.gb_ch11.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.gb_ch11.Location = New System.Drawing.Point(5, 462)
        Me.gb_ch11.Name = "gb_ch11"
        Me.gb_ch11.Size = New System.Drawing.Size(320, 220)
        Me.gb_ch11.TabIndex = 18
        Me.gb_ch11.TabStop = False
        Me.gb_ch11.Text = "채널 11"
        '
        'btn_reset_ch11
        '
        Me.btn_reset_ch11.Font = New System.Drawing.Font("굴림", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btn_reset_ch11.Location = New System.Drawing.Point(166, 117)
        Me.btn_reset_ch11.Name = "btn_reset_ch11"
        Me.btn_reset_ch11.Size = New System.Drawing.Size(144, 97)
        Me.btn_reset_ch11.TabIndex = 25
        Me.btn_reset_ch11.Text = "초기화"
        Me.btn_reset_ch11.UseVisualStyleBackColor = True
        '
        'btn_reg_ch11
        '
        Me.btn_reg_ch11.Font = New System.Drawing.Font("굴림", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btn_reg_ch11.Location = New System.Drawing.Point(9, 117)
        Me.btn_reg_ch11.Name = "btn_reg_ch11"
        Me.btn_reg_ch11.Size = New System.Drawing.Size(151, 48)
        Me.btn_reg_ch11.TabIndex = 20
        Me.btn_reg_ch11.Text = "타이머 수정"
        Me.btn_reg_ch11.UseVisualStyleBackColor = True
        '
        'btn_updown_ch11
        '
        Me.btn_updown_ch11.Location = New System.Drawing.Point(9, 171)
        Me.btn_updown_ch11.Name = "btn_updown_ch11"
        Me.btn_updown_ch11.Size = New System.Drawing.Size(151, 43)
        Me.btn_updown_ch11.TabIndex = 2
        Me.btn_updown_ch11.Text = "시  작"
        Me.btn_updown_ch11.UseVisualStyleBackColor = True
        '
        'txb_timer_ch11
        '
        Me.txb_timer_ch11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txb_timer_ch11.Font = New System.Drawing.Font("굴림", 45.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txb_timer_ch11.Location = New System.Drawing.Point(9, 35)
        Me.txb_timer_ch11.Name = "txb_timer_ch11"
        Me.txb_timer_ch11.ReadOnly = True
        Me.txb_timer_ch11.Size = New System.Drawing.Size(301, 76)
        Me.txb_timer_ch11.TabIndex = 3
        Me.txb_timer_ch11.Text = "60:00"
        Me.txb_timer_ch11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pnReg11
        '
        Me.pnReg11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.pnReg11.Controls.Add(Me.lbSec11)
        Me.pnReg11.Controls.Add(Me.nudMin11)
        Me.pnReg11.Controls.Add(Me.lbMin11)
        Me.pnReg11.Controls.Add(Me.nudSec11)
        Me.pnReg11.Location = New System.Drawing.Point(9, 35)
        Me.pnReg11.Name = "pnReg11"
        Me.pnReg11.Size = New System.Drawing.Size(301, 76)
        Me.pnReg11.TabIndex = 29
        '
        'lbSec11
        '
        Me.lbSec11.AutoSize = True
        Me.lbSec11.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbSec11.Location = New System.Drawing.Point(242, 25)
        Me.lbSec11.Name = "lbSec11"
        Me.lbSec11.Size = New System.Drawing.Size(35, 24)
        Me.lbSec11.TabIndex = 31
        Me.lbSec11.Text = "초"
        '
        'nudMin11
        '
        Me.nudMin11.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.nudMin11.Location = New System.Drawing.Point(27, 21)
        Me.nudMin11.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.nudMin11.Name = "nudMin11"
        Me.nudMin11.Size = New System.Drawing.Size(75, 35)
        Me.nudMin11.TabIndex = 30
        Me.nudMin11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudMin11.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'lbMin11
        '
        Me.lbMin11.AutoSize = True
        Me.lbMin11.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbMin11.Location = New System.Drawing.Point(108, 26)
        Me.lbMin11.Name = "lbMin11"
        Me.lbMin11.Size = New System.Drawing.Size(35, 24)
        Me.lbMin11.TabIndex = 29
        Me.lbMin11.Text = "분"
        '
        'nudSec11
        '
        Me.nudSec11.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.nudSec11.Location = New System.Drawing.Point(161, 20)
        Me.nudSec11.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nudSec11.Name = "nudSec11"
        Me.nudSec11.Size = New System.Drawing.Size(75, 35)
        Me.nudSec11.TabIndex = 32
        Me.nudSec11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'gb_ch20
        '
        Me.gb_ch20.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.gb_ch20.Controls.Add(Me.btn_reset_ch20)
        Me.gb_ch20.Controls.Add(Me.btn_reg_ch20)
        Me.gb_ch20.Controls.Add(Me.btn_updown_ch20)
        Me.gb_ch20.Controls.Add(Me.txb_timer_ch20)
        Me.gb_ch20.Controls.Add(Me.pnReg20)
        Me.gb_ch20.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.gb_ch20.Location = New System.Drawing.Point(1585, 692)
        Me.gb_ch20.Name = "gb_ch20"
        Me.gb_ch20.Size = New System.Drawing.Size(320, 220)
        Me.gb_ch20.TabIndex = 27
        Me.gb_ch20.TabStop = False
        Me.gb_ch20.Text = "채널 20"
        '
        'btn_reset_ch20
        '
        Me.btn_reset_ch20.Font = New System.Drawing.Font("굴림", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btn_reset_ch20.Location = New System.Drawing.Point(166, 117)
        Me.btn_reset_ch20.Name = "btn_reset_ch20"
        Me.btn_reset_ch20.Size = New System.Drawing.Size(144, 97)
        Me.btn_reset_ch20.TabIndex = 25
        Me.btn_reset_ch20.Text = "초기화"
        Me.btn_reset_ch20.UseVisualStyleBackColor = True
        '
        'btn_reg_ch20
        '
        Me.btn_reg_ch20.Font = New System.Drawing.Font("굴림", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btn_reg_ch20.Location = New System.Drawing.Point(9, 117)
        Me.btn_reg_ch20.Name = "btn_reg_ch20"
        Me.btn_reg_ch20.Size = New System.Drawing.Size(151, 48)
        Me.btn_reg_ch20.TabIndex = 20
        Me.btn_reg_ch20.Text = "타이머 수정"
        Me.btn_reg_ch20.UseVisualStyleBackColor = True
        '
        'btn_updown_ch20
        '
        Me.btn_updown_ch20.Location = New System.Drawing.Point(9, 171)
        Me.btn_updown_ch20.Name = "btn_updown_ch20"
        Me.btn_updown_ch20.Size = New System.Drawing.Size(151, 43)
        Me.btn_updown_ch20.TabIndex = 2
        Me.btn_updown_ch20.Text = "시  작"
        Me.btn_updown_ch20.UseVisualStyleBackColor = True
        '
        'txb_timer_ch20
        '
        Me.txb_timer_ch20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txb_timer_ch20.Font = New System.Drawing.Font("굴림", 45.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txb_timer_ch20.Location = New System.Drawing.Point(9, 35)
        Me.txb_timer_ch20.Name = "txb_timer_ch20"
        Me.txb_timer_ch20.ReadOnly = True
        Me.txb_timer_ch20.Size = New System.Drawing.Size(301, 76)
        Me.txb_timer_ch20.TabIndex = 3
        Me.txb_timer_ch20.Text = "60:00"
        Me.txb_timer_ch20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pnReg20
        '
        Me.pnReg20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.pnReg20.Controls.Add(Me.lbSec20)
        Me.pnReg20.Controls.Add(Me.nudMin20)
        Me.pnReg20.Controls.Add(Me.lbMin20)
        Me.pnReg20.Controls.Add(Me.nudSec20)
        Me.pnReg20.Location = New System.Drawing.Point(9, 35)
        Me.pnReg20.Name = "pnReg20"
        Me.pnReg20.Size = New System.Drawing.Size(301, 76)
        Me.pnReg20.TabIndex = 30
        '
        'lbSec20
        '
        Me.lbSec20.AutoSize = True
        Me.lbSec20.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbSec20.Location = New System.Drawing.Point(242, 25)
        Me.lbSec20.Name = "lbSec20"
        Me.lbSec20.Size = New System.Drawing.Size(35, 24)
        Me.lbSec20.TabIndex = 31
        Me.lbSec20.Text = "초"
        '
        'nudMin20
        '
        Me.nudMin20.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.nudMin20.Location = New System.Drawing.Point(27, 21)
        Me.nudMin20.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.nudMin20.Name = "nudMin20"
        Me.nudMin20.Size = New System.Drawing.Size(75, 35)
        Me.nudMin20.TabIndex = 30
        Me.nudMin20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudMin20.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'lbMin20
        '
        Me.lbMin20.AutoSize = True
        Me.lbMin20.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbMin20.Location = New System.Drawing.Point(108, 26)
        Me.lbMin20.Name = "lbMin20"
    End Sub

End Class
