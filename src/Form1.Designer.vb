Partial Class Form1
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.B_num0 = New System.Windows.Forms.Button
        Me.B_back = New System.Windows.Forms.Button
        Me.B_hex = New System.Windows.Forms.Button
        Me.B_num1 = New System.Windows.Forms.Button
        Me.B_num2 = New System.Windows.Forms.Button
        Me.B_num3 = New System.Windows.Forms.Button
        Me.B_num4 = New System.Windows.Forms.Button
        Me.B_num5 = New System.Windows.Forms.Button
        Me.B_num6 = New System.Windows.Forms.Button
        Me.B_num7 = New System.Windows.Forms.Button
        Me.B_num8 = New System.Windows.Forms.Button
        Me.B_num9 = New System.Windows.Forms.Button
        Me.B_numA = New System.Windows.Forms.Button
        Me.B_numB = New System.Windows.Forms.Button
        Me.B_numC = New System.Windows.Forms.Button
        Me.B_numD = New System.Windows.Forms.Button
        Me.B_numE = New System.Windows.Forms.Button
        Me.B_numF = New System.Windows.Forms.Button
        Me.B_ce = New System.Windows.Forms.Button
        Me.B_ca = New System.Windows.Forms.Button
        Me.B_period = New System.Windows.Forms.Button
        Me.B_add = New System.Windows.Forms.Button
        Me.B_equale = New System.Windows.Forms.Button
        Me.B_dec = New System.Windows.Forms.Button
        Me.B_oct = New System.Windows.Forms.Button
        Me.B_bin = New System.Windows.Forms.Button
        Me.B_divide = New System.Windows.Forms.Button
        Me.B_multiply = New System.Windows.Forms.Button
        Me.B_subtract = New System.Windows.Forms.Button
        Me.B_plusminus = New System.Windows.Forms.Button
        Me.B_copy = New System.Windows.Forms.Button
        Me.B_paste = New System.Windows.Forms.Button
        Me.B_copyhex = New System.Windows.Forms.Button
        Me.B_copydec = New System.Windows.Forms.Button
        Me.B_copyoct = New System.Windows.Forms.Button
        Me.B_copybin = New System.Windows.Forms.Button
        Me.B_copy01 = New System.Windows.Forms.Button
        Me.B_copy02 = New System.Windows.Forms.Button
        Me.B_copy03 = New System.Windows.Forms.Button
        Me.B_copy04 = New System.Windows.Forms.Button
        Me.B_copy05 = New System.Windows.Forms.Button
        Me.B_copy06 = New System.Windows.Forms.Button
        Me.B_copy07 = New System.Windows.Forms.Button
        Me.B_copy08 = New System.Windows.Forms.Button
        Me.B_copy09 = New System.Windows.Forms.Button
        Me.B_copy10 = New System.Windows.Forms.Button
        Me.B_paste01 = New System.Windows.Forms.Button
        Me.B_paste02 = New System.Windows.Forms.Button
        Me.B_paste03 = New System.Windows.Forms.Button
        Me.B_paste04 = New System.Windows.Forms.Button
        Me.B_paste05 = New System.Windows.Forms.Button
        Me.B_paste06 = New System.Windows.Forms.Button
        Me.B_paste07 = New System.Windows.Forms.Button
        Me.B_paste08 = New System.Windows.Forms.Button
        Me.B_paste09 = New System.Windows.Forms.Button
        Me.B_paste10 = New System.Windows.Forms.Button
        Me.B_load = New System.Windows.Forms.Button
        Me.B_save = New System.Windows.Forms.Button
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.ファイルToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.読み込みToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.保存ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.終了ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.編集EToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.コピーToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.貼り付けToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.メモリ初期化ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.設定ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.カスタマイズToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ヘルプToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.バージョン情報ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ヘルプToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.B_delete01 = New System.Windows.Forms.Button
        Me.B_delete03 = New System.Windows.Forms.Button
        Me.B_delete02 = New System.Windows.Forms.Button
        Me.B_delete04 = New System.Windows.Forms.Button
        Me.B_delete05 = New System.Windows.Forms.Button
        Me.B_delete06 = New System.Windows.Forms.Button
        Me.B_delete07 = New System.Windows.Forms.Button
        Me.B_delete08 = New System.Windows.Forms.Button
        Me.B_delete09 = New System.Windows.Forms.Button
        Me.B_delete10 = New System.Windows.Forms.Button
        Me.B_alldelete = New System.Windows.Forms.Button
        Me.L_main = New System.Windows.Forms.Label
        Me.L_sign = New System.Windows.Forms.Label
        Me.L_digit = New System.Windows.Forms.Label
        Me.L_bin = New System.Windows.Forms.Label
        Me.L_oct = New System.Windows.Forms.Label
        Me.L_dec = New System.Windows.Forms.Label
        Me.L_hex = New System.Windows.Forms.Label
        Me.L_value01 = New System.Windows.Forms.Label
        Me.L_value02 = New System.Windows.Forms.Label
        Me.L_value03 = New System.Windows.Forms.Label
        Me.L_value04 = New System.Windows.Forms.Label
        Me.L_value05 = New System.Windows.Forms.Label
        Me.L_value06 = New System.Windows.Forms.Label
        Me.L_value07 = New System.Windows.Forms.Label
        Me.L_value08 = New System.Windows.Forms.Label
        Me.L_value09 = New System.Windows.Forms.Label
        Me.L_value10 = New System.Windows.Forms.Label
        Me.L_title01 = New System.Windows.Forms.Label
        Me.L_title02 = New System.Windows.Forms.Label
        Me.L_title03 = New System.Windows.Forms.Label
        Me.L_title04 = New System.Windows.Forms.Label
        Me.L_title05 = New System.Windows.Forms.Label
        Me.L_title06 = New System.Windows.Forms.Label
        Me.L_title07 = New System.Windows.Forms.Label
        Me.L_title08 = New System.Windows.Forms.Label
        Me.L_title09 = New System.Windows.Forms.Label
        Me.L_title10 = New System.Windows.Forms.Label
        Me.L_scale01 = New System.Windows.Forms.Label
        Me.L_scale02 = New System.Windows.Forms.Label
        Me.L_scale03 = New System.Windows.Forms.Label
        Me.L_scale04 = New System.Windows.Forms.Label
        Me.L_scale05 = New System.Windows.Forms.Label
        Me.L_scale06 = New System.Windows.Forms.Label
        Me.L_scale07 = New System.Windows.Forms.Label
        Me.L_scale08 = New System.Windows.Forms.Label
        Me.L_scale09 = New System.Windows.Forms.Label
        Me.L_scale10 = New System.Windows.Forms.Label
        Me.L_main2 = New System.Windows.Forms.Label
        Me.B_move01 = New System.Windows.Forms.Button
        Me.B_move02 = New System.Windows.Forms.Button
        Me.B_move03 = New System.Windows.Forms.Button
        Me.B_move04 = New System.Windows.Forms.Button
        Me.B_move05 = New System.Windows.Forms.Button
        Me.B_move06 = New System.Windows.Forms.Button
        Me.B_move07 = New System.Windows.Forms.Button
        Me.B_move08 = New System.Windows.Forms.Button
        Me.B_move09 = New System.Windows.Forms.Button
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'B_num0
        '
        Me.B_num0.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B_num0.Location = New System.Drawing.Point(593, 146)
        Me.B_num0.Margin = New System.Windows.Forms.Padding(1)
        Me.B_num0.Name = "B_num0"
        Me.B_num0.Size = New System.Drawing.Size(35, 22)
        Me.B_num0.TabIndex = 0
        Me.B_num0.TabStop = False
        Me.B_num0.Text = "0"
        Me.B_num0.UseVisualStyleBackColor = False
        '
        'B_back
        '
        Me.B_back.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.B_back.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B_back.Location = New System.Drawing.Point(709, 123)
        Me.B_back.Margin = New System.Windows.Forms.Padding(1)
        Me.B_back.Name = "B_back"
        Me.B_back.Size = New System.Drawing.Size(51, 22)
        Me.B_back.TabIndex = 0
        Me.B_back.TabStop = False
        Me.B_back.Text = "BACK"
        Me.B_back.UseVisualStyleBackColor = False
        '
        'B_hex
        '
        Me.B_hex.BackColor = System.Drawing.Color.Chocolate
        Me.B_hex.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B_hex.Location = New System.Drawing.Point(555, 52)
        Me.B_hex.Margin = New System.Windows.Forms.Padding(1)
        Me.B_hex.Name = "B_hex"
        Me.B_hex.Size = New System.Drawing.Size(35, 22)
        Me.B_hex.TabIndex = 0
        Me.B_hex.TabStop = False
        Me.B_hex.Text = "HEX"
        Me.B_hex.UseVisualStyleBackColor = False
        '
        'B_num1
        '
        Me.B_num1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B_num1.Location = New System.Drawing.Point(593, 123)
        Me.B_num1.Margin = New System.Windows.Forms.Padding(1)
        Me.B_num1.Name = "B_num1"
        Me.B_num1.Size = New System.Drawing.Size(35, 22)
        Me.B_num1.TabIndex = 0
        Me.B_num1.TabStop = False
        Me.B_num1.Text = "1"
        Me.B_num1.UseVisualStyleBackColor = False
        '
        'B_num2
        '
        Me.B_num2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B_num2.Location = New System.Drawing.Point(631, 123)
        Me.B_num2.Margin = New System.Windows.Forms.Padding(1)
        Me.B_num2.Name = "B_num2"
        Me.B_num2.Size = New System.Drawing.Size(35, 22)
        Me.B_num2.TabIndex = 0
        Me.B_num2.TabStop = False
        Me.B_num2.Text = "2"
        Me.B_num2.UseVisualStyleBackColor = False
        '
        'B_num3
        '
        Me.B_num3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B_num3.Location = New System.Drawing.Point(669, 123)
        Me.B_num3.Margin = New System.Windows.Forms.Padding(1)
        Me.B_num3.Name = "B_num3"
        Me.B_num3.Size = New System.Drawing.Size(35, 22)
        Me.B_num3.TabIndex = 0
        Me.B_num3.TabStop = False
        Me.B_num3.Text = "3"
        Me.B_num3.UseVisualStyleBackColor = False
        '
        'B_num4
        '
        Me.B_num4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B_num4.Location = New System.Drawing.Point(593, 100)
        Me.B_num4.Margin = New System.Windows.Forms.Padding(1)
        Me.B_num4.Name = "B_num4"
        Me.B_num4.Size = New System.Drawing.Size(35, 22)
        Me.B_num4.TabIndex = 0
        Me.B_num4.TabStop = False
        Me.B_num4.Text = "4"
        Me.B_num4.UseVisualStyleBackColor = False
        '
        'B_num5
        '
        Me.B_num5.BackColor = System.Drawing.SystemColors.Control
        Me.B_num5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B_num5.Location = New System.Drawing.Point(631, 100)
        Me.B_num5.Margin = New System.Windows.Forms.Padding(1)
        Me.B_num5.Name = "B_num5"
        Me.B_num5.Size = New System.Drawing.Size(35, 22)
        Me.B_num5.TabIndex = 0
        Me.B_num5.TabStop = False
        Me.B_num5.Text = "5"
        Me.B_num5.UseVisualStyleBackColor = False
        '
        'B_num6
        '
        Me.B_num6.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B_num6.Location = New System.Drawing.Point(669, 100)
        Me.B_num6.Margin = New System.Windows.Forms.Padding(1)
        Me.B_num6.Name = "B_num6"
        Me.B_num6.Size = New System.Drawing.Size(35, 22)
        Me.B_num6.TabIndex = 0
        Me.B_num6.TabStop = False
        Me.B_num6.Text = "6"
        Me.B_num6.UseVisualStyleBackColor = False
        '
        'B_num7
        '
        Me.B_num7.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B_num7.Location = New System.Drawing.Point(593, 77)
        Me.B_num7.Margin = New System.Windows.Forms.Padding(1)
        Me.B_num7.Name = "B_num7"
        Me.B_num7.Size = New System.Drawing.Size(35, 22)
        Me.B_num7.TabIndex = 0
        Me.B_num7.TabStop = False
        Me.B_num7.Text = "7"
        Me.B_num7.UseVisualStyleBackColor = False
        '
        'B_num8
        '
        Me.B_num8.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B_num8.Location = New System.Drawing.Point(631, 77)
        Me.B_num8.Margin = New System.Windows.Forms.Padding(1)
        Me.B_num8.Name = "B_num8"
        Me.B_num8.Size = New System.Drawing.Size(35, 22)
        Me.B_num8.TabIndex = 0
        Me.B_num8.TabStop = False
        Me.B_num8.Text = "8"
        Me.B_num8.UseVisualStyleBackColor = False
        '
        'B_num9
        '
        Me.B_num9.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B_num9.Location = New System.Drawing.Point(669, 77)
        Me.B_num9.Margin = New System.Windows.Forms.Padding(1)
        Me.B_num9.Name = "B_num9"
        Me.B_num9.Size = New System.Drawing.Size(35, 22)
        Me.B_num9.TabIndex = 0
        Me.B_num9.TabStop = False
        Me.B_num9.Text = "9"
        Me.B_num9.UseVisualStyleBackColor = False
        '
        'B_numA
        '
        Me.B_numA.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.B_numA.Enabled = False
        Me.B_numA.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B_numA.Location = New System.Drawing.Point(555, 77)
        Me.B_numA.Margin = New System.Windows.Forms.Padding(1)
        Me.B_numA.Name = "B_numA"
        Me.B_numA.Size = New System.Drawing.Size(35, 22)
        Me.B_numA.TabIndex = 0
        Me.B_numA.TabStop = False
        Me.B_numA.Text = "A"
        Me.B_numA.UseVisualStyleBackColor = False
        '
        'B_numB
        '
        Me.B_numB.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.B_numB.Enabled = False
        Me.B_numB.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B_numB.Location = New System.Drawing.Point(555, 100)
        Me.B_numB.Margin = New System.Windows.Forms.Padding(1)
        Me.B_numB.Name = "B_numB"
        Me.B_numB.Size = New System.Drawing.Size(35, 22)
        Me.B_numB.TabIndex = 0
        Me.B_numB.TabStop = False
        Me.B_numB.Text = "B"
        Me.B_numB.UseVisualStyleBackColor = False
        '
        'B_numC
        '
        Me.B_numC.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.B_numC.Enabled = False
        Me.B_numC.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B_numC.Location = New System.Drawing.Point(555, 123)
        Me.B_numC.Margin = New System.Windows.Forms.Padding(1)
        Me.B_numC.Name = "B_numC"
        Me.B_numC.Size = New System.Drawing.Size(35, 22)
        Me.B_numC.TabIndex = 0
        Me.B_numC.TabStop = False
        Me.B_numC.Text = "C"
        Me.B_numC.UseVisualStyleBackColor = False
        '
        'B_numD
        '
        Me.B_numD.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.B_numD.Enabled = False
        Me.B_numD.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B_numD.Location = New System.Drawing.Point(555, 146)
        Me.B_numD.Margin = New System.Windows.Forms.Padding(1)
        Me.B_numD.Name = "B_numD"
        Me.B_numD.Size = New System.Drawing.Size(35, 22)
        Me.B_numD.TabIndex = 0
        Me.B_numD.TabStop = False
        Me.B_numD.Text = "D"
        Me.B_numD.UseVisualStyleBackColor = False
        '
        'B_numE
        '
        Me.B_numE.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.B_numE.Enabled = False
        Me.B_numE.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B_numE.Location = New System.Drawing.Point(555, 169)
        Me.B_numE.Margin = New System.Windows.Forms.Padding(1)
        Me.B_numE.Name = "B_numE"
        Me.B_numE.Size = New System.Drawing.Size(35, 22)
        Me.B_numE.TabIndex = 0
        Me.B_numE.TabStop = False
        Me.B_numE.Text = "E"
        Me.B_numE.UseVisualStyleBackColor = False
        '
        'B_numF
        '
        Me.B_numF.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.B_numF.Enabled = False
        Me.B_numF.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B_numF.Location = New System.Drawing.Point(555, 192)
        Me.B_numF.Margin = New System.Windows.Forms.Padding(1)
        Me.B_numF.Name = "B_numF"
        Me.B_numF.Size = New System.Drawing.Size(35, 22)
        Me.B_numF.TabIndex = 0
        Me.B_numF.TabStop = False
        Me.B_numF.Text = "F"
        Me.B_numF.UseVisualStyleBackColor = False
        '
        'B_ce
        '
        Me.B_ce.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.B_ce.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B_ce.Location = New System.Drawing.Point(709, 100)
        Me.B_ce.Margin = New System.Windows.Forms.Padding(1)
        Me.B_ce.Name = "B_ce"
        Me.B_ce.Size = New System.Drawing.Size(51, 22)
        Me.B_ce.TabIndex = 0
        Me.B_ce.TabStop = False
        Me.B_ce.Text = "CE"
        Me.B_ce.UseVisualStyleBackColor = False
        '
        'B_ca
        '
        Me.B_ca.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.B_ca.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B_ca.Location = New System.Drawing.Point(709, 77)
        Me.B_ca.Margin = New System.Windows.Forms.Padding(1)
        Me.B_ca.Name = "B_ca"
        Me.B_ca.Size = New System.Drawing.Size(51, 22)
        Me.B_ca.TabIndex = 0
        Me.B_ca.TabStop = False
        Me.B_ca.Text = "CA"
        Me.B_ca.UseVisualStyleBackColor = False
        '
        'B_period
        '
        Me.B_period.BackColor = System.Drawing.SystemColors.Control
        Me.B_period.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B_period.Location = New System.Drawing.Point(593, 169)
        Me.B_period.Margin = New System.Windows.Forms.Padding(1)
        Me.B_period.Name = "B_period"
        Me.B_period.Size = New System.Drawing.Size(35, 22)
        Me.B_period.TabIndex = 0
        Me.B_period.TabStop = False
        Me.B_period.Text = "."
        Me.B_period.UseVisualStyleBackColor = False
        '
        'B_add
        '
        Me.B_add.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.B_add.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B_add.Location = New System.Drawing.Point(631, 146)
        Me.B_add.Margin = New System.Windows.Forms.Padding(1)
        Me.B_add.Name = "B_add"
        Me.B_add.Size = New System.Drawing.Size(35, 22)
        Me.B_add.TabIndex = 0
        Me.B_add.TabStop = False
        Me.B_add.Text = "＋"
        Me.B_add.UseVisualStyleBackColor = False
        '
        'B_equale
        '
        Me.B_equale.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.B_equale.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B_equale.Location = New System.Drawing.Point(669, 169)
        Me.B_equale.Margin = New System.Windows.Forms.Padding(1)
        Me.B_equale.Name = "B_equale"
        Me.B_equale.Size = New System.Drawing.Size(35, 45)
        Me.B_equale.TabIndex = 0
        Me.B_equale.TabStop = False
        Me.B_equale.Text = "＝"
        Me.B_equale.UseVisualStyleBackColor = False
        '
        'B_dec
        '
        Me.B_dec.BackColor = System.Drawing.Color.Lime
        Me.B_dec.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B_dec.Location = New System.Drawing.Point(593, 52)
        Me.B_dec.Margin = New System.Windows.Forms.Padding(1)
        Me.B_dec.Name = "B_dec"
        Me.B_dec.Size = New System.Drawing.Size(35, 22)
        Me.B_dec.TabIndex = 0
        Me.B_dec.TabStop = False
        Me.B_dec.Text = "DEC"
        Me.B_dec.UseVisualStyleBackColor = False
        '
        'B_oct
        '
        Me.B_oct.BackColor = System.Drawing.Color.Chocolate
        Me.B_oct.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B_oct.Location = New System.Drawing.Point(631, 52)
        Me.B_oct.Margin = New System.Windows.Forms.Padding(1)
        Me.B_oct.Name = "B_oct"
        Me.B_oct.Size = New System.Drawing.Size(35, 22)
        Me.B_oct.TabIndex = 0
        Me.B_oct.TabStop = False
        Me.B_oct.Text = "OCT"
        Me.B_oct.UseVisualStyleBackColor = False
        '
        'B_bin
        '
        Me.B_bin.BackColor = System.Drawing.Color.Chocolate
        Me.B_bin.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B_bin.Location = New System.Drawing.Point(669, 52)
        Me.B_bin.Margin = New System.Windows.Forms.Padding(1)
        Me.B_bin.Name = "B_bin"
        Me.B_bin.Size = New System.Drawing.Size(35, 22)
        Me.B_bin.TabIndex = 0
        Me.B_bin.TabStop = False
        Me.B_bin.Text = "BIN"
        Me.B_bin.UseVisualStyleBackColor = False
        '
        'B_divide
        '
        Me.B_divide.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.B_divide.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B_divide.Location = New System.Drawing.Point(631, 192)
        Me.B_divide.Margin = New System.Windows.Forms.Padding(1)
        Me.B_divide.Name = "B_divide"
        Me.B_divide.Size = New System.Drawing.Size(35, 22)
        Me.B_divide.TabIndex = 0
        Me.B_divide.TabStop = False
        Me.B_divide.Text = "÷"
        Me.B_divide.UseVisualStyleBackColor = False
        '
        'B_multiply
        '
        Me.B_multiply.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.B_multiply.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B_multiply.Location = New System.Drawing.Point(631, 169)
        Me.B_multiply.Margin = New System.Windows.Forms.Padding(1)
        Me.B_multiply.Name = "B_multiply"
        Me.B_multiply.Size = New System.Drawing.Size(35, 22)
        Me.B_multiply.TabIndex = 0
        Me.B_multiply.TabStop = False
        Me.B_multiply.Text = "×"
        Me.B_multiply.UseVisualStyleBackColor = False
        '
        'B_subtract
        '
        Me.B_subtract.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.B_subtract.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B_subtract.Location = New System.Drawing.Point(669, 146)
        Me.B_subtract.Margin = New System.Windows.Forms.Padding(1)
        Me.B_subtract.Name = "B_subtract"
        Me.B_subtract.Size = New System.Drawing.Size(35, 22)
        Me.B_subtract.TabIndex = 0
        Me.B_subtract.TabStop = False
        Me.B_subtract.Text = "－"
        Me.B_subtract.UseVisualStyleBackColor = False
        '
        'B_plusminus
        '
        Me.B_plusminus.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.B_plusminus.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B_plusminus.Location = New System.Drawing.Point(593, 192)
        Me.B_plusminus.Margin = New System.Windows.Forms.Padding(1)
        Me.B_plusminus.Name = "B_plusminus"
        Me.B_plusminus.Size = New System.Drawing.Size(35, 22)
        Me.B_plusminus.TabIndex = 0
        Me.B_plusminus.TabStop = False
        Me.B_plusminus.Text = "+/-"
        Me.B_plusminus.UseVisualStyleBackColor = False
        '
        'B_copy
        '
        Me.B_copy.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.B_copy.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B_copy.Location = New System.Drawing.Point(709, 192)
        Me.B_copy.Margin = New System.Windows.Forms.Padding(1)
        Me.B_copy.Name = "B_copy"
        Me.B_copy.Size = New System.Drawing.Size(51, 22)
        Me.B_copy.TabIndex = 0
        Me.B_copy.TabStop = False
        Me.B_copy.Text = "COPY"
        Me.B_copy.UseVisualStyleBackColor = False
        '
        'B_paste
        '
        Me.B_paste.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.B_paste.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B_paste.Location = New System.Drawing.Point(709, 169)
        Me.B_paste.Margin = New System.Windows.Forms.Padding(1)
        Me.B_paste.Name = "B_paste"
        Me.B_paste.Size = New System.Drawing.Size(51, 22)
        Me.B_paste.TabIndex = 0
        Me.B_paste.TabStop = False
        Me.B_paste.Text = "PASTE"
        Me.B_paste.UseVisualStyleBackColor = False
        '
        'B_copyhex
        '
        Me.B_copyhex.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.B_copyhex.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B_copyhex.Location = New System.Drawing.Point(725, 218)
        Me.B_copyhex.Margin = New System.Windows.Forms.Padding(1)
        Me.B_copyhex.Name = "B_copyhex"
        Me.B_copyhex.Size = New System.Drawing.Size(35, 22)
        Me.B_copyhex.TabIndex = 0
        Me.B_copyhex.TabStop = False
        Me.B_copyhex.Text = "HEX"
        Me.B_copyhex.UseVisualStyleBackColor = False
        '
        'B_copydec
        '
        Me.B_copydec.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.B_copydec.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B_copydec.Location = New System.Drawing.Point(725, 241)
        Me.B_copydec.Margin = New System.Windows.Forms.Padding(1)
        Me.B_copydec.Name = "B_copydec"
        Me.B_copydec.Size = New System.Drawing.Size(35, 22)
        Me.B_copydec.TabIndex = 0
        Me.B_copydec.TabStop = False
        Me.B_copydec.Text = "DEC"
        Me.B_copydec.UseVisualStyleBackColor = False
        '
        'B_copyoct
        '
        Me.B_copyoct.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.B_copyoct.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B_copyoct.Location = New System.Drawing.Point(725, 264)
        Me.B_copyoct.Margin = New System.Windows.Forms.Padding(1)
        Me.B_copyoct.Name = "B_copyoct"
        Me.B_copyoct.Size = New System.Drawing.Size(35, 22)
        Me.B_copyoct.TabIndex = 0
        Me.B_copyoct.TabStop = False
        Me.B_copyoct.Text = "OCT"
        Me.B_copyoct.UseVisualStyleBackColor = False
        '
        'B_copybin
        '
        Me.B_copybin.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.B_copybin.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B_copybin.Location = New System.Drawing.Point(725, 287)
        Me.B_copybin.Margin = New System.Windows.Forms.Padding(1)
        Me.B_copybin.Name = "B_copybin"
        Me.B_copybin.Size = New System.Drawing.Size(35, 22)
        Me.B_copybin.TabIndex = 0
        Me.B_copybin.TabStop = False
        Me.B_copybin.Text = "BIN"
        Me.B_copybin.UseVisualStyleBackColor = False
        '
        'B_copy01
        '
        Me.B_copy01.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.B_copy01.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B_copy01.Location = New System.Drawing.Point(514, 54)
        Me.B_copy01.Margin = New System.Windows.Forms.Padding(1)
        Me.B_copy01.Name = "B_copy01"
        Me.B_copy01.Size = New System.Drawing.Size(35, 22)
        Me.B_copy01.TabIndex = 0
        Me.B_copy01.TabStop = False
        Me.B_copy01.Text = "GET"
        Me.B_copy01.UseVisualStyleBackColor = False
        '
        'B_copy02
        '
        Me.B_copy02.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.B_copy02.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B_copy02.Location = New System.Drawing.Point(514, 77)
        Me.B_copy02.Margin = New System.Windows.Forms.Padding(1)
        Me.B_copy02.Name = "B_copy02"
        Me.B_copy02.Size = New System.Drawing.Size(35, 22)
        Me.B_copy02.TabIndex = 0
        Me.B_copy02.TabStop = False
        Me.B_copy02.Text = "GET"
        Me.B_copy02.UseVisualStyleBackColor = False
        '
        'B_copy03
        '
        Me.B_copy03.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.B_copy03.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B_copy03.Location = New System.Drawing.Point(514, 100)
        Me.B_copy03.Margin = New System.Windows.Forms.Padding(1)
        Me.B_copy03.Name = "B_copy03"
        Me.B_copy03.Size = New System.Drawing.Size(35, 22)
        Me.B_copy03.TabIndex = 0
        Me.B_copy03.TabStop = False
        Me.B_copy03.Text = "GET"
        Me.B_copy03.UseVisualStyleBackColor = False
        '
        'B_copy04
        '
        Me.B_copy04.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.B_copy04.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B_copy04.Location = New System.Drawing.Point(514, 123)
        Me.B_copy04.Margin = New System.Windows.Forms.Padding(1)
        Me.B_copy04.Name = "B_copy04"
        Me.B_copy04.Size = New System.Drawing.Size(35, 22)
        Me.B_copy04.TabIndex = 0
        Me.B_copy04.TabStop = False
        Me.B_copy04.Text = "GET"
        Me.B_copy04.UseVisualStyleBackColor = False
        '
        'B_copy05
        '
        Me.B_copy05.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.B_copy05.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B_copy05.Location = New System.Drawing.Point(514, 146)
        Me.B_copy05.Margin = New System.Windows.Forms.Padding(1)
        Me.B_copy05.Name = "B_copy05"
        Me.B_copy05.Size = New System.Drawing.Size(35, 22)
        Me.B_copy05.TabIndex = 0
        Me.B_copy05.TabStop = False
        Me.B_copy05.Text = "GET"
        Me.B_copy05.UseVisualStyleBackColor = False
        '
        'B_copy06
        '
        Me.B_copy06.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.B_copy06.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B_copy06.Location = New System.Drawing.Point(514, 169)
        Me.B_copy06.Margin = New System.Windows.Forms.Padding(1)
        Me.B_copy06.Name = "B_copy06"
        Me.B_copy06.Size = New System.Drawing.Size(35, 22)
        Me.B_copy06.TabIndex = 0
        Me.B_copy06.TabStop = False
        Me.B_copy06.Text = "GET"
        Me.B_copy06.UseVisualStyleBackColor = False
        '
        'B_copy07
        '
        Me.B_copy07.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.B_copy07.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B_copy07.Location = New System.Drawing.Point(514, 192)
        Me.B_copy07.Margin = New System.Windows.Forms.Padding(1)
        Me.B_copy07.Name = "B_copy07"
        Me.B_copy07.Size = New System.Drawing.Size(35, 22)
        Me.B_copy07.TabIndex = 0
        Me.B_copy07.TabStop = False
        Me.B_copy07.Text = "GET"
        Me.B_copy07.UseVisualStyleBackColor = False
        '
        'B_copy08
        '
        Me.B_copy08.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.B_copy08.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B_copy08.Location = New System.Drawing.Point(514, 215)
        Me.B_copy08.Margin = New System.Windows.Forms.Padding(1)
        Me.B_copy08.Name = "B_copy08"
        Me.B_copy08.Size = New System.Drawing.Size(35, 22)
        Me.B_copy08.TabIndex = 0
        Me.B_copy08.TabStop = False
        Me.B_copy08.Text = "GET"
        Me.B_copy08.UseVisualStyleBackColor = False
        '
        'B_copy09
        '
        Me.B_copy09.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.B_copy09.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B_copy09.Location = New System.Drawing.Point(514, 238)
        Me.B_copy09.Margin = New System.Windows.Forms.Padding(1)
        Me.B_copy09.Name = "B_copy09"
        Me.B_copy09.Size = New System.Drawing.Size(35, 22)
        Me.B_copy09.TabIndex = 0
        Me.B_copy09.TabStop = False
        Me.B_copy09.Text = "GET"
        Me.B_copy09.UseVisualStyleBackColor = False
        '
        'B_copy10
        '
        Me.B_copy10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.B_copy10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B_copy10.Location = New System.Drawing.Point(514, 261)
        Me.B_copy10.Margin = New System.Windows.Forms.Padding(1)
        Me.B_copy10.Name = "B_copy10"
        Me.B_copy10.Size = New System.Drawing.Size(35, 22)
        Me.B_copy10.TabIndex = 0
        Me.B_copy10.TabStop = False
        Me.B_copy10.Text = "GET"
        Me.B_copy10.UseVisualStyleBackColor = False
        '
        'B_paste01
        '
        Me.B_paste01.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.B_paste01.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B_paste01.Location = New System.Drawing.Point(236, 54)
        Me.B_paste01.Margin = New System.Windows.Forms.Padding(1)
        Me.B_paste01.Name = "B_paste01"
        Me.B_paste01.Size = New System.Drawing.Size(35, 22)
        Me.B_paste01.TabIndex = 0
        Me.B_paste01.TabStop = False
        Me.B_paste01.Text = "SET"
        Me.B_paste01.UseVisualStyleBackColor = False
        '
        'B_paste02
        '
        Me.B_paste02.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.B_paste02.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B_paste02.Location = New System.Drawing.Point(236, 77)
        Me.B_paste02.Margin = New System.Windows.Forms.Padding(1)
        Me.B_paste02.Name = "B_paste02"
        Me.B_paste02.Size = New System.Drawing.Size(35, 22)
        Me.B_paste02.TabIndex = 0
        Me.B_paste02.TabStop = False
        Me.B_paste02.Text = "SET"
        Me.B_paste02.UseVisualStyleBackColor = False
        '
        'B_paste03
        '
        Me.B_paste03.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.B_paste03.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B_paste03.Location = New System.Drawing.Point(236, 100)
        Me.B_paste03.Margin = New System.Windows.Forms.Padding(1)
        Me.B_paste03.Name = "B_paste03"
        Me.B_paste03.Size = New System.Drawing.Size(35, 22)
        Me.B_paste03.TabIndex = 0
        Me.B_paste03.TabStop = False
        Me.B_paste03.Text = "SET"
        Me.B_paste03.UseVisualStyleBackColor = False
        '
        'B_paste04
        '
        Me.B_paste04.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.B_paste04.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B_paste04.Location = New System.Drawing.Point(236, 123)
        Me.B_paste04.Margin = New System.Windows.Forms.Padding(1)
        Me.B_paste04.Name = "B_paste04"
        Me.B_paste04.Size = New System.Drawing.Size(35, 22)
        Me.B_paste04.TabIndex = 0
        Me.B_paste04.TabStop = False
        Me.B_paste04.Text = "SET"
        Me.B_paste04.UseVisualStyleBackColor = False
        '
        'B_paste05
        '
        Me.B_paste05.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.B_paste05.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B_paste05.Location = New System.Drawing.Point(236, 146)
        Me.B_paste05.Margin = New System.Windows.Forms.Padding(1)
        Me.B_paste05.Name = "B_paste05"
        Me.B_paste05.Size = New System.Drawing.Size(35, 22)
        Me.B_paste05.TabIndex = 0
        Me.B_paste05.TabStop = False
        Me.B_paste05.Text = "SET"
        Me.B_paste05.UseVisualStyleBackColor = False
        '
        'B_paste06
        '
        Me.B_paste06.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.B_paste06.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B_paste06.Location = New System.Drawing.Point(236, 169)
        Me.B_paste06.Margin = New System.Windows.Forms.Padding(1)
        Me.B_paste06.Name = "B_paste06"
        Me.B_paste06.Size = New System.Drawing.Size(35, 22)
        Me.B_paste06.TabIndex = 0
        Me.B_paste06.TabStop = False
        Me.B_paste06.Text = "SET"
        Me.B_paste06.UseVisualStyleBackColor = False
        '
        'B_paste07
        '
        Me.B_paste07.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.B_paste07.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B_paste07.Location = New System.Drawing.Point(236, 192)
        Me.B_paste07.Margin = New System.Windows.Forms.Padding(1)
        Me.B_paste07.Name = "B_paste07"
        Me.B_paste07.Size = New System.Drawing.Size(35, 22)
        Me.B_paste07.TabIndex = 0
        Me.B_paste07.TabStop = False
        Me.B_paste07.Text = "SET"
        Me.B_paste07.UseVisualStyleBackColor = False
        '
        'B_paste08
        '
        Me.B_paste08.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.B_paste08.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B_paste08.Location = New System.Drawing.Point(236, 215)
        Me.B_paste08.Margin = New System.Windows.Forms.Padding(1)
        Me.B_paste08.Name = "B_paste08"
        Me.B_paste08.Size = New System.Drawing.Size(35, 22)
        Me.B_paste08.TabIndex = 0
        Me.B_paste08.TabStop = False
        Me.B_paste08.Text = "SET"
        Me.B_paste08.UseVisualStyleBackColor = False
        '
        'B_paste09
        '
        Me.B_paste09.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.B_paste09.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B_paste09.Location = New System.Drawing.Point(236, 238)
        Me.B_paste09.Margin = New System.Windows.Forms.Padding(1)
        Me.B_paste09.Name = "B_paste09"
        Me.B_paste09.Size = New System.Drawing.Size(35, 22)
        Me.B_paste09.TabIndex = 0
        Me.B_paste09.TabStop = False
        Me.B_paste09.Text = "SET"
        Me.B_paste09.UseVisualStyleBackColor = False
        '
        'B_paste10
        '
        Me.B_paste10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.B_paste10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B_paste10.Location = New System.Drawing.Point(236, 261)
        Me.B_paste10.Margin = New System.Windows.Forms.Padding(1)
        Me.B_paste10.Name = "B_paste10"
        Me.B_paste10.Size = New System.Drawing.Size(35, 22)
        Me.B_paste10.TabIndex = 0
        Me.B_paste10.TabStop = False
        Me.B_paste10.Text = "SET"
        Me.B_paste10.UseVisualStyleBackColor = False
        '
        'B_load
        '
        Me.B_load.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.B_load.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B_load.Location = New System.Drawing.Point(144, 287)
        Me.B_load.Margin = New System.Windows.Forms.Padding(1)
        Me.B_load.Name = "B_load"
        Me.B_load.Size = New System.Drawing.Size(45, 22)
        Me.B_load.TabIndex = 0
        Me.B_load.TabStop = False
        Me.B_load.Text = "Load"
        Me.B_load.UseVisualStyleBackColor = False
        '
        'B_save
        '
        Me.B_save.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.B_save.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B_save.Location = New System.Drawing.Point(191, 287)
        Me.B_save.Margin = New System.Windows.Forms.Padding(1)
        Me.B_save.Name = "B_save"
        Me.B_save.Size = New System.Drawing.Size(45, 22)
        Me.B_save.TabIndex = 0
        Me.B_save.TabStop = False
        Me.B_save.Text = "Save"
        Me.B_save.UseVisualStyleBackColor = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.AutoSize = False
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.Menu
        Me.MenuStrip1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ファイルToolStripMenuItem, Me.編集EToolStripMenuItem, Me.設定ToolStripMenuItem, Me.ヘルプToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(2)
        Me.MenuStrip1.Size = New System.Drawing.Size(764, 22)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ファイルToolStripMenuItem
        '
        Me.ファイルToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.読み込みToolStripMenuItem, Me.保存ToolStripMenuItem, Me.終了ToolStripMenuItem})
        Me.ファイルToolStripMenuItem.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ファイルToolStripMenuItem.Name = "ファイルToolStripMenuItem"
        Me.ファイルToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F), System.Windows.Forms.Keys)
        Me.ファイルToolStripMenuItem.Size = New System.Drawing.Size(65, 18)
        Me.ファイルToolStripMenuItem.Text = "ファイル"
        '
        '読み込みToolStripMenuItem
        '
        Me.読み込みToolStripMenuItem.Name = "読み込みToolStripMenuItem"
        Me.読み込みToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.読み込みToolStripMenuItem.Text = "読み込み"
        '
        '保存ToolStripMenuItem
        '
        Me.保存ToolStripMenuItem.Name = "保存ToolStripMenuItem"
        Me.保存ToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.保存ToolStripMenuItem.Text = "保存"
        '
        '終了ToolStripMenuItem
        '
        Me.終了ToolStripMenuItem.Name = "終了ToolStripMenuItem"
        Me.終了ToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.終了ToolStripMenuItem.Text = "終了"
        '
        '編集EToolStripMenuItem
        '
        Me.編集EToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.コピーToolStripMenuItem, Me.貼り付けToolStripMenuItem, Me.メモリ初期化ToolStripMenuItem})
        Me.編集EToolStripMenuItem.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.編集EToolStripMenuItem.Name = "編集EToolStripMenuItem"
        Me.編集EToolStripMenuItem.Size = New System.Drawing.Size(41, 18)
        Me.編集EToolStripMenuItem.Text = "編集"
        '
        'コピーToolStripMenuItem
        '
        Me.コピーToolStripMenuItem.Name = "コピーToolStripMenuItem"
        Me.コピーToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.コピーToolStripMenuItem.Text = "コピー"
        '
        '貼り付けToolStripMenuItem
        '
        Me.貼り付けToolStripMenuItem.Name = "貼り付けToolStripMenuItem"
        Me.貼り付けToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.貼り付けToolStripMenuItem.Text = "貼り付け"
        '
        'メモリ初期化ToolStripMenuItem
        '
        Me.メモリ初期化ToolStripMenuItem.Name = "メモリ初期化ToolStripMenuItem"
        Me.メモリ初期化ToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.メモリ初期化ToolStripMenuItem.Text = "メモリ初期化"
        '
        '設定ToolStripMenuItem
        '
        Me.設定ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.カスタマイズToolStripMenuItem})
        Me.設定ToolStripMenuItem.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.設定ToolStripMenuItem.Name = "設定ToolStripMenuItem"
        Me.設定ToolStripMenuItem.Size = New System.Drawing.Size(41, 18)
        Me.設定ToolStripMenuItem.Text = "設定"
        '
        'カスタマイズToolStripMenuItem
        '
        Me.カスタマイズToolStripMenuItem.Name = "カスタマイズToolStripMenuItem"
        Me.カスタマイズToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.カスタマイズToolStripMenuItem.Text = "カスタマイズ"
        '
        'ヘルプToolStripMenuItem
        '
        Me.ヘルプToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.バージョン情報ToolStripMenuItem, Me.ヘルプToolStripMenuItem1})
        Me.ヘルプToolStripMenuItem.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ヘルプToolStripMenuItem.Name = "ヘルプToolStripMenuItem"
        Me.ヘルプToolStripMenuItem.Size = New System.Drawing.Size(53, 18)
        Me.ヘルプToolStripMenuItem.Text = "ヘルプ"
        '
        'バージョン情報ToolStripMenuItem
        '
        Me.バージョン情報ToolStripMenuItem.Name = "バージョン情報ToolStripMenuItem"
        Me.バージョン情報ToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.バージョン情報ToolStripMenuItem.Text = "バージョン情報"
        '
        'ヘルプToolStripMenuItem1
        '
        Me.ヘルプToolStripMenuItem1.Name = "ヘルプToolStripMenuItem1"
        Me.ヘルプToolStripMenuItem1.Size = New System.Drawing.Size(154, 22)
        Me.ヘルプToolStripMenuItem1.Text = "ヘルプ"
        '
        'B_delete01
        '
        Me.B_delete01.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.B_delete01.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B_delete01.Location = New System.Drawing.Point(22, 54)
        Me.B_delete01.Margin = New System.Windows.Forms.Padding(1)
        Me.B_delete01.Name = "B_delete01"
        Me.B_delete01.Size = New System.Drawing.Size(35, 22)
        Me.B_delete01.TabIndex = 0
        Me.B_delete01.TabStop = False
        Me.B_delete01.Text = "DEL"
        Me.B_delete01.UseVisualStyleBackColor = False
        '
        'B_delete03
        '
        Me.B_delete03.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.B_delete03.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B_delete03.Location = New System.Drawing.Point(22, 100)
        Me.B_delete03.Margin = New System.Windows.Forms.Padding(1)
        Me.B_delete03.Name = "B_delete03"
        Me.B_delete03.Size = New System.Drawing.Size(35, 22)
        Me.B_delete03.TabIndex = 0
        Me.B_delete03.TabStop = False
        Me.B_delete03.Text = "DEL"
        Me.B_delete03.UseVisualStyleBackColor = False
        '
        'B_delete02
        '
        Me.B_delete02.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.B_delete02.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B_delete02.Location = New System.Drawing.Point(22, 77)
        Me.B_delete02.Margin = New System.Windows.Forms.Padding(1)
        Me.B_delete02.Name = "B_delete02"
        Me.B_delete02.Size = New System.Drawing.Size(35, 22)
        Me.B_delete02.TabIndex = 0
        Me.B_delete02.TabStop = False
        Me.B_delete02.Text = "DEL"
        Me.B_delete02.UseVisualStyleBackColor = False
        '
        'B_delete04
        '
        Me.B_delete04.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.B_delete04.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B_delete04.Location = New System.Drawing.Point(22, 123)
        Me.B_delete04.Margin = New System.Windows.Forms.Padding(1)
        Me.B_delete04.Name = "B_delete04"
        Me.B_delete04.Size = New System.Drawing.Size(35, 22)
        Me.B_delete04.TabIndex = 0
        Me.B_delete04.TabStop = False
        Me.B_delete04.Text = "DEL"
        Me.B_delete04.UseVisualStyleBackColor = False
        '
        'B_delete05
        '
        Me.B_delete05.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.B_delete05.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B_delete05.Location = New System.Drawing.Point(22, 146)
        Me.B_delete05.Margin = New System.Windows.Forms.Padding(1)
        Me.B_delete05.Name = "B_delete05"
        Me.B_delete05.Size = New System.Drawing.Size(35, 22)
        Me.B_delete05.TabIndex = 0
        Me.B_delete05.TabStop = False
        Me.B_delete05.Text = "DEL"
        Me.B_delete05.UseVisualStyleBackColor = False
        '
        'B_delete06
        '
        Me.B_delete06.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.B_delete06.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B_delete06.Location = New System.Drawing.Point(22, 169)
        Me.B_delete06.Margin = New System.Windows.Forms.Padding(1)
        Me.B_delete06.Name = "B_delete06"
        Me.B_delete06.Size = New System.Drawing.Size(35, 22)
        Me.B_delete06.TabIndex = 0
        Me.B_delete06.TabStop = False
        Me.B_delete06.Text = "DEL"
        Me.B_delete06.UseVisualStyleBackColor = False
        '
        'B_delete07
        '
        Me.B_delete07.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.B_delete07.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B_delete07.Location = New System.Drawing.Point(22, 192)
        Me.B_delete07.Margin = New System.Windows.Forms.Padding(1)
        Me.B_delete07.Name = "B_delete07"
        Me.B_delete07.Size = New System.Drawing.Size(35, 22)
        Me.B_delete07.TabIndex = 0
        Me.B_delete07.TabStop = False
        Me.B_delete07.Text = "DEL"
        Me.B_delete07.UseVisualStyleBackColor = False
        '
        'B_delete08
        '
        Me.B_delete08.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.B_delete08.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B_delete08.Location = New System.Drawing.Point(22, 215)
        Me.B_delete08.Margin = New System.Windows.Forms.Padding(1)
        Me.B_delete08.Name = "B_delete08"
        Me.B_delete08.Size = New System.Drawing.Size(35, 22)
        Me.B_delete08.TabIndex = 0
        Me.B_delete08.TabStop = False
        Me.B_delete08.Text = "DEL"
        Me.B_delete08.UseVisualStyleBackColor = False
        '
        'B_delete09
        '
        Me.B_delete09.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.B_delete09.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B_delete09.Location = New System.Drawing.Point(22, 238)
        Me.B_delete09.Margin = New System.Windows.Forms.Padding(1)
        Me.B_delete09.Name = "B_delete09"
        Me.B_delete09.Size = New System.Drawing.Size(35, 22)
        Me.B_delete09.TabIndex = 0
        Me.B_delete09.TabStop = False
        Me.B_delete09.Text = "DEL"
        Me.B_delete09.UseVisualStyleBackColor = False
        '
        'B_delete10
        '
        Me.B_delete10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.B_delete10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B_delete10.Location = New System.Drawing.Point(22, 261)
        Me.B_delete10.Margin = New System.Windows.Forms.Padding(1)
        Me.B_delete10.Name = "B_delete10"
        Me.B_delete10.Size = New System.Drawing.Size(35, 22)
        Me.B_delete10.TabIndex = 0
        Me.B_delete10.TabStop = False
        Me.B_delete10.Text = "DEL"
        Me.B_delete10.UseVisualStyleBackColor = False
        '
        'B_alldelete
        '
        Me.B_alldelete.BackColor = System.Drawing.Color.Red
        Me.B_alldelete.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B_alldelete.ForeColor = System.Drawing.Color.White
        Me.B_alldelete.Location = New System.Drawing.Point(2, 287)
        Me.B_alldelete.Margin = New System.Windows.Forms.Padding(1)
        Me.B_alldelete.Name = "B_alldelete"
        Me.B_alldelete.Size = New System.Drawing.Size(87, 22)
        Me.B_alldelete.TabIndex = 0
        Me.B_alldelete.TabStop = False
        Me.B_alldelete.Text = "All Delete"
        Me.B_alldelete.UseVisualStyleBackColor = False
        '
        'L_main
        '
        Me.L_main.BackColor = System.Drawing.Color.White
        Me.L_main.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_main.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.L_main.ForeColor = System.Drawing.Color.Black
        Me.L_main.Location = New System.Drawing.Point(2, 25)
        Me.L_main.Name = "L_main"
        Me.L_main.Size = New System.Drawing.Size(702, 25)
        Me.L_main.TabIndex = 2
        Me.L_main.Text = "0."
        Me.L_main.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_sign
        '
        Me.L_sign.BackColor = System.Drawing.Color.White
        Me.L_sign.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_sign.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.L_sign.ForeColor = System.Drawing.Color.Black
        Me.L_sign.Location = New System.Drawing.Point(709, 25)
        Me.L_sign.Name = "L_sign"
        Me.L_sign.Size = New System.Drawing.Size(51, 25)
        Me.L_sign.TabIndex = 2
        Me.L_sign.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_digit
        '
        Me.L_digit.BackColor = System.Drawing.Color.White
        Me.L_digit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_digit.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.L_digit.ForeColor = System.Drawing.Color.Black
        Me.L_digit.Location = New System.Drawing.Point(709, 52)
        Me.L_digit.Margin = New System.Windows.Forms.Padding(1)
        Me.L_digit.Name = "L_digit"
        Me.L_digit.Size = New System.Drawing.Size(51, 22)
        Me.L_digit.TabIndex = 2
        Me.L_digit.Text = "1.0"
        Me.L_digit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_bin
        '
        Me.L_bin.BackColor = System.Drawing.Color.White
        Me.L_bin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_bin.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.L_bin.ForeColor = System.Drawing.Color.Black
        Me.L_bin.Location = New System.Drawing.Point(272, 287)
        Me.L_bin.Margin = New System.Windows.Forms.Padding(1)
        Me.L_bin.Name = "L_bin"
        Me.L_bin.Size = New System.Drawing.Size(451, 22)
        Me.L_bin.TabIndex = 2
        Me.L_bin.Text = "0"
        Me.L_bin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_oct
        '
        Me.L_oct.BackColor = System.Drawing.Color.White
        Me.L_oct.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_oct.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.L_oct.ForeColor = System.Drawing.Color.Black
        Me.L_oct.Location = New System.Drawing.Point(555, 264)
        Me.L_oct.Margin = New System.Windows.Forms.Padding(1)
        Me.L_oct.Name = "L_oct"
        Me.L_oct.Size = New System.Drawing.Size(168, 22)
        Me.L_oct.TabIndex = 2
        Me.L_oct.Text = "0"
        Me.L_oct.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_dec
        '
        Me.L_dec.BackColor = System.Drawing.Color.White
        Me.L_dec.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_dec.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.L_dec.ForeColor = System.Drawing.Color.Black
        Me.L_dec.Location = New System.Drawing.Point(555, 241)
        Me.L_dec.Margin = New System.Windows.Forms.Padding(1)
        Me.L_dec.Name = "L_dec"
        Me.L_dec.Size = New System.Drawing.Size(168, 22)
        Me.L_dec.TabIndex = 2
        Me.L_dec.Text = "0"
        Me.L_dec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_hex
        '
        Me.L_hex.BackColor = System.Drawing.Color.White
        Me.L_hex.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_hex.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.L_hex.ForeColor = System.Drawing.Color.Black
        Me.L_hex.Location = New System.Drawing.Point(555, 218)
        Me.L_hex.Margin = New System.Windows.Forms.Padding(1)
        Me.L_hex.Name = "L_hex"
        Me.L_hex.Size = New System.Drawing.Size(168, 22)
        Me.L_hex.TabIndex = 2
        Me.L_hex.Text = "0"
        Me.L_hex.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_value01
        '
        Me.L_value01.BackColor = System.Drawing.Color.White
        Me.L_value01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_value01.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.L_value01.ForeColor = System.Drawing.Color.Black
        Me.L_value01.Location = New System.Drawing.Point(308, 54)
        Me.L_value01.Margin = New System.Windows.Forms.Padding(1)
        Me.L_value01.Name = "L_value01"
        Me.L_value01.Size = New System.Drawing.Size(205, 22)
        Me.L_value01.TabIndex = 2
        Me.L_value01.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_value02
        '
        Me.L_value02.BackColor = System.Drawing.Color.White
        Me.L_value02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_value02.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.L_value02.ForeColor = System.Drawing.Color.Black
        Me.L_value02.Location = New System.Drawing.Point(308, 77)
        Me.L_value02.Margin = New System.Windows.Forms.Padding(1)
        Me.L_value02.Name = "L_value02"
        Me.L_value02.Size = New System.Drawing.Size(205, 22)
        Me.L_value02.TabIndex = 2
        Me.L_value02.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_value03
        '
        Me.L_value03.BackColor = System.Drawing.Color.White
        Me.L_value03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_value03.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.L_value03.ForeColor = System.Drawing.Color.Black
        Me.L_value03.Location = New System.Drawing.Point(308, 100)
        Me.L_value03.Margin = New System.Windows.Forms.Padding(1)
        Me.L_value03.Name = "L_value03"
        Me.L_value03.Size = New System.Drawing.Size(205, 22)
        Me.L_value03.TabIndex = 2
        Me.L_value03.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_value04
        '
        Me.L_value04.BackColor = System.Drawing.Color.White
        Me.L_value04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_value04.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.L_value04.ForeColor = System.Drawing.Color.Black
        Me.L_value04.Location = New System.Drawing.Point(308, 123)
        Me.L_value04.Margin = New System.Windows.Forms.Padding(1)
        Me.L_value04.Name = "L_value04"
        Me.L_value04.Size = New System.Drawing.Size(205, 22)
        Me.L_value04.TabIndex = 2
        Me.L_value04.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_value05
        '
        Me.L_value05.BackColor = System.Drawing.Color.White
        Me.L_value05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_value05.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.L_value05.ForeColor = System.Drawing.Color.Black
        Me.L_value05.Location = New System.Drawing.Point(308, 146)
        Me.L_value05.Margin = New System.Windows.Forms.Padding(1)
        Me.L_value05.Name = "L_value05"
        Me.L_value05.Size = New System.Drawing.Size(205, 22)
        Me.L_value05.TabIndex = 2
        Me.L_value05.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_value06
        '
        Me.L_value06.BackColor = System.Drawing.Color.White
        Me.L_value06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_value06.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.L_value06.ForeColor = System.Drawing.Color.Black
        Me.L_value06.Location = New System.Drawing.Point(308, 169)
        Me.L_value06.Margin = New System.Windows.Forms.Padding(1)
        Me.L_value06.Name = "L_value06"
        Me.L_value06.Size = New System.Drawing.Size(205, 22)
        Me.L_value06.TabIndex = 2
        Me.L_value06.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_value07
        '
        Me.L_value07.BackColor = System.Drawing.Color.White
        Me.L_value07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_value07.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.L_value07.ForeColor = System.Drawing.Color.Black
        Me.L_value07.Location = New System.Drawing.Point(308, 192)
        Me.L_value07.Margin = New System.Windows.Forms.Padding(1)
        Me.L_value07.Name = "L_value07"
        Me.L_value07.Size = New System.Drawing.Size(205, 22)
        Me.L_value07.TabIndex = 2
        Me.L_value07.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_value08
        '
        Me.L_value08.BackColor = System.Drawing.Color.White
        Me.L_value08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_value08.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.L_value08.ForeColor = System.Drawing.Color.Black
        Me.L_value08.Location = New System.Drawing.Point(308, 215)
        Me.L_value08.Margin = New System.Windows.Forms.Padding(1)
        Me.L_value08.Name = "L_value08"
        Me.L_value08.Size = New System.Drawing.Size(205, 22)
        Me.L_value08.TabIndex = 2
        Me.L_value08.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_value09
        '
        Me.L_value09.BackColor = System.Drawing.Color.White
        Me.L_value09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_value09.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.L_value09.ForeColor = System.Drawing.Color.Black
        Me.L_value09.Location = New System.Drawing.Point(308, 238)
        Me.L_value09.Margin = New System.Windows.Forms.Padding(1)
        Me.L_value09.Name = "L_value09"
        Me.L_value09.Size = New System.Drawing.Size(205, 22)
        Me.L_value09.TabIndex = 2
        Me.L_value09.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_value10
        '
        Me.L_value10.BackColor = System.Drawing.Color.White
        Me.L_value10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_value10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.L_value10.ForeColor = System.Drawing.Color.Black
        Me.L_value10.Location = New System.Drawing.Point(308, 261)
        Me.L_value10.Margin = New System.Windows.Forms.Padding(1)
        Me.L_value10.Name = "L_value10"
        Me.L_value10.Size = New System.Drawing.Size(205, 22)
        Me.L_value10.TabIndex = 2
        Me.L_value10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_title01
        '
        Me.L_title01.BackColor = System.Drawing.Color.White
        Me.L_title01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_title01.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.L_title01.ForeColor = System.Drawing.Color.Black
        Me.L_title01.Location = New System.Drawing.Point(58, 54)
        Me.L_title01.Margin = New System.Windows.Forms.Padding(1)
        Me.L_title01.Name = "L_title01"
        Me.L_title01.Size = New System.Drawing.Size(177, 22)
        Me.L_title01.TabIndex = 2
        Me.L_title01.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L_title02
        '
        Me.L_title02.BackColor = System.Drawing.Color.White
        Me.L_title02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_title02.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.L_title02.ForeColor = System.Drawing.Color.Black
        Me.L_title02.Location = New System.Drawing.Point(58, 77)
        Me.L_title02.Margin = New System.Windows.Forms.Padding(1)
        Me.L_title02.Name = "L_title02"
        Me.L_title02.Size = New System.Drawing.Size(177, 22)
        Me.L_title02.TabIndex = 2
        Me.L_title02.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L_title03
        '
        Me.L_title03.BackColor = System.Drawing.Color.White
        Me.L_title03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_title03.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.L_title03.ForeColor = System.Drawing.Color.Black
        Me.L_title03.Location = New System.Drawing.Point(58, 100)
        Me.L_title03.Margin = New System.Windows.Forms.Padding(1)
        Me.L_title03.Name = "L_title03"
        Me.L_title03.Size = New System.Drawing.Size(177, 22)
        Me.L_title03.TabIndex = 2
        Me.L_title03.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L_title04
        '
        Me.L_title04.BackColor = System.Drawing.Color.White
        Me.L_title04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_title04.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.L_title04.ForeColor = System.Drawing.Color.Black
        Me.L_title04.Location = New System.Drawing.Point(58, 123)
        Me.L_title04.Margin = New System.Windows.Forms.Padding(1)
        Me.L_title04.Name = "L_title04"
        Me.L_title04.Size = New System.Drawing.Size(177, 22)
        Me.L_title04.TabIndex = 2
        Me.L_title04.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L_title05
        '
        Me.L_title05.BackColor = System.Drawing.Color.White
        Me.L_title05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_title05.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.L_title05.ForeColor = System.Drawing.Color.Black
        Me.L_title05.Location = New System.Drawing.Point(58, 146)
        Me.L_title05.Margin = New System.Windows.Forms.Padding(1)
        Me.L_title05.Name = "L_title05"
        Me.L_title05.Size = New System.Drawing.Size(177, 22)
        Me.L_title05.TabIndex = 2
        Me.L_title05.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L_title06
        '
        Me.L_title06.BackColor = System.Drawing.Color.White
        Me.L_title06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_title06.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.L_title06.ForeColor = System.Drawing.Color.Black
        Me.L_title06.Location = New System.Drawing.Point(58, 169)
        Me.L_title06.Margin = New System.Windows.Forms.Padding(1)
        Me.L_title06.Name = "L_title06"
        Me.L_title06.Size = New System.Drawing.Size(177, 22)
        Me.L_title06.TabIndex = 2
        Me.L_title06.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L_title07
        '
        Me.L_title07.BackColor = System.Drawing.Color.White
        Me.L_title07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_title07.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.L_title07.ForeColor = System.Drawing.Color.Black
        Me.L_title07.Location = New System.Drawing.Point(58, 192)
        Me.L_title07.Margin = New System.Windows.Forms.Padding(1)
        Me.L_title07.Name = "L_title07"
        Me.L_title07.Size = New System.Drawing.Size(177, 22)
        Me.L_title07.TabIndex = 2
        Me.L_title07.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L_title08
        '
        Me.L_title08.BackColor = System.Drawing.Color.White
        Me.L_title08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_title08.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.L_title08.ForeColor = System.Drawing.Color.Black
        Me.L_title08.Location = New System.Drawing.Point(58, 215)
        Me.L_title08.Margin = New System.Windows.Forms.Padding(1)
        Me.L_title08.Name = "L_title08"
        Me.L_title08.Size = New System.Drawing.Size(177, 22)
        Me.L_title08.TabIndex = 2
        Me.L_title08.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L_title09
        '
        Me.L_title09.BackColor = System.Drawing.Color.White
        Me.L_title09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_title09.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.L_title09.ForeColor = System.Drawing.Color.Black
        Me.L_title09.Location = New System.Drawing.Point(58, 238)
        Me.L_title09.Margin = New System.Windows.Forms.Padding(1)
        Me.L_title09.Name = "L_title09"
        Me.L_title09.Size = New System.Drawing.Size(177, 22)
        Me.L_title09.TabIndex = 2
        Me.L_title09.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L_title10
        '
        Me.L_title10.BackColor = System.Drawing.Color.White
        Me.L_title10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_title10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.L_title10.ForeColor = System.Drawing.Color.Black
        Me.L_title10.Location = New System.Drawing.Point(58, 261)
        Me.L_title10.Margin = New System.Windows.Forms.Padding(1)
        Me.L_title10.Name = "L_title10"
        Me.L_title10.Size = New System.Drawing.Size(177, 22)
        Me.L_title10.TabIndex = 2
        Me.L_title10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L_scale01
        '
        Me.L_scale01.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.L_scale01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_scale01.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.L_scale01.Location = New System.Drawing.Point(272, 54)
        Me.L_scale01.Margin = New System.Windows.Forms.Padding(1)
        Me.L_scale01.Name = "L_scale01"
        Me.L_scale01.Size = New System.Drawing.Size(35, 22)
        Me.L_scale01.TabIndex = 2
        Me.L_scale01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_scale02
        '
        Me.L_scale02.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.L_scale02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_scale02.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.L_scale02.Location = New System.Drawing.Point(272, 77)
        Me.L_scale02.Margin = New System.Windows.Forms.Padding(1)
        Me.L_scale02.Name = "L_scale02"
        Me.L_scale02.Size = New System.Drawing.Size(35, 22)
        Me.L_scale02.TabIndex = 2
        Me.L_scale02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_scale03
        '
        Me.L_scale03.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.L_scale03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_scale03.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.L_scale03.Location = New System.Drawing.Point(272, 100)
        Me.L_scale03.Margin = New System.Windows.Forms.Padding(1)
        Me.L_scale03.Name = "L_scale03"
        Me.L_scale03.Size = New System.Drawing.Size(35, 22)
        Me.L_scale03.TabIndex = 2
        Me.L_scale03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_scale04
        '
        Me.L_scale04.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.L_scale04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_scale04.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.L_scale04.Location = New System.Drawing.Point(272, 123)
        Me.L_scale04.Margin = New System.Windows.Forms.Padding(1)
        Me.L_scale04.Name = "L_scale04"
        Me.L_scale04.Size = New System.Drawing.Size(35, 22)
        Me.L_scale04.TabIndex = 2
        Me.L_scale04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_scale05
        '
        Me.L_scale05.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.L_scale05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_scale05.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.L_scale05.Location = New System.Drawing.Point(272, 146)
        Me.L_scale05.Margin = New System.Windows.Forms.Padding(1)
        Me.L_scale05.Name = "L_scale05"
        Me.L_scale05.Size = New System.Drawing.Size(35, 22)
        Me.L_scale05.TabIndex = 2
        Me.L_scale05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_scale06
        '
        Me.L_scale06.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.L_scale06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_scale06.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.L_scale06.Location = New System.Drawing.Point(272, 169)
        Me.L_scale06.Margin = New System.Windows.Forms.Padding(1)
        Me.L_scale06.Name = "L_scale06"
        Me.L_scale06.Size = New System.Drawing.Size(35, 22)
        Me.L_scale06.TabIndex = 2
        Me.L_scale06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_scale07
        '
        Me.L_scale07.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.L_scale07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_scale07.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.L_scale07.Location = New System.Drawing.Point(272, 192)
        Me.L_scale07.Margin = New System.Windows.Forms.Padding(1)
        Me.L_scale07.Name = "L_scale07"
        Me.L_scale07.Size = New System.Drawing.Size(35, 22)
        Me.L_scale07.TabIndex = 2
        Me.L_scale07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_scale08
        '
        Me.L_scale08.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.L_scale08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_scale08.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.L_scale08.Location = New System.Drawing.Point(272, 215)
        Me.L_scale08.Margin = New System.Windows.Forms.Padding(1)
        Me.L_scale08.Name = "L_scale08"
        Me.L_scale08.Size = New System.Drawing.Size(35, 22)
        Me.L_scale08.TabIndex = 2
        Me.L_scale08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_scale09
        '
        Me.L_scale09.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.L_scale09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_scale09.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.L_scale09.Location = New System.Drawing.Point(272, 238)
        Me.L_scale09.Margin = New System.Windows.Forms.Padding(1)
        Me.L_scale09.Name = "L_scale09"
        Me.L_scale09.Size = New System.Drawing.Size(35, 22)
        Me.L_scale09.TabIndex = 2
        Me.L_scale09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_scale10
        '
        Me.L_scale10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.L_scale10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_scale10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.L_scale10.Location = New System.Drawing.Point(272, 261)
        Me.L_scale10.Margin = New System.Windows.Forms.Padding(1)
        Me.L_scale10.Name = "L_scale10"
        Me.L_scale10.Size = New System.Drawing.Size(35, 22)
        Me.L_scale10.TabIndex = 2
        Me.L_scale10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_main2
        '
        Me.L_main2.BackColor = System.Drawing.Color.White
        Me.L_main2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_main2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_main2.ForeColor = System.Drawing.Color.Black
        Me.L_main2.Location = New System.Drawing.Point(2, 25)
        Me.L_main2.Name = "L_main2"
        Me.L_main2.Size = New System.Drawing.Size(702, 25)
        Me.L_main2.TabIndex = 3
        Me.L_main2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.L_main2.Visible = False
        '
        'B_move01
        '
        Me.B_move01.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B_move01.Location = New System.Drawing.Point(2, 64)
        Me.B_move01.Name = "B_move01"
        Me.B_move01.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.B_move01.Size = New System.Drawing.Size(20, 22)
        Me.B_move01.TabIndex = 0
        Me.B_move01.TabStop = False
        Me.B_move01.Text = "<"
        Me.B_move01.UseVisualStyleBackColor = True
        '
        'B_move02
        '
        Me.B_move02.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B_move02.Location = New System.Drawing.Point(2, 87)
        Me.B_move02.Name = "B_move02"
        Me.B_move02.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.B_move02.Size = New System.Drawing.Size(20, 22)
        Me.B_move02.TabIndex = 0
        Me.B_move02.TabStop = False
        Me.B_move02.Text = "<"
        Me.B_move02.UseVisualStyleBackColor = True
        '
        'B_move03
        '
        Me.B_move03.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B_move03.Location = New System.Drawing.Point(2, 110)
        Me.B_move03.Name = "B_move03"
        Me.B_move03.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.B_move03.Size = New System.Drawing.Size(20, 22)
        Me.B_move03.TabIndex = 0
        Me.B_move03.TabStop = False
        Me.B_move03.Text = "<"
        Me.B_move03.UseVisualStyleBackColor = True
        '
        'B_move04
        '
        Me.B_move04.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B_move04.Location = New System.Drawing.Point(2, 133)
        Me.B_move04.Name = "B_move04"
        Me.B_move04.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.B_move04.Size = New System.Drawing.Size(20, 22)
        Me.B_move04.TabIndex = 0
        Me.B_move04.TabStop = False
        Me.B_move04.Text = "<"
        Me.B_move04.UseVisualStyleBackColor = True
        '
        'B_move05
        '
        Me.B_move05.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B_move05.Location = New System.Drawing.Point(2, 156)
        Me.B_move05.Name = "B_move05"
        Me.B_move05.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.B_move05.Size = New System.Drawing.Size(20, 22)
        Me.B_move05.TabIndex = 0
        Me.B_move05.TabStop = False
        Me.B_move05.Text = "<"
        Me.B_move05.UseVisualStyleBackColor = True
        '
        'B_move06
        '
        Me.B_move06.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B_move06.Location = New System.Drawing.Point(2, 179)
        Me.B_move06.Name = "B_move06"
        Me.B_move06.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.B_move06.Size = New System.Drawing.Size(20, 22)
        Me.B_move06.TabIndex = 0
        Me.B_move06.TabStop = False
        Me.B_move06.Text = "<"
        Me.B_move06.UseVisualStyleBackColor = True
        '
        'B_move07
        '
        Me.B_move07.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B_move07.Location = New System.Drawing.Point(2, 202)
        Me.B_move07.Name = "B_move07"
        Me.B_move07.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.B_move07.Size = New System.Drawing.Size(20, 22)
        Me.B_move07.TabIndex = 0
        Me.B_move07.TabStop = False
        Me.B_move07.Text = "<"
        Me.B_move07.UseVisualStyleBackColor = True
        '
        'B_move08
        '
        Me.B_move08.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B_move08.Location = New System.Drawing.Point(2, 225)
        Me.B_move08.Name = "B_move08"
        Me.B_move08.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.B_move08.Size = New System.Drawing.Size(20, 22)
        Me.B_move08.TabIndex = 0
        Me.B_move08.TabStop = False
        Me.B_move08.Text = "<"
        Me.B_move08.UseVisualStyleBackColor = True
        '
        'B_move09
        '
        Me.B_move09.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B_move09.Location = New System.Drawing.Point(2, 248)
        Me.B_move09.Name = "B_move09"
        Me.B_move09.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.B_move09.Size = New System.Drawing.Size(20, 22)
        Me.B_move09.TabIndex = 0
        Me.B_move09.TabStop = False
        Me.B_move09.Text = "<"
        Me.B_move09.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 11.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(764, 312)
        Me.Controls.Add(Me.B_move09)
        Me.Controls.Add(Me.B_move08)
        Me.Controls.Add(Me.B_move07)
        Me.Controls.Add(Me.B_move06)
        Me.Controls.Add(Me.B_move05)
        Me.Controls.Add(Me.B_move04)
        Me.Controls.Add(Me.B_move03)
        Me.Controls.Add(Me.B_move02)
        Me.Controls.Add(Me.B_move01)
        Me.Controls.Add(Me.L_main2)
        Me.Controls.Add(Me.L_digit)
        Me.Controls.Add(Me.L_scale10)
        Me.Controls.Add(Me.L_scale09)
        Me.Controls.Add(Me.L_scale08)
        Me.Controls.Add(Me.L_scale07)
        Me.Controls.Add(Me.L_scale06)
        Me.Controls.Add(Me.L_scale05)
        Me.Controls.Add(Me.L_scale04)
        Me.Controls.Add(Me.L_scale03)
        Me.Controls.Add(Me.L_scale02)
        Me.Controls.Add(Me.L_scale01)
        Me.Controls.Add(Me.L_sign)
        Me.Controls.Add(Me.L_value10)
        Me.Controls.Add(Me.L_value09)
        Me.Controls.Add(Me.L_value08)
        Me.Controls.Add(Me.L_value07)
        Me.Controls.Add(Me.L_value06)
        Me.Controls.Add(Me.L_value05)
        Me.Controls.Add(Me.L_value04)
        Me.Controls.Add(Me.L_value03)
        Me.Controls.Add(Me.L_value02)
        Me.Controls.Add(Me.L_title10)
        Me.Controls.Add(Me.L_title09)
        Me.Controls.Add(Me.L_title08)
        Me.Controls.Add(Me.L_title07)
        Me.Controls.Add(Me.L_title06)
        Me.Controls.Add(Me.L_title05)
        Me.Controls.Add(Me.L_title04)
        Me.Controls.Add(Me.L_title03)
        Me.Controls.Add(Me.L_title02)
        Me.Controls.Add(Me.L_title01)
        Me.Controls.Add(Me.L_value01)
        Me.Controls.Add(Me.L_hex)
        Me.Controls.Add(Me.L_dec)
        Me.Controls.Add(Me.L_oct)
        Me.Controls.Add(Me.L_bin)
        Me.Controls.Add(Me.L_main)
        Me.Controls.Add(Me.B_copybin)
        Me.Controls.Add(Me.B_bin)
        Me.Controls.Add(Me.B_copyoct)
        Me.Controls.Add(Me.B_oct)
        Me.Controls.Add(Me.B_copydec)
        Me.Controls.Add(Me.B_dec)
        Me.Controls.Add(Me.B_copyhex)
        Me.Controls.Add(Me.B_hex)
        Me.Controls.Add(Me.B_save)
        Me.Controls.Add(Me.B_load)
        Me.Controls.Add(Me.B_paste10)
        Me.Controls.Add(Me.B_paste09)
        Me.Controls.Add(Me.B_paste08)
        Me.Controls.Add(Me.B_paste07)
        Me.Controls.Add(Me.B_paste06)
        Me.Controls.Add(Me.B_paste05)
        Me.Controls.Add(Me.B_paste04)
        Me.Controls.Add(Me.B_paste03)
        Me.Controls.Add(Me.B_alldelete)
        Me.Controls.Add(Me.B_delete10)
        Me.Controls.Add(Me.B_delete09)
        Me.Controls.Add(Me.B_delete08)
        Me.Controls.Add(Me.B_delete07)
        Me.Controls.Add(Me.B_delete06)
        Me.Controls.Add(Me.B_delete05)
        Me.Controls.Add(Me.B_delete04)
        Me.Controls.Add(Me.B_delete03)
        Me.Controls.Add(Me.B_delete02)
        Me.Controls.Add(Me.B_paste02)
        Me.Controls.Add(Me.B_delete01)
        Me.Controls.Add(Me.B_paste01)
        Me.Controls.Add(Me.B_paste)
        Me.Controls.Add(Me.B_copy10)
        Me.Controls.Add(Me.B_copy09)
        Me.Controls.Add(Me.B_copy08)
        Me.Controls.Add(Me.B_copy07)
        Me.Controls.Add(Me.B_copy06)
        Me.Controls.Add(Me.B_copy05)
        Me.Controls.Add(Me.B_copy04)
        Me.Controls.Add(Me.B_copy03)
        Me.Controls.Add(Me.B_copy02)
        Me.Controls.Add(Me.B_copy01)
        Me.Controls.Add(Me.B_copy)
        Me.Controls.Add(Me.B_plusminus)
        Me.Controls.Add(Me.B_subtract)
        Me.Controls.Add(Me.B_multiply)
        Me.Controls.Add(Me.B_divide)
        Me.Controls.Add(Me.B_ca)
        Me.Controls.Add(Me.B_equale)
        Me.Controls.Add(Me.B_add)
        Me.Controls.Add(Me.B_ce)
        Me.Controls.Add(Me.B_back)
        Me.Controls.Add(Me.B_numF)
        Me.Controls.Add(Me.B_numE)
        Me.Controls.Add(Me.B_numD)
        Me.Controls.Add(Me.B_numC)
        Me.Controls.Add(Me.B_numB)
        Me.Controls.Add(Me.B_numA)
        Me.Controls.Add(Me.B_num9)
        Me.Controls.Add(Me.B_num8)
        Me.Controls.Add(Me.B_num7)
        Me.Controls.Add(Me.B_num6)
        Me.Controls.Add(Me.B_num5)
        Me.Controls.Add(Me.B_num4)
        Me.Controls.Add(Me.B_num3)
        Me.Controls.Add(Me.B_num2)
        Me.Controls.Add(Me.B_num1)
        Me.Controls.Add(Me.B_period)
        Me.Controls.Add(Me.B_num0)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(780, 350)
        Me.MinimumSize = New System.Drawing.Size(780, 350)
        Me.Name = "Form1"
        Me.Text = "PelneRa"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
