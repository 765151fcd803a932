Partial Class Main_Form
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()

        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main_Form))
        Me.gbSglCH4.Controls.Add(Me.btnSglEdit4)
        Me.gbSglCH4.Controls.Add(Me.btnSglReset4)
        Me.gbSglCH4.Controls.Add(Me.txbSglCH4)
        Me.gbSglCH4.Controls.Add(Me.pnSglEdit4)
        Me.gbSglCH4.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.gbSglCH4.Location = New System.Drawing.Point(1150, 10)
        Me.gbSglCH4.Name = "gbSglCH4"
        Me.gbSglCH4.Size = New System.Drawing.Size(360, 445)
        Me.gbSglCH4.TabIndex = 21
        Me.gbSglCH4.TabStop = False
        Me.gbSglCH4.Text = "채널 04"
        '
        'btnSglStart4
        '
        Me.btnSglStart4.Font = New System.Drawing.Font("굴림", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnSglStart4.Location = New System.Drawing.Point(6, 200)
        Me.btnSglStart4.Name = "btnSglStart4"
        Me.btnSglStart4.Size = New System.Drawing.Size(348, 78)
        Me.btnSglStart4.TabIndex = 30
        Me.btnSglStart4.Text = "시 작"
        Me.btnSglStart4.UseVisualStyleBackColor = True
        '
        'btnSglEdit4
        '
        Me.btnSglEdit4.Font = New System.Drawing.Font("굴림", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnSglEdit4.Location = New System.Drawing.Point(6, 281)
        Me.btnSglEdit4.Name = "btnSglEdit4"
        Me.btnSglEdit4.Size = New System.Drawing.Size(348, 78)
        Me.btnSglEdit4.TabIndex = 29
        Me.btnSglEdit4.Text = "타이머 수정"
        Me.btnSglEdit4.UseVisualStyleBackColor = True
        '
        'btnSglReset4
        '
        Me.btnSglReset4.Font = New System.Drawing.Font("굴림", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnSglReset4.Location = New System.Drawing.Point(6, 362)
        Me.btnSglReset4.Name = "btnSglReset4"
        Me.btnSglReset4.Size = New System.Drawing.Size(348, 78)
        Me.btnSglReset4.TabIndex = 25
        Me.btnSglReset4.Text = "초 기 화"
        Me.btnSglReset4.UseVisualStyleBackColor = True
        '
        'txbSglCH4
        '
        Me.txbSglCH4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txbSglCH4.Font = New System.Drawing.Font("굴림", 90.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbSglCH4.Location = New System.Drawing.Point(9, 38)
        Me.txbSglCH4.Name = "txbSglCH4"
        Me.txbSglCH4.ReadOnly = True
        Me.txbSglCH4.Size = New System.Drawing.Size(345, 145)
        Me.txbSglCH4.TabIndex = 3
        Me.txbSglCH4.Text = "59:59"
        Me.txbSglCH4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pnSglEdit4
        '
        Me.pnSglEdit4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.pnSglEdit4.Controls.Add(Me.lbSglSec4)
        Me.pnSglEdit4.Controls.Add(Me.nudSglMin4)
        Me.pnSglEdit4.Controls.Add(Me.lbSglMin4)
        Me.pnSglEdit4.Controls.Add(Me.nudSglSec4)
        Me.pnSglEdit4.Location = New System.Drawing.Point(9, 38)
        Me.pnSglEdit4.Name = "pnSglEdit4"
        Me.pnSglEdit4.Size = New System.Drawing.Size(345, 145)
        Me.pnSglEdit4.TabIndex = 28
        '
        'lbSglSec4
        '
        Me.lbSglSec4.AutoSize = True
        Me.lbSglSec4.Font = New System.Drawing.Font("굴림", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbSglSec4.Location = New System.Drawing.Point(267, 46)
        Me.lbSglSec4.Name = "lbSglSec4"
        Me.lbSglSec4.Size = New System.Drawing.Size(69, 48)
        Me.lbSglSec4.TabIndex = 31
        Me.lbSglSec4.Text = "초"
        '
        'nudSglMin4
        '
        Me.nudSglMin4.Font = New System.Drawing.Font("굴림", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.nudSglMin4.Location = New System.Drawing.Point(17, 40)
        Me.nudSglMin4.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.nudSglMin4.Name = "nudSglMin4"
        Me.nudSglMin4.Size = New System.Drawing.Size(75, 63)
        Me.nudSglMin4.TabIndex = 30
        Me.nudSglMin4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudSglMin4.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'lbSglMin4
        '
        Me.lbSglMin4.AutoSize = True
        Me.lbSglMin4.Font = New System.Drawing.Font("굴림", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbSglMin4.Location = New System.Drawing.Point(104, 46)
        Me.lbSglMin4.Name = "lbSglMin4"
        Me.lbSglMin4.Size = New System.Drawing.Size(69, 48)
        Me.lbSglMin4.TabIndex = 29
        Me.lbSglMin4.Text = "분"
        '
        'nudSglSec4
        '
        Me.nudSglSec4.Font = New System.Drawing.Font("굴림", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.nudSglSec4.Location = New System.Drawing.Point(186, 40)
        Me.nudSglSec4.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nudSglSec4.Name = "nudSglSec4"
        Me.nudSglSec4.Size = New System.Drawing.Size(75, 63)
        Me.nudSglSec4.TabIndex = 32
        Me.nudSglSec4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'gbSglCH3
        '
        Me.gbSglCH3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.gbSglCH3.Controls.Add(Me.btnSglStart3)
        Me.gbSglCH3.Controls.Add(Me.btnSglEdit3)
        Me.gbSglCH3.Controls.Add(Me.btnSglReset3)
        Me.gbSglCH3.Controls.Add(Me.txbSglCH3)
        Me.gbSglCH3.Controls.Add(Me.pnSglEdit3)
        Me.gbSglCH3.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.gbSglCH3.Location = New System.Drawing.Point(770, 10)
        Me.gbSglCH3.Name = "gbSglCH3"
        Me.gbSglCH3.Size = New System.Drawing.Size(360, 445)
        Me.gbSglCH3.TabIndex = 20
        Me.gbSglCH3.TabStop = False
        Me.gbSglCH3.Text = "채널 03"
        '
        'btnSglStart3
        '
        Me.btnSglStart3.Font = New System.Drawing.Font("굴림", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnSglStart3.Location = New System.Drawing.Point(6, 200)
        Me.btnSglStart3.Name = "btnSglStart3"
        Me.btnSglStart3.Size = New System.Drawing.Size(348, 78)
        Me.btnSglStart3.TabIndex = 30
        Me.btnSglStart3.Text = "시 작"
        Me.btnSglStart3.UseVisualStyleBackColor = True
        '
        'btnSglEdit3
        '
        Me.btnSglEdit3.Font = New System.Drawing.Font("굴림", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnSglEdit3.Location = New System.Drawing.Point(6, 281)
        Me.btnSglEdit3.Name = "btnSglEdit3"
        Me.btnSglEdit3.Size = New System.Drawing.Size(348, 78)
        Me.btnSglEdit3.TabIndex = 29
        Me.btnSglEdit3.Text = "타이머 수정"
        Me.btnSglEdit3.UseVisualStyleBackColor = True
        '
        'btnSglReset3
        '
        Me.btnSglReset3.Font = New System.Drawing.Font("굴림", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnSglReset3.Location = New System.Drawing.Point(6, 362)
        Me.btnSglReset3.Name = "btnSglReset3"
        Me.btnSglReset3.Size = New System.Drawing.Size(348, 78)
        Me.btnSglReset3.TabIndex = 25
        Me.btnSglReset3.Text = "초 기 화"
        Me.btnSglReset3.UseVisualStyleBackColor = True
        '
        'txbSglCH3
        '
        Me.txbSglCH3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txbSglCH3.Font = New System.Drawing.Font("굴림", 90.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbSglCH3.Location = New System.Drawing.Point(9, 38)
        Me.txbSglCH3.Name = "txbSglCH3"
        Me.txbSglCH3.ReadOnly = True
        Me.txbSglCH3.Size = New System.Drawing.Size(345, 145)
        Me.txbSglCH3.TabIndex = 3
        Me.txbSglCH3.Text = "59:59"
        Me.txbSglCH3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pnSglEdit3
        '
        Me.pnSglEdit3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.pnSglEdit3.Controls.Add(Me.lbSglSec3)
        Me.pnSglEdit3.Controls.Add(Me.nudSglMin3)
        Me.pnSglEdit3.Controls.Add(Me.lbSglMin3)
        Me.pnSglEdit3.Controls.Add(Me.nudSglSec3)
        Me.pnSglEdit3.Location = New System.Drawing.Point(9, 38)
        Me.pnSglEdit3.Name = "pnSglEdit3"
        Me.pnSglEdit3.Size = New System.Drawing.Size(345, 145)
        Me.pnSglEdit3.TabIndex = 28
        '
        'lbSglSec3
        '
        Me.lbSglSec3.AutoSize = True
        Me.lbSglSec3.Font = New System.Drawing.Font("굴림", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbSglSec3.Location = New System.Drawing.Point(267, 46)
        Me.lbSglSec3.Name = "lbSglSec3"
        Me.lbSglSec3.Size = New System.Drawing.Size(69, 48)
        Me.lbSglSec3.TabIndex = 31
        Me.lbSglSec3.Text = "초"
        '
        'nudSglMin3
        '
        Me.nudSglMin3.Font = New System.Drawing.Font("굴림", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.nudSglMin3.Location = New System.Drawing.Point(17, 40)
        Me.nudSglMin3.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.nudSglMin3.Name = "nudSglMin3"
        Me.nudSglMin3.Size = New System.Drawing.Size(75, 63)
        Me.nudSglMin3.TabIndex = 30
        Me.nudSglMin3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudSglMin3.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'lbSglMin3
        '
        Me.lbSglMin3.AutoSize = True
        Me.lbSglMin3.Font = New System.Drawing.Font("굴림", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbSglMin3.Location = New System.Drawing.Point(104, 46)
        Me.lbSglMin3.Name = "lbSglMin3"
        Me.lbSglMin3.Size = New System.Drawing.Size(69, 48)
        Me.lbSglMin3.TabIndex = 29
        Me.lbSglMin3.Text = "분"
        '
        'nudSglSec3
        '
        Me.nudSglSec3.Font = New System.Drawing.Font("굴림", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.nudSglSec3.Location = New System.Drawing.Point(186, 40)
        Me.nudSglSec3.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nudSglSec3.Name = "nudSglSec3"
        Me.nudSglSec3.Size = New System.Drawing.Size(75, 63)
        Me.nudSglSec3.TabIndex = 32
        Me.nudSglSec3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'gbSglCH2
        '
        Me.gbSglCH2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.gbSglCH2.Controls.Add(Me.btnSglStart2)
        Me.gbSglCH2.Controls.Add(Me.btnSglEdit2)
        Me.gbSglCH2.Controls.Add(Me.btnSglReset2)
        Me.gbSglCH2.Controls.Add(Me.txbSglCH2)
        Me.gbSglCH2.Controls.Add(Me.pnSglEdit2)
        Me.gbSglCH2.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.gbSglCH2.Location = New System.Drawing.Point(390, 10)
        Me.gbSglCH2.Name = "gbSglCH2"
        Me.gbSglCH2.Size = New System.Drawing.Size(360, 445)
        Me.gbSglCH2.TabIndex = 19
        Me.gbSglCH2.TabStop = False
        Me.gbSglCH2.Text = "채널 02"
        '
        'btnSglStart2
        '
        Me.btnSglStart2.Font = New System.Drawing.Font("굴림", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnSglStart2.Location = New System.Drawing.Point(6, 200)
        Me.btnSglStart2.Name = "btnSglStart2"
        Me.btnSglStart2.Size = New System.Drawing.Size(348, 78)
        Me.btnSglStart2.TabIndex = 30
        Me.btnSglStart2.Text = "시 작"
        Me.btnSglStart2.UseVisualStyleBackColor = True
        '
        'btnSglEdit2
        '
        Me.btnSglEdit2.Font = New System.Drawing.Font("굴림", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnSglEdit2.Location = New System.Drawing.Point(6, 281)
        Me.btnSglEdit2.Name = "btnSglEdit2"
        Me.btnSglEdit2.Size = New System.Drawing.Size(348, 78)
        Me.btnSglEdit2.TabIndex = 29
        Me.btnSglEdit2.Text = "타이머 수정"
        Me.btnSglEdit2.UseVisualStyleBackColor = True
        '
        'btnSglReset2
        '
        Me.btnSglReset2.Font = New System.Drawing.Font("굴림", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnSglReset2.Location = New System.Drawing.Point(6, 362)
        Me.btnSglReset2.Name = "btnSglReset2"
        Me.btnSglReset2.Size = New System.Drawing.Size(348, 78)
        Me.btnSglReset2.TabIndex = 25
        Me.btnSglReset2.Text = "초 기 화"
        Me.btnSglReset2.UseVisualStyleBackColor = True
        '
        'txbSglCH2
        '
        Me.txbSglCH2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txbSglCH2.Font = New System.Drawing.Font("굴림", 90.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbSglCH2.Location = New System.Drawing.Point(9, 38)
        Me.txbSglCH2.Name = "txbSglCH2"
        Me.txbSglCH2.ReadOnly = True
        Me.txbSglCH2.Size = New System.Drawing.Size(345, 145)
        Me.txbSglCH2.TabIndex = 3
        Me.txbSglCH2.Text = "59:59"
        Me.txbSglCH2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pnSglEdit2
        '
        Me.pnSglEdit2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.pnSglEdit2.Controls.Add(Me.lbSglSec2)
        Me.pnSglEdit2.Controls.Add(Me.nudSglMin2)
        Me.pnSglEdit2.Controls.Add(Me.lbSglMin2)
        Me.pnSglEdit2.Controls.Add(Me.nudSglSec2)
        Me.pnSglEdit2.Location = New System.Drawing.Point(9, 38)
        Me.pnSglEdit2.Name = "pnSglEdit2"
        Me.pnSglEdit2.Size = New System.Drawing.Size(345, 145)
        Me.pnSglEdit2.TabIndex = 28
        '
        'lbSglSec2
        '
        Me.lbSglSec2.AutoSize = True
        Me.lbSglSec2.Font = New System.Drawing.Font("굴림", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbSglSec2.Location = New System.Drawing.Point(267, 46)
        Me.lbSglSec2.Name = "lbSglSec2"
        Me.lbSglSec2.Size = New System.Drawing.Size(69, 48)
        Me.lbSglSec2.TabIndex = 31
        Me.lbSglSec2.Text = "초"
        '
        'nudSglMin2
        '
        Me.nudSglMin2.Font = New System.Drawing.Font("굴림", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.nudSglMin2.Location = New System.Drawing.Point(17, 40)
        Me.nudSglMin2.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.nudSglMin2.Name = "nudSglMin2"
        Me.nudSglMin2.Size = New System.Drawing.Size(75, 63)
        Me.nudSglMin2.TabIndex = 30
        Me.nudSglMin2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudSglMin2.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'lbSglMin2
        '
        Me.lbSglMin2.AutoSize = True
        Me.lbSglMin2.Font = New System.Drawing.Font("굴림", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbSglMin2.Location = New System.Drawing.Point(104, 46)
        Me.lbSglMin2.Name = "lbSglMin2"
        Me.lbSglMin2.Size = New System.Drawing.Size(69, 48)
        Me.lbSglMin2.TabIndex = 29
        Me.lbSglMin2.Text = "분"
        '
        'nudSglSec2
        '
        Me.nudSglSec2.Font = New System.Drawing.Font("굴림", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.nudSglSec2.Location = New System.Drawing.Point(186, 40)
        Me.nudSglSec2.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nudSglSec2.Name = "nudSglSec2"
        Me.nudSglSec2.Size = New System.Drawing.Size(75, 63)
        Me.nudSglSec2.TabIndex = 32
        Me.nudSglSec2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'gbSglCH1
        '
        Me.gbSglCH1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.gbSglCH1.Controls.Add(Me.btnSglStart1)
        Me.gbSglCH1.Controls.Add(Me.btnSglEdit1)
        Me.gbSglCH1.Controls.Add(Me.btnSglReset1)
        Me.gbSglCH1.Controls.Add(Me.txbSglCH1)
        Me.gbSglCH1.Controls.Add(Me.pnSglEdit1)
        Me.gbSglCH1.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.gbSglCH1.Location = New System.Drawing.Point(10, 10)
        Me.gbSglCH1.Name = "gbSglCH1"
        Me.gbSglCH1.Size = New System.Drawing.Size(360, 445)
        Me.gbSglCH1.TabIndex = 9
        Me.gbSglCH1.TabStop = False
        Me.gbSglCH1.Text = "채널 01"
        '
        'btnSglStart1
        '
        Me.btnSglStart1.Font = New System.Drawing.Font("굴림", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnSglStart1.Location = New System.Drawing.Point(6, 200)
        Me.btnSglStart1.Name = "btnSglStart1"
        Me.btnSglStart1.Size = New System.Drawing.Size(348, 78)
        Me.btnSglStart1.TabIndex = 30
        Me.btnSglStart1.Text = "시 작"
        Me.btnSglStart1.UseVisualStyleBackColor = True
        '
        'btnSglEdit1
        '
        Me.btnSglEdit1.Font = New System.Drawing.Font("굴림", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnSglEdit1.Location = New System.Drawing.Point(6, 281)
        Me.btnSglEdit1.Name = "btnSglEdit1"
        Me.btnSglEdit1.Size = New System.Drawing.Size(348, 78)
        Me.btnSglEdit1.TabIndex = 29
        Me.btnSglEdit1.Text = "타이머 수정"
        Me.btnSglEdit1.UseVisualStyleBackColor = True
        '
        'btnSglReset1
        '
        Me.btnSglReset1.Font = New System.Drawing.Font("굴림", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnSglReset1.Location = New System.Drawing.Point(6, 362)
        Me.btnSglReset1.Name = "btnSglReset1"
        Me.btnSglReset1.Size = New System.Drawing.Size(348, 78)
        Me.btnSglReset1.TabIndex = 25
        Me.btnSglReset1.Text = "초 기 화"
        Me.btnSglReset1.UseVisualStyleBackColor = True
        '
        'txbSglCH1
        '
        Me.txbSglCH1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txbSglCH1.Font = New System.Drawing.Font("굴림", 90.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txbSglCH1.Location = New System.Drawing.Point(9, 38)
        Me.txbSglCH1.Name = "txbSglCH1"
        Me.txbSglCH1.ReadOnly = True
        Me.txbSglCH1.Size = New System.Drawing.Size(345, 145)
        Me.txbSglCH1.TabIndex = 3
        Me.txbSglCH1.Text = "59:59"
        Me.txbSglCH1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pnSglEdit1
        '
        Me.pnSglEdit1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.pnSglEdit1.Controls.Add(Me.lbSglSec1)
        Me.pnSglEdit1.Controls.Add(Me.nudSglMin1)
        Me.pnSglEdit1.Controls.Add(Me.lbSglMin1)
        Me.pnSglEdit1.Controls.Add(Me.nudSglSec1)
        Me.pnSglEdit1.Location = New System.Drawing.Point(9, 38)
        Me.pnSglEdit1.Name = "pnSglEdit1"
        Me.pnSglEdit1.Size = New System.Drawing.Size(345, 145)
        Me.pnSglEdit1.TabIndex = 28
        '
        'lbSglSec1
        '
        Me.lbSglSec1.AutoSize = True
        Me.lbSglSec1.Font = New System.Drawing.Font("굴림", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbSglSec1.Location = New System.Drawing.Point(267, 46)
        Me.lbSglSec1.Name = "lbSglSec1"
        Me.lbSglSec1.Size = New System.Drawing.Size(69, 48)
        Me.lbSglSec1.TabIndex = 31
        Me.lbSglSec1.Text = "초"
        '
        'nudSglMin1
        '
        Me.nudSglMin1.Font = New System.Drawing.Font("굴림", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.nudSglMin1.Location = New System.Drawing.Point(17, 40)
        Me.nudSglMin1.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.nudSglMin1.Name = "nudSglMin1"
        Me.nudSglMin1.Size = New System.Drawing.Size(75, 63)
        Me.nudSglMin1.TabIndex = 30
        Me.nudSglMin1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudSglMin1.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'lbSglMin1
        '
        Me.lbSglMin1.AutoSize = True
        Me.lbSglMin1.Font = New System.Drawing.Font("굴림", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbSglMin1.Location = New System.Drawing.Point(104, 46)
        Me.lbSglMin1.Name = "lbSglMin1"
        Me.lbSglMin1.Size = New System.Drawing.Size(69, 48)
        Me.lbSglMin1.TabIndex = 29
        Me.lbSglMin1.Text = "분"
        '
        'nudSglSec1
        '
        Me.nudSglSec1.Font = New System.Drawing.Font("굴림", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.nudSglSec1.Location = New System.Drawing.Point(186, 40)
        Me.nudSglSec1.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nudSglSec1.Name = "nudSglSec1"
        Me.nudSglSec1.Size = New System.Drawing.Size(75, 63)
        Me.nudSglSec1.TabIndex = 32
        Me.nudSglSec1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'gbPortCount
        '
        Me.gbPortCount.BackColor = System.Drawing.Color.Silver
        Me.gbPortCount.Controls.Add(Me.rdbport20)
        Me.gbPortCount.Controls.Add(Me.rdbport10)
        Me.gbPortCount.Font = New System.Drawing.Font("굴림", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.gbPortCount.Location = New System.Drawing.Point(1075, 4)
        Me.gbPortCount.Name = "gbPortCount"
        Me.gbPortCount.Size = New System.Drawing.Size(250, 75)
        Me.gbPortCount.TabIndex = 32
        Me.gbPortCount.TabStop = False
        Me.gbPortCount.Text = "포트 개수 설정"
        '
        'rdbport20
        '
        Me.rdbport20.AutoSize = True
        Me.rdbport20.Font = New System.Drawing.Font("함초롬바탕", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.rdbport20.Location = New System.Drawing.Point(31, 31)
        Me.rdbport20.Name = "rdbport20"
        Me.rdbport20.Size = New System.Drawing.Size(79, 25)
        Me.rdbport20.TabIndex = 30
        Me.rdbport20.Text = "20Port"
        Me.rdbport20.UseVisualStyleBackColor = True
        '
        'rdbport10
        '
        Me.rdbport10.AutoSize = True
        Me.rdbport10.Font = New System.Drawing.Font("함초롬바탕", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.rdbport10.Location = New System.Drawing.Point(144, 31)
        Me.rdbport10.Name = "rdbport10"
        Me.rdbport10.Size = New System.Drawing.Size(79, 25)
        Me.rdbport10.TabIndex = 0
        Me.rdbport10.Text = "10Port"
        Me.rdbport10.UseVisualStyleBackColor = True
        '
        'pn20Port
        '
        Me.pn20Port.Controls.Add(Me.gb_ch14)
        Me.pn20Port.Controls.Add(Me.gb_ch13)
        Me.pn20Port.Controls.Add(Me.gb_ch12)
        Me.pn20Port.Controls.Add(Me.gb_ch11)
        Me.pn20Port.Controls.Add(Me.gb_ch16)
        Me.pn20Port.Controls.Add(Me.gb_ch17)
        Me.pn20Port.Controls.Add(Me.gb_ch18)
        Me.pn20Port.Controls.Add(Me.gb_ch19)
        Me.pn20Port.Controls.Add(Me.gb_ch20)
        Me.pn20Port.Controls.Add(Me.gb_ch9)
        Me.pn20Port.Controls.Add(Me.gb_ch8)
        Me.pn20Port.Controls.Add(Me.gb_ch7)
        Me.pn20Port.Controls.Add(Me.gb_ch6)
        Me.pn20Port.Controls.Add(Me.gb_ch4)
        Me.pn20Port.Controls.Add(Me.gb_ch15)
        Me.pn20Port.Controls.Add(Me.gb_ch3)
        Me.pn20Port.Controls.Add(Me.gb_ch10)
        Me.pn20Port.Controls.Add(Me.gb_ch2)
        Me.pn20Port.Controls.Add(Me.gb_ch5)
        Me.pn20Port.Controls.Add(Me.gb_ch1)
        Me.pn20Port.Location = New System.Drawing.Point(5, 80)
        Me.pn20Port.Name = "pn20Port"
        Me.pn20Port.Size = New System.Drawing.Size(1930, 925)
        Me.pn20Port.TabIndex = 33
        '
        'btnManager
        '
        Me.btnManager.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnManager.ForeColor = System.Drawing.SystemColors.WindowText
        Me.btnManager.Location = New System.Drawing.Point(1325, 5)
        Me.btnManager.Name = "btnManager"
        Me.btnManager.Size = New System.Drawing.Size(130, 75)
        Me.btnManager.TabIndex = 34
        Me.btnManager.Text = "관리자" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "확인"
        Me.btnManager.UseVisualStyleBackColor = True
        '
        'playTimer
        '
        Me.playTimer.Enabled = True
        Me.playTimer.Interval = 1000
        '
        'Main_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1914, 1011)
        Me.Controls.Add(Me.pn10Port)
        Me.Controls.Add(Me.btnManager)
        Me.Controls.Add(Me.pn20Port)
        Me.Controls.Add(Me.gbPortCount)
        Me.Controls.Add(Me.gbFunc)
        Me.Controls.Add(Me.btnAllReset)
        Me.Controls.Add(Me.btn_exit)
        Me.Controls.Add(Me.btnAllRun)
        Me.Controls.Add(Me.gbToday)
        Me.Controls.Add(Me.gb_comport)
        Me.Controls.Add(Me.gbTimeSet)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Main_Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "TorviRix_Ver 1.2.0"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.gb_comport.ResumeLayout(False)
        Me.gbPort2.ResumeLayout(False)
        Me.gbPort1.ResumeLayout(False)
        Me.gbTimeSet.ResumeLayout(False)
        Me.gbTimeSet.PerformLayout()
        CType(Me.nudSecond, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudMinute, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gb_ch1.ResumeLayout(False)
        Me.gb_ch1.PerformLayout()
        Me.pnReg1.ResumeLayout(False)
        Me.pnReg1.PerformLayout()
        CType(Me.nudMin1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudSec1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gb_ch2.ResumeLayout(False)
        Me.gb_ch2.PerformLayout()
        Me.pnReg2.ResumeLayout(False)
        Me.pnReg2.PerformLayout()
        CType(Me.nudMin2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudSec2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gb_ch3.ResumeLayout(False)
        Me.gb_ch3.PerformLayout()
        Me.pnReg3.ResumeLayout(False)
        Me.pnReg3.PerformLayout()
        CType(Me.nudMin3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudSec3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gb_ch4.ResumeLayout(False)
        Me.gb_ch4.PerformLayout()
        Me.pnReg4.ResumeLayout(False)
        Me.pnReg4.PerformLayout()
        CType(Me.nudMin4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudSec4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gb_ch5.ResumeLayout(False)
        Me.gb_ch5.PerformLayout()
        Me.pnReg5.ResumeLayout(False)
        Me.pnReg5.PerformLayout()
        CType(Me.nudMin5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudSec5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gb_ch10.ResumeLayout(False)
        Me.gb_ch10.PerformLayout()
        Me.pnReg10.ResumeLayout(False)
        Me.pnReg10.PerformLayout()
        CType(Me.nudMin10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudSec10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gb_ch9.ResumeLayout(False)
        Me.gb_ch9.PerformLayout()
        Me.pnReg9.ResumeLayout(False)
        Me.pnReg9.PerformLayout()
        CType(Me.nudMin9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudSec9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gb_ch8.ResumeLayout(False)
        Me.gb_ch8.PerformLayout()
        Me.pnReg8.ResumeLayout(False)
        Me.pnReg8.PerformLayout()
        CType(Me.nudMin8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudSec8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gb_ch7.ResumeLayout(False)
        Me.gb_ch7.PerformLayout()
        Me.pnReg7.ResumeLayout(False)
        Me.pnReg7.PerformLayout()
        CType(Me.nudMin7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudSec7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gb_ch6.ResumeLayout(False)
        Me.gb_ch6.PerformLayout()
        Me.pnReg6.ResumeLayout(False)
        Me.pnReg6.PerformLayout()
        CType(Me.nudMin6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudSec6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gb_ch15.ResumeLayout(False)
        Me.gb_ch15.PerformLayout()
        Me.pnReg15.ResumeLayout(False)
        Me.pnReg15.PerformLayout()
        CType(Me.nudMin15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudSec15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gb_ch14.ResumeLayout(False)
        Me.gb_ch14.PerformLayout()
        Me.pnReg14.ResumeLayout(False)
        Me.pnReg14.PerformLayout()
        CType(Me.nudMin14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudSec14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gb_ch13.ResumeLayout(False)
        Me.gb_ch13.PerformLayout()
        Me.pnReg13.ResumeLayout(False)
        Me.pnReg13.PerformLayout()
        CType(Me.nudMin13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudSec13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gb_ch12.ResumeLayout(False)
        Me.gb_ch12.PerformLayout()
        Me.pnReg12.ResumeLayout(False)
        Me.pnReg12.PerformLayout()
        CType(Me.nudMin12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudSec12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gb_ch11.ResumeLayout(False)
        Me.gb_ch11.PerformLayout()
        Me.pnReg11.ResumeLayout(False)
        Me.pnReg11.PerformLayout()
        CType(Me.nudMin11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudSec11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gb_ch20.ResumeLayout(False)
        Me.gb_ch20.PerformLayout()
        Me.pnReg20.ResumeLayout(False)
        Me.pnReg20.PerformLayout()
        CType(Me.nudMin20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudSec20, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gb_ch19.ResumeLayout(False)
        Me.gb_ch19.PerformLayout()
        Me.pnReg19.ResumeLayout(False)
        Me.pnReg19.PerformLayout()
        CType(Me.nudMin19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudSec19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gb_ch18.ResumeLayout(False)
        Me.gb_ch18.PerformLayout()
        Me.pnReg18.ResumeLayout(False)
        Me.pnReg18.PerformLayout()
        CType(Me.nudMin18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudSec18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gb_ch17.ResumeLayout(False)
        Me.gb_ch17.PerformLayout()
        Me.pnReg17.ResumeLayout(False)
        Me.pnReg17.PerformLayout()
        CType(Me.nudMin17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudSec17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gb_ch16.ResumeLayout(False)
        Me.gb_ch16.PerformLayout()
        Me.pnReg16.ResumeLayout(False)
        Me.pnReg16.PerformLayout()
        CType(Me.nudMin16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudSec16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbFunc.ResumeLayout(False)
        Me.gbFunc.PerformLayout()
        Me.gbToday.ResumeLayout(False)
        Me.gbToday.PerformLayout()
        Me.pn10Port.ResumeLayout(False)
        Me.gbSglCH10.ResumeLayout(False)
        Me.gbSglCH10.PerformLayout()
        Me.pnSglEdit10.ResumeLayout(False)
        Me.pnSglEdit10.PerformLayout()
        CType(Me.nudSglMin10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudSglSec10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbSglCH9.ResumeLayout(False)
        Me.gbSglCH9.PerformLayout()
        Me.pnSglEdit9.ResumeLayout(False)
        Me.pnSglEdit9.PerformLayout()
        CType(Me.nudSglMin9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudSglSec9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbSglCH8.ResumeLayout(False)
        Me.gbSglCH8.PerformLayout()
        Me.pnSglEdit8.ResumeLayout(False)
        Me.pnSglEdit8.PerformLayout()
        CType(Me.nudSglMin8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudSglSec8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbSglCH7.ResumeLayout(False)
        Me.gbSglCH7.PerformLayout()
        Me.pnSglEdit7.ResumeLayout(False)
        Me.pnSglEdit7.PerformLayout()
        CType(Me.nudSglMin7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudSglSec7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbSglCH6.ResumeLayout(False)
        Me.gbSglCH6.PerformLayout()
        Me.pnSglEdit6.ResumeLayout(False)
        Me.pnSglEdit6.PerformLayout()
        CType(Me.nudSglMin6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudSglSec6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbSglCH5.ResumeLayout(False)
        Me.gbSglCH5.PerformLayout()
        Me.pnSglEdit5.ResumeLayout(False)
        Me.pnSglEdit5.PerformLayout()
        CType(Me.nudSglMin5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudSglSec5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbSglCH4.ResumeLayout(False)
        Me.gbSglCH4.PerformLayout()
        Me.pnSglEdit4.ResumeLayout(False)
        Me.pnSglEdit4.PerformLayout()
        CType(Me.nudSglMin4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudSglSec4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbSglCH3.ResumeLayout(False)
        Me.gbSglCH3.PerformLayout()
        Me.pnSglEdit3.ResumeLayout(False)
        Me.pnSglEdit3.PerformLayout()
        CType(Me.nudSglMin3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudSglSec3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbSglCH2.ResumeLayout(False)
        Me.gbSglCH2.PerformLayout()
        Me.pnSglEdit2.ResumeLayout(False)
        Me.pnSglEdit2.PerformLayout()
        CType(Me.nudSglMin2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudSglSec2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbSglCH1.ResumeLayout(False)
        Me.gbSglCH1.PerformLayout()
        Me.pnSglEdit1.ResumeLayout(False)
        Me.pnSglEdit1.PerformLayout()
        CType(Me.nudSglMin1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudSglSec1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbPortCount.ResumeLayout(False)
        Me.gbPortCount.PerformLayout()
        Me.pn20Port.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
