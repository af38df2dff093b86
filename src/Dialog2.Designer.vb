<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Dialog2))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.OK_Button = New System.Windows.Forms.Button
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.CB_scale = New System.Windows.Forms.CheckBox
        Me.CB_funckey = New System.Windows.Forms.CheckBox
        Me.CB_defbase = New System.Windows.Forms.CheckBox
        Me.CB_arrange = New System.Windows.Forms.CheckBox
        Me.CB_memclear = New System.Windows.Forms.CheckBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.fc11 = New System.Windows.Forms.Button
        Me.bc11 = New System.Windows.Forms.Button
        Me.exp11 = New System.Windows.Forms.Button
        Me.fc10 = New System.Windows.Forms.Button
        Me.bc10 = New System.Windows.Forms.Button
        Me.fc09 = New System.Windows.Forms.Button
        Me.bc09 = New System.Windows.Forms.Button
        Me.exp10 = New System.Windows.Forms.Button
        Me.fc08 = New System.Windows.Forms.Button
        Me.bc08 = New System.Windows.Forms.Button
        Me.exp09 = New System.Windows.Forms.Button
        Me.fc07 = New System.Windows.Forms.Button
        Me.bc07 = New System.Windows.Forms.Button
        Me.fc06 = New System.Windows.Forms.Button
        Me.exp08 = New System.Windows.Forms.Button
        Me.bc06 = New System.Windows.Forms.Button
        Me.fc05 = New System.Windows.Forms.Button
        Me.exp07 = New System.Windows.Forms.Button
        Me.bc05 = New System.Windows.Forms.Button
        Me.fc04 = New System.Windows.Forms.Button
        Me.exp06 = New System.Windows.Forms.Button
        Me.bc04 = New System.Windows.Forms.Button
        Me.fc03 = New System.Windows.Forms.Button
        Me.exp05 = New System.Windows.Forms.Button
        Me.bc03 = New System.Windows.Forms.Button
        Me.fc02 = New System.Windows.Forms.Button
        Me.exp04 = New System.Windows.Forms.Button
        Me.bc02 = New System.Windows.Forms.Button
        Me.fc01 = New System.Windows.Forms.Button
        Me.exp03 = New System.Windows.Forms.Button
        Me.bc01 = New System.Windows.Forms.Button
        Me.exp02 = New System.Windows.Forms.Button
        Me.exp01 = New System.Windows.Forms.Button
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.rdef = New System.Windows.Forms.Button
        Me.fc23 = New System.Windows.Forms.Button
        Me.fc22 = New System.Windows.Forms.Button
        Me.fc21 = New System.Windows.Forms.Button
        Me.fc20 = New System.Windows.Forms.Button
        Me.bc24 = New System.Windows.Forms.Button
        Me.bc23 = New System.Windows.Forms.Button
        Me.bc22 = New System.Windows.Forms.Button
        Me.bc21 = New System.Windows.Forms.Button
        Me.exp24 = New System.Windows.Forms.Button
        Me.bc20 = New System.Windows.Forms.Button
        Me.exp23 = New System.Windows.Forms.Button
        Me.exp22 = New System.Windows.Forms.Button
        Me.exp21 = New System.Windows.Forms.Button
        Me.exp20 = New System.Windows.Forms.Button
        Me.fc19 = New System.Windows.Forms.Button
        Me.bc19 = New System.Windows.Forms.Button
        Me.exp19 = New System.Windows.Forms.Button
        Me.fc18 = New System.Windows.Forms.Button
        Me.bc18 = New System.Windows.Forms.Button
        Me.exp18 = New System.Windows.Forms.Button
        Me.fc17 = New System.Windows.Forms.Button
        Me.bc17 = New System.Windows.Forms.Button
        Me.exp17 = New System.Windows.Forms.Button
        Me.fc16 = New System.Windows.Forms.Button
        Me.bc16 = New System.Windows.Forms.Button
        Me.exp16 = New System.Windows.Forms.Button
        Me.fc15 = New System.Windows.Forms.Button
        Me.bc15 = New System.Windows.Forms.Button
        Me.exp15 = New System.Windows.Forms.Button
        Me.fc14 = New System.Windows.Forms.Button
        Me.bc14 = New System.Windows.Forms.Button
        Me.exp14 = New System.Windows.Forms.Button
        Me.fc13 = New System.Windows.Forms.Button
        Me.bc13 = New System.Windows.Forms.Button
        Me.exp13 = New System.Windows.Forms.Button
        Me.fc12 = New System.Windows.Forms.Button
        Me.bc12 = New System.Windows.Forms.Button
        Me.exp12 = New System.Windows.Forms.Button
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.ColorDialog2 = New System.Windows.Forms.ColorDialog
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(207, 534)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 27)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 21)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(76, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 21)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "キャンセル"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(5, 2)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(355, 526)
        Me.TabControl1.TabIndex = 7
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.CB_scale)
        Me.TabPage1.Controls.Add(Me.CB_funckey)
        Me.TabPage1.Controls.Add(Me.CB_defbase)
        Me.TabPage1.Controls.Add(Me.CB_arrange)
        Me.TabPage1.Controls.Add(Me.CB_memclear)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(347, 500)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "オプション"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'CB_scale
        '
        Me.CB_scale.AutoSize = True
        Me.CB_scale.Location = New System.Drawing.Point(16, 107)
        Me.CB_scale.Name = "CB_scale"
        Me.CB_scale.Size = New System.Drawing.Size(91, 16)
        Me.CB_scale.TabIndex = 9
        Me.CB_scale.Text = "拡大表示する"
        Me.CB_scale.UseVisualStyleBackColor = True
        '
        'CB_funckey
        '
        Me.CB_funckey.AutoSize = True
        Me.CB_funckey.Location = New System.Drawing.Point(16, 85)
        Me.CB_funckey.Name = "CB_funckey"
        Me.CB_funckey.Size = New System.Drawing.Size(300, 16)
        Me.CB_funckey.TabIndex = 9
        Me.CB_funckey.Text = "ファンクションキーでコメント入力、GETおよびSETを操作する"
        Me.CB_funckey.UseVisualStyleBackColor = True
        '
        'CB_defbase
        '
        Me.CB_defbase.AutoSize = True
        Me.CB_defbase.Location = New System.Drawing.Point(16, 63)
        Me.CB_defbase.Name = "CB_defbase"
        Me.CB_defbase.Size = New System.Drawing.Size(171, 16)
        Me.CB_defbase.TabIndex = 9
        Me.CB_defbase.Text = "HEX(16進数)モードで起動する"
        Me.CB_defbase.UseVisualStyleBackColor = True
        '
        'CB_arrange
        '
        Me.CB_arrange.AutoSize = True
        Me.CB_arrange.Location = New System.Drawing.Point(16, 21)
        Me.CB_arrange.Name = "CB_arrange"
        Me.CB_arrange.Size = New System.Drawing.Size(96, 16)
        Me.CB_arrange.TabIndex = 8
        Me.CB_arrange.Text = "桁区切りを行う"
        Me.CB_arrange.UseVisualStyleBackColor = True
        '
        'CB_memclear
        '
        Me.CB_memclear.AutoSize = True
        Me.CB_memclear.Location = New System.Drawing.Point(16, 42)
        Me.CB_memclear.Name = "CB_memclear"
        Me.CB_memclear.Size = New System.Drawing.Size(184, 16)
        Me.CB_memclear.TabIndex = 7
        Me.CB_memclear.Text = "メモリをクリアする際の確認をしない"
        Me.CB_memclear.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.fc11)
        Me.TabPage2.Controls.Add(Me.bc11)
        Me.TabPage2.Controls.Add(Me.exp11)
        Me.TabPage2.Controls.Add(Me.fc10)
        Me.TabPage2.Controls.Add(Me.bc10)
        Me.TabPage2.Controls.Add(Me.fc09)
        Me.TabPage2.Controls.Add(Me.bc09)
        Me.TabPage2.Controls.Add(Me.exp10)
        Me.TabPage2.Controls.Add(Me.fc08)
        Me.TabPage2.Controls.Add(Me.bc08)
        Me.TabPage2.Controls.Add(Me.exp09)
        Me.TabPage2.Controls.Add(Me.fc07)
        Me.TabPage2.Controls.Add(Me.bc07)
        Me.TabPage2.Controls.Add(Me.fc06)
        Me.TabPage2.Controls.Add(Me.exp08)
        Me.TabPage2.Controls.Add(Me.bc06)
        Me.TabPage2.Controls.Add(Me.fc05)
        Me.TabPage2.Controls.Add(Me.exp07)
        Me.TabPage2.Controls.Add(Me.bc05)
        Me.TabPage2.Controls.Add(Me.fc04)
        Me.TabPage2.Controls.Add(Me.exp06)
        Me.TabPage2.Controls.Add(Me.bc04)
        Me.TabPage2.Controls.Add(Me.fc03)
        Me.TabPage2.Controls.Add(Me.exp05)
        Me.TabPage2.Controls.Add(Me.bc03)
        Me.TabPage2.Controls.Add(Me.fc02)
        Me.TabPage2.Controls.Add(Me.exp04)
        Me.TabPage2.Controls.Add(Me.bc02)
        Me.TabPage2.Controls.Add(Me.fc01)
        Me.TabPage2.Controls.Add(Me.exp03)
        Me.TabPage2.Controls.Add(Me.bc01)
        Me.TabPage2.Controls.Add(Me.exp02)
        Me.TabPage2.Controls.Add(Me.exp01)
        Me.TabPage2.Controls.Add(Me.Label11)
        Me.TabPage2.Controls.Add(Me.Label10)
        Me.TabPage2.Controls.Add(Me.Label9)
        Me.TabPage2.Controls.Add(Me.Label8)
        Me.TabPage2.Controls.Add(Me.Label7)
        Me.TabPage2.Controls.Add(Me.Label6)
        Me.TabPage2.Controls.Add(Me.Label5)
        Me.TabPage2.Controls.Add(Me.Label4)
        Me.TabPage2.Controls.Add(Me.Label3)
        Me.TabPage2.Controls.Add(Me.Label2)
        Me.TabPage2.Controls.Add(Me.Label1)
        Me.TabPage2.Controls.Add(Me.rdef)
        Me.TabPage2.Controls.Add(Me.fc23)
        Me.TabPage2.Controls.Add(Me.fc22)
        Me.TabPage2.Controls.Add(Me.fc21)
        Me.TabPage2.Controls.Add(Me.fc20)
        Me.TabPage2.Controls.Add(Me.bc24)
        Me.TabPage2.Controls.Add(Me.bc23)
        Me.TabPage2.Controls.Add(Me.bc22)
        Me.TabPage2.Controls.Add(Me.bc21)
        Me.TabPage2.Controls.Add(Me.exp24)
        Me.TabPage2.Controls.Add(Me.bc20)
        Me.TabPage2.Controls.Add(Me.exp23)
        Me.TabPage2.Controls.Add(Me.exp22)
        Me.TabPage2.Controls.Add(Me.exp21)
        Me.TabPage2.Controls.Add(Me.exp20)
        Me.TabPage2.Controls.Add(Me.fc19)
        Me.TabPage2.Controls.Add(Me.bc19)
        Me.TabPage2.Controls.Add(Me.exp19)
        Me.TabPage2.Controls.Add(Me.fc18)
        Me.TabPage2.Controls.Add(Me.bc18)
        Me.TabPage2.Controls.Add(Me.exp18)
        Me.TabPage2.Controls.Add(Me.fc17)
        Me.TabPage2.Controls.Add(Me.bc17)
        Me.TabPage2.Controls.Add(Me.exp17)
        Me.TabPage2.Controls.Add(Me.fc16)
        Me.TabPage2.Controls.Add(Me.bc16)
        Me.TabPage2.Controls.Add(Me.exp16)
        Me.TabPage2.Controls.Add(Me.fc15)
        Me.TabPage2.Controls.Add(Me.bc15)
        Me.TabPage2.Controls.Add(Me.exp15)
        Me.TabPage2.Controls.Add(Me.fc14)
        Me.TabPage2.Controls.Add(Me.bc14)
        Me.TabPage2.Controls.Add(Me.exp14)
        Me.TabPage2.Controls.Add(Me.fc13)
        Me.TabPage2.Controls.Add(Me.bc13)
        Me.TabPage2.Controls.Add(Me.exp13)
        Me.TabPage2.Controls.Add(Me.fc12)
        Me.TabPage2.Controls.Add(Me.bc12)
        Me.TabPage2.Controls.Add(Me.exp12)
        Me.TabPage2.Controls.Add(Me.Label24)
        Me.TabPage2.Controls.Add(Me.Label23)
        Me.TabPage2.Controls.Add(Me.Label22)
        Me.TabPage2.Controls.Add(Me.Label21)
        Me.TabPage2.Controls.Add(Me.Label20)
        Me.TabPage2.Controls.Add(Me.Label19)
        Me.TabPage2.Controls.Add(Me.Label18)
        Me.TabPage2.Controls.Add(Me.Label17)
        Me.TabPage2.Controls.Add(Me.Label16)
        Me.TabPage2.Controls.Add(Me.Label15)
        Me.TabPage2.Controls.Add(Me.Label14)
        Me.TabPage2.Controls.Add(Me.Label13)
        Me.TabPage2.Controls.Add(Me.Label12)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(347, 500)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "カラー"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'fc11
        '
        Me.fc11.Location = New System.Drawing.Point(189, 207)
        Me.fc11.Name = "fc11"
        Me.fc11.Size = New System.Drawing.Size(48, 20)
        Me.fc11.TabIndex = 77
        Me.fc11.Text = "文字"
        Me.fc11.UseVisualStyleBackColor = True
        '
        'bc11
        '
        Me.bc11.Location = New System.Drawing.Point(141, 207)
        Me.bc11.Name = "bc11"
        Me.bc11.Size = New System.Drawing.Size(48, 20)
        Me.bc11.TabIndex = 88
        Me.bc11.Text = "背景"
        Me.bc11.UseVisualStyleBackColor = True
        '
        'exp11
        '
        Me.exp11.Location = New System.Drawing.Point(111, 207)
        Me.exp11.Name = "exp11"
        Me.exp11.Size = New System.Drawing.Size(28, 20)
        Me.exp11.TabIndex = 87
        Me.exp11.TabStop = False
        Me.exp11.Text = "例"
        Me.exp11.UseVisualStyleBackColor = True
        '
        'fc10
        '
        Me.fc10.Location = New System.Drawing.Point(189, 187)
        Me.fc10.Name = "fc10"
        Me.fc10.Size = New System.Drawing.Size(48, 20)
        Me.fc10.TabIndex = 89
        Me.fc10.Text = "文字"
        Me.fc10.UseVisualStyleBackColor = True
        '
        'bc10
        '
        Me.bc10.Location = New System.Drawing.Point(141, 187)
        Me.bc10.Name = "bc10"
        Me.bc10.Size = New System.Drawing.Size(48, 20)
        Me.bc10.TabIndex = 91
        Me.bc10.Text = "背景"
        Me.bc10.UseVisualStyleBackColor = True
        '
        'fc09
        '
        Me.fc09.Location = New System.Drawing.Point(189, 167)
        Me.fc09.Name = "fc09"
        Me.fc09.Size = New System.Drawing.Size(48, 20)
        Me.fc09.TabIndex = 90
        Me.fc09.Text = "文字"
        Me.fc09.UseVisualStyleBackColor = True
        '
        'bc09
        '
        Me.bc09.Location = New System.Drawing.Point(141, 167)
        Me.bc09.Name = "bc09"
        Me.bc09.Size = New System.Drawing.Size(48, 20)
        Me.bc09.TabIndex = 83
        Me.bc09.Text = "背景"
        Me.bc09.UseVisualStyleBackColor = True
        '
        'exp10
        '
        Me.exp10.Location = New System.Drawing.Point(111, 187)
        Me.exp10.Name = "exp10"
        Me.exp10.Size = New System.Drawing.Size(28, 20)
        Me.exp10.TabIndex = 82
        Me.exp10.TabStop = False
        Me.exp10.Text = "例"
        Me.exp10.UseVisualStyleBackColor = True
        '
        'fc08
        '
        Me.fc08.Location = New System.Drawing.Point(189, 147)
        Me.fc08.Name = "fc08"
        Me.fc08.Size = New System.Drawing.Size(48, 20)
        Me.fc08.TabIndex = 84
        Me.fc08.Text = "文字"
        Me.fc08.UseVisualStyleBackColor = True
        '
        'bc08
        '
        Me.bc08.Location = New System.Drawing.Point(141, 147)
        Me.bc08.Name = "bc08"
        Me.bc08.Size = New System.Drawing.Size(48, 20)
        Me.bc08.TabIndex = 86
        Me.bc08.Text = "背景"
        Me.bc08.UseVisualStyleBackColor = True
        '
        'exp09
        '
        Me.exp09.Location = New System.Drawing.Point(111, 167)
        Me.exp09.Name = "exp09"
        Me.exp09.Size = New System.Drawing.Size(28, 20)
        Me.exp09.TabIndex = 85
        Me.exp09.TabStop = False
        Me.exp09.Text = "例"
        Me.exp09.UseVisualStyleBackColor = True
        '
        'fc07
        '
        Me.fc07.Location = New System.Drawing.Point(189, 127)
        Me.fc07.Name = "fc07"
        Me.fc07.Size = New System.Drawing.Size(48, 20)
        Me.fc07.TabIndex = 92
        Me.fc07.Text = "文字"
        Me.fc07.UseVisualStyleBackColor = True
        '
        'bc07
        '
        Me.bc07.Location = New System.Drawing.Point(141, 127)
        Me.bc07.Name = "bc07"
        Me.bc07.Size = New System.Drawing.Size(48, 20)
        Me.bc07.TabIndex = 99
        Me.bc07.Text = "背景"
        Me.bc07.UseVisualStyleBackColor = True
        '
        'fc06
        '
        Me.fc06.Location = New System.Drawing.Point(189, 107)
        Me.fc06.Name = "fc06"
        Me.fc06.Size = New System.Drawing.Size(48, 20)
        Me.fc06.TabIndex = 98
        Me.fc06.Text = "文字"
        Me.fc06.UseVisualStyleBackColor = True
        '
        'exp08
        '
        Me.exp08.Location = New System.Drawing.Point(111, 147)
        Me.exp08.Name = "exp08"
        Me.exp08.Size = New System.Drawing.Size(28, 20)
        Me.exp08.TabIndex = 100
        Me.exp08.TabStop = False
        Me.exp08.Text = "例"
        Me.exp08.UseVisualStyleBackColor = True
        '
        'bc06
        '
        Me.bc06.Location = New System.Drawing.Point(141, 107)
        Me.bc06.Name = "bc06"
        Me.bc06.Size = New System.Drawing.Size(48, 20)
        Me.bc06.TabIndex = 102
        Me.bc06.Text = "背景"
        Me.bc06.UseVisualStyleBackColor = True
        '
        'fc05
        '
        Me.fc05.Location = New System.Drawing.Point(189, 87)
        Me.fc05.Name = "fc05"
        Me.fc05.Size = New System.Drawing.Size(48, 20)
        Me.fc05.TabIndex = 101
        Me.fc05.Text = "文字"
        Me.fc05.UseVisualStyleBackColor = True
        '
        'exp07
        '
        Me.exp07.Location = New System.Drawing.Point(111, 127)
        Me.exp07.Name = "exp07"
        Me.exp07.Size = New System.Drawing.Size(28, 20)
        Me.exp07.TabIndex = 94
        Me.exp07.TabStop = False
        Me.exp07.Text = "例"
        Me.exp07.UseVisualStyleBackColor = True
        '
        'bc05
        '
        Me.bc05.Location = New System.Drawing.Point(141, 87)
        Me.bc05.Name = "bc05"
        Me.bc05.Size = New System.Drawing.Size(48, 20)
        Me.bc05.TabIndex = 93
        Me.bc05.Text = "背景"
        Me.bc05.UseVisualStyleBackColor = True
        '
        'fc04
        '
        Me.fc04.Location = New System.Drawing.Point(189, 67)
        Me.fc04.Name = "fc04"
        Me.fc04.Size = New System.Drawing.Size(48, 20)
        Me.fc04.TabIndex = 95
        Me.fc04.Text = "文字"
        Me.fc04.UseVisualStyleBackColor = True
        '
        'exp06
        '
        Me.exp06.Location = New System.Drawing.Point(111, 107)
        Me.exp06.Name = "exp06"
        Me.exp06.Size = New System.Drawing.Size(28, 20)
        Me.exp06.TabIndex = 97
        Me.exp06.TabStop = False
        Me.exp06.Text = "例"
        Me.exp06.UseVisualStyleBackColor = True
        '
        'bc04
        '
        Me.bc04.Location = New System.Drawing.Point(141, 67)
        Me.bc04.Name = "bc04"
        Me.bc04.Size = New System.Drawing.Size(48, 20)
        Me.bc04.TabIndex = 96
        Me.bc04.Text = "背景"
        Me.bc04.UseVisualStyleBackColor = True
        '
        'fc03
        '
        Me.fc03.Location = New System.Drawing.Point(189, 47)
        Me.fc03.Name = "fc03"
        Me.fc03.Size = New System.Drawing.Size(48, 20)
        Me.fc03.TabIndex = 81
        Me.fc03.Text = "文字"
        Me.fc03.UseVisualStyleBackColor = True
        '
        'exp05
        '
        Me.exp05.Location = New System.Drawing.Point(111, 87)
        Me.exp05.Name = "exp05"
        Me.exp05.Size = New System.Drawing.Size(28, 20)
        Me.exp05.TabIndex = 73
        Me.exp05.TabStop = False
        Me.exp05.Text = "例"
        Me.exp05.UseVisualStyleBackColor = True
        '
        'bc03
        '
        Me.bc03.Location = New System.Drawing.Point(141, 47)
        Me.bc03.Name = "bc03"
        Me.bc03.Size = New System.Drawing.Size(48, 20)
        Me.bc03.TabIndex = 74
        Me.bc03.Text = "背景"
        Me.bc03.UseVisualStyleBackColor = True
        '
        'fc02
        '
        Me.fc02.Location = New System.Drawing.Point(189, 27)
        Me.fc02.Name = "fc02"
        Me.fc02.Size = New System.Drawing.Size(48, 20)
        Me.fc02.TabIndex = 72
        Me.fc02.Text = "文字"
        Me.fc02.UseVisualStyleBackColor = True
        '
        'exp04
        '
        Me.exp04.Location = New System.Drawing.Point(111, 67)
        Me.exp04.Name = "exp04"
        Me.exp04.Size = New System.Drawing.Size(28, 20)
        Me.exp04.TabIndex = 70
        Me.exp04.TabStop = False
        Me.exp04.Text = "例"
        Me.exp04.UseVisualStyleBackColor = True
        '
        'bc02
        '
        Me.bc02.Location = New System.Drawing.Point(141, 27)
        Me.bc02.Name = "bc02"
        Me.bc02.Size = New System.Drawing.Size(48, 20)
        Me.bc02.TabIndex = 71
        Me.bc02.Text = "背景"
        Me.bc02.UseVisualStyleBackColor = True
        '
        'fc01
        '
        Me.fc01.Location = New System.Drawing.Point(189, 7)
        Me.fc01.Name = "fc01"
        Me.fc01.Size = New System.Drawing.Size(48, 20)
        Me.fc01.TabIndex = 75
        Me.fc01.Text = "文字"
        Me.fc01.UseVisualStyleBackColor = True
        '
        'exp03
        '
        Me.exp03.Location = New System.Drawing.Point(111, 47)
        Me.exp03.Name = "exp03"
        Me.exp03.Size = New System.Drawing.Size(28, 20)
        Me.exp03.TabIndex = 79
        Me.exp03.TabStop = False
        Me.exp03.Text = "例"
        Me.exp03.UseVisualStyleBackColor = True
        '
        'bc01
        '
        Me.bc01.Location = New System.Drawing.Point(141, 7)
        Me.bc01.Name = "bc01"
        Me.bc01.Size = New System.Drawing.Size(48, 20)
        Me.bc01.TabIndex = 80
        Me.bc01.Text = "背景"
        Me.bc01.UseVisualStyleBackColor = True
        '
        'exp02
        '
        Me.exp02.Location = New System.Drawing.Point(111, 27)
        Me.exp02.Name = "exp02"
        Me.exp02.Size = New System.Drawing.Size(28, 20)
        Me.exp02.TabIndex = 78
        Me.exp02.TabStop = False
        Me.exp02.Text = "例"
        Me.exp02.UseVisualStyleBackColor = True
        '
        'exp01
        '
        Me.exp01.Location = New System.Drawing.Point(111, 7)
        Me.exp01.Name = "exp01"
        Me.exp01.Size = New System.Drawing.Size(28, 20)
        Me.exp01.TabIndex = 76
        Me.exp01.TabStop = False
        Me.exp01.Text = "例"
        Me.exp01.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(6, 211)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(68, 12)
        Me.Label11.TabIndex = 62
        Me.Label11.Text = "演算子ボタン"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(6, 191)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(96, 12)
        Me.Label10.TabIndex = 63
        Me.Label10.Text = "数字/ピリオドボタン"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(6, 172)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(56, 12)
        Me.Label9.TabIndex = 64
        Me.Label9.Text = "英字ボタン"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(5, 151)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(92, 12)
        Me.Label8.TabIndex = 59
        Me.Label8.Text = "未選択進数ボタン"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 132)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(80, 12)
        Me.Label7.TabIndex = 60
        Me.Label7.Text = "選択進数ボタン"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(5, 113)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(54, 12)
        Me.Label6.TabIndex = 61
        Me.Label6.Text = "GETボタン"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(5, 92)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(74, 12)
        Me.Label5.TabIndex = 68
        Me.Label5.Text = "SET数値表示"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(5, 70)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(74, 12)
        Me.Label4.TabIndex = 69
        Me.Label4.Text = "SET進数表示"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(5, 50)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 12)
        Me.Label3.TabIndex = 67
        Me.Label3.Text = "SETボタン"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(5, 31)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 12)
        Me.Label2.TabIndex = 65
        Me.Label2.Text = "タイトル表示"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(5, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(55, 12)
        Me.Label1.TabIndex = 66
        Me.Label1.Text = "メイン表示"
        '
        'rdef
        '
        Me.rdef.Location = New System.Drawing.Point(243, 8)
        Me.rdef.Name = "rdef"
        Me.rdef.Size = New System.Drawing.Size(99, 19)
        Me.rdef.TabIndex = 58
        Me.rdef.Text = "初期値に戻す"
        Me.rdef.UseVisualStyleBackColor = True
        '
        'fc23
        '
        Me.fc23.Location = New System.Drawing.Point(189, 447)
        Me.fc23.Name = "fc23"
        Me.fc23.Size = New System.Drawing.Size(48, 20)
        Me.fc23.TabIndex = 29
        Me.fc23.Text = "文字"
        Me.fc23.UseVisualStyleBackColor = True
        '
        'fc22
        '
        Me.fc22.Location = New System.Drawing.Point(189, 427)
        Me.fc22.Name = "fc22"
        Me.fc22.Size = New System.Drawing.Size(48, 20)
        Me.fc22.TabIndex = 41
        Me.fc22.Text = "文字"
        Me.fc22.UseVisualStyleBackColor = True
        '
        'fc21
        '
        Me.fc21.Location = New System.Drawing.Point(189, 407)
        Me.fc21.Name = "fc21"
        Me.fc21.Size = New System.Drawing.Size(48, 20)
        Me.fc21.TabIndex = 40
        Me.fc21.Text = "文字"
        Me.fc21.UseVisualStyleBackColor = True
        '
        'fc20
        '
        Me.fc20.Location = New System.Drawing.Point(189, 387)
        Me.fc20.Name = "fc20"
        Me.fc20.Size = New System.Drawing.Size(48, 20)
        Me.fc20.TabIndex = 39
        Me.fc20.Text = "文字"
        Me.fc20.UseVisualStyleBackColor = True
        '
        'bc24
        '
        Me.bc24.Location = New System.Drawing.Point(141, 467)
        Me.bc24.Name = "bc24"
        Me.bc24.Size = New System.Drawing.Size(48, 20)
        Me.bc24.TabIndex = 44
        Me.bc24.Text = "背景"
        Me.bc24.UseVisualStyleBackColor = True
        '
        'bc23
        '
        Me.bc23.Location = New System.Drawing.Point(141, 447)
        Me.bc23.Name = "bc23"
        Me.bc23.Size = New System.Drawing.Size(48, 20)
        Me.bc23.TabIndex = 43
        Me.bc23.Text = "背景"
        Me.bc23.UseVisualStyleBackColor = True
        '
        'bc22
        '
        Me.bc22.Location = New System.Drawing.Point(141, 427)
        Me.bc22.Name = "bc22"
        Me.bc22.Size = New System.Drawing.Size(48, 20)
        Me.bc22.TabIndex = 42
        Me.bc22.Text = "背景"
        Me.bc22.UseVisualStyleBackColor = True
        '
        'bc21
        '
        Me.bc21.Location = New System.Drawing.Point(141, 407)
        Me.bc21.Name = "bc21"
        Me.bc21.Size = New System.Drawing.Size(48, 20)
        Me.bc21.TabIndex = 35
        Me.bc21.Text = "背景"
        Me.bc21.UseVisualStyleBackColor = True
        '
        'exp24
        '
        Me.exp24.Location = New System.Drawing.Point(111, 467)
        Me.exp24.Name = "exp24"
        Me.exp24.Size = New System.Drawing.Size(28, 20)
        Me.exp24.TabIndex = 34
        Me.exp24.TabStop = False
        Me.exp24.UseVisualStyleBackColor = True
        '
        'bc20
        '
        Me.bc20.Location = New System.Drawing.Point(141, 387)
        Me.bc20.Name = "bc20"
        Me.bc20.Size = New System.Drawing.Size(48, 20)
        Me.bc20.TabIndex = 33
        Me.bc20.Text = "背景"
        Me.bc20.UseVisualStyleBackColor = True
        '
        'exp23
        '
        Me.exp23.Location = New System.Drawing.Point(111, 447)
        Me.exp23.Name = "exp23"
        Me.exp23.Size = New System.Drawing.Size(28, 20)
        Me.exp23.TabIndex = 38
        Me.exp23.TabStop = False
        Me.exp23.Text = "例"
        Me.exp23.UseVisualStyleBackColor = True
        '
        'exp22
        '
        Me.exp22.Location = New System.Drawing.Point(111, 427)
        Me.exp22.Name = "exp22"
        Me.exp22.Size = New System.Drawing.Size(28, 20)
        Me.exp22.TabIndex = 37
        Me.exp22.TabStop = False
        Me.exp22.Text = "例"
        Me.exp22.UseVisualStyleBackColor = True
        '
        'exp21
        '
        Me.exp21.Location = New System.Drawing.Point(111, 407)
        Me.exp21.Name = "exp21"
        Me.exp21.Size = New System.Drawing.Size(28, 20)
        Me.exp21.TabIndex = 36
        Me.exp21.TabStop = False
        Me.exp21.Text = "例"
        Me.exp21.UseVisualStyleBackColor = True
        '
        'exp20
        '
        Me.exp20.Location = New System.Drawing.Point(111, 387)
        Me.exp20.Name = "exp20"
        Me.exp20.Size = New System.Drawing.Size(28, 20)
        Me.exp20.TabIndex = 45
        Me.exp20.TabStop = False
        Me.exp20.Text = "例"
        Me.exp20.UseVisualStyleBackColor = True
        '
        'fc19
        '
        Me.fc19.Location = New System.Drawing.Point(189, 367)
        Me.fc19.Name = "fc19"
        Me.fc19.Size = New System.Drawing.Size(48, 20)
        Me.fc19.TabIndex = 54
        Me.fc19.Text = "文字"
        Me.fc19.UseVisualStyleBackColor = True
        '
        'bc19
        '
        Me.bc19.Location = New System.Drawing.Point(141, 367)
        Me.bc19.Name = "bc19"
        Me.bc19.Size = New System.Drawing.Size(48, 20)
        Me.bc19.TabIndex = 53
        Me.bc19.Text = "背景"
        Me.bc19.UseVisualStyleBackColor = True
        '
        'exp19
        '
        Me.exp19.Location = New System.Drawing.Point(111, 367)
        Me.exp19.Name = "exp19"
        Me.exp19.Size = New System.Drawing.Size(28, 20)
        Me.exp19.TabIndex = 52
        Me.exp19.TabStop = False
        Me.exp19.Text = "例"
        Me.exp19.UseVisualStyleBackColor = True
        '
        'fc18
        '
        Me.fc18.Location = New System.Drawing.Point(189, 347)
        Me.fc18.Name = "fc18"
        Me.fc18.Size = New System.Drawing.Size(48, 20)
        Me.fc18.TabIndex = 57
        Me.fc18.Text = "文字"
        Me.fc18.UseVisualStyleBackColor = True
        '
        'bc18
        '
        Me.bc18.Location = New System.Drawing.Point(141, 347)
        Me.bc18.Name = "bc18"
        Me.bc18.Size = New System.Drawing.Size(48, 20)
        Me.bc18.TabIndex = 56
        Me.bc18.Text = "背景"
        Me.bc18.UseVisualStyleBackColor = True
        '
        'exp18
        '
        Me.exp18.Location = New System.Drawing.Point(111, 347)
        Me.exp18.Name = "exp18"
        Me.exp18.Size = New System.Drawing.Size(28, 20)
        Me.exp18.TabIndex = 55
        Me.exp18.TabStop = False
        Me.exp18.Text = "例"
        Me.exp18.UseVisualStyleBackColor = True
        '
        'fc17
        '
        Me.fc17.Location = New System.Drawing.Point(189, 327)
        Me.fc17.Name = "fc17"
        Me.fc17.Size = New System.Drawing.Size(48, 20)
        Me.fc17.TabIndex = 48
        Me.fc17.Text = "文字"
        Me.fc17.UseVisualStyleBackColor = True
        '
        'bc17
        '
        Me.bc17.Location = New System.Drawing.Point(141, 327)
        Me.bc17.Name = "bc17"
        Me.bc17.Size = New System.Drawing.Size(48, 20)
        Me.bc17.TabIndex = 47
        Me.bc17.Text = "背景"
        Me.bc17.UseVisualStyleBackColor = True
        '
        'exp17
        '
        Me.exp17.Location = New System.Drawing.Point(111, 327)
        Me.exp17.Name = "exp17"
        Me.exp17.Size = New System.Drawing.Size(28, 20)
        Me.exp17.TabIndex = 46
        Me.exp17.TabStop = False
        Me.exp17.Text = "例"
        Me.exp17.UseVisualStyleBackColor = True
        '
        'fc16
        '
        Me.fc16.Location = New System.Drawing.Point(189, 307)
        Me.fc16.Name = "fc16"
        Me.fc16.Size = New System.Drawing.Size(48, 20)
        Me.fc16.TabIndex = 51
        Me.fc16.Text = "文字"
        Me.fc16.UseVisualStyleBackColor = True
        '
        'bc16
        '
        Me.bc16.Location = New System.Drawing.Point(141, 307)
        Me.bc16.Name = "bc16"
        Me.bc16.Size = New System.Drawing.Size(48, 20)
        Me.bc16.TabIndex = 50
        Me.bc16.Text = "背景"
        Me.bc16.UseVisualStyleBackColor = True
        '
        'exp16
        '
        Me.exp16.Location = New System.Drawing.Point(111, 307)
        Me.exp16.Name = "exp16"
        Me.exp16.Size = New System.Drawing.Size(28, 20)
        Me.exp16.TabIndex = 49
        Me.exp16.TabStop = False
        Me.exp16.Text = "例"
        Me.exp16.UseVisualStyleBackColor = True
        '
        'fc15
        '
        Me.fc15.Location = New System.Drawing.Point(189, 287)
        Me.fc15.Name = "fc15"
        Me.fc15.Size = New System.Drawing.Size(48, 20)
        Me.fc15.TabIndex = 23
        Me.fc15.Text = "文字"
        Me.fc15.UseVisualStyleBackColor = True
        '
        'bc15
        '
        Me.bc15.Location = New System.Drawing.Point(141, 287)
        Me.bc15.Name = "bc15"
        Me.bc15.Size = New System.Drawing.Size(48, 20)
        Me.bc15.TabIndex = 24
        Me.bc15.Text = "背景"
        Me.bc15.UseVisualStyleBackColor = True
        '
        'exp15
        '
        Me.exp15.Location = New System.Drawing.Point(111, 287)
        Me.exp15.Name = "exp15"
        Me.exp15.Size = New System.Drawing.Size(28, 20)
        Me.exp15.TabIndex = 25
        Me.exp15.TabStop = False
        Me.exp15.Text = "例"
        Me.exp15.UseVisualStyleBackColor = True
        '
        'fc14
        '
        Me.fc14.Location = New System.Drawing.Point(189, 267)
        Me.fc14.Name = "fc14"
        Me.fc14.Size = New System.Drawing.Size(48, 20)
        Me.fc14.TabIndex = 20
        Me.fc14.Text = "文字"
        Me.fc14.UseVisualStyleBackColor = True
        '
        'bc14
        '
        Me.bc14.Location = New System.Drawing.Point(141, 267)
        Me.bc14.Name = "bc14"
        Me.bc14.Size = New System.Drawing.Size(48, 20)
        Me.bc14.TabIndex = 21
        Me.bc14.Text = "背景"
        Me.bc14.UseVisualStyleBackColor = True
        '
        'exp14
        '
        Me.exp14.Location = New System.Drawing.Point(111, 267)
        Me.exp14.Name = "exp14"
        Me.exp14.Size = New System.Drawing.Size(28, 20)
        Me.exp14.TabIndex = 22
        Me.exp14.TabStop = False
        Me.exp14.Text = "例"
        Me.exp14.UseVisualStyleBackColor = True
        '
        'fc13
        '
        Me.fc13.Location = New System.Drawing.Point(189, 247)
        Me.fc13.Name = "fc13"
        Me.fc13.Size = New System.Drawing.Size(48, 20)
        Me.fc13.TabIndex = 26
        Me.fc13.Text = "文字"
        Me.fc13.UseVisualStyleBackColor = True
        '
        'bc13
        '
        Me.bc13.Location = New System.Drawing.Point(141, 247)
        Me.bc13.Name = "bc13"
        Me.bc13.Size = New System.Drawing.Size(48, 20)
        Me.bc13.TabIndex = 30
        Me.bc13.Text = "背景"
        Me.bc13.UseVisualStyleBackColor = True
        '
        'exp13
        '
        Me.exp13.Location = New System.Drawing.Point(111, 247)
        Me.exp13.Name = "exp13"
        Me.exp13.Size = New System.Drawing.Size(28, 20)
        Me.exp13.TabIndex = 31
        Me.exp13.TabStop = False
        Me.exp13.Text = "例"
        Me.exp13.UseVisualStyleBackColor = True
        '
        'fc12
        '
        Me.fc12.Location = New System.Drawing.Point(189, 227)
        Me.fc12.Name = "fc12"
        Me.fc12.Size = New System.Drawing.Size(48, 20)
        Me.fc12.TabIndex = 32
        Me.fc12.Text = "文字"
        Me.fc12.UseVisualStyleBackColor = True
        '
        'bc12
        '
        Me.bc12.Location = New System.Drawing.Point(141, 227)
        Me.bc12.Name = "bc12"
        Me.bc12.Size = New System.Drawing.Size(48, 20)
        Me.bc12.TabIndex = 27
        Me.bc12.Text = "背景"
        Me.bc12.UseVisualStyleBackColor = True
        '
        'exp12
        '
        Me.exp12.Location = New System.Drawing.Point(111, 227)
        Me.exp12.Name = "exp12"
        Me.exp12.Size = New System.Drawing.Size(28, 20)
        Me.exp12.TabIndex = 28
        Me.exp12.TabStop = False
        Me.exp12.Text = "例"
        Me.exp12.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(7, 470)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(65, 12)
        Me.Label24.TabIndex = 11
        Me.Label24.Text = "フォーム背景"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(7, 450)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(84, 12)
        Me.Label23.TabIndex = 12
        Me.Label23.Text = "CE/BACKボタン"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(6, 430)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(48, 12)
        Me.Label22.TabIndex = 13
        Me.Label22.Text = "CAボタン"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(6, 410)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(53, 12)
        Me.Label21.TabIndex = 10
        Me.Label21.Text = "桁数表示"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(5, 390)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(80, 12)
        Me.Label20.TabIndex = 7
        Me.Label20.Text = "進数取出ボタン"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(6, 372)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(53, 12)
        Me.Label19.TabIndex = 8
        Me.Label19.Text = "進数表示"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(6, 351)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(74, 12)
        Me.Label18.TabIndex = 9
        Me.Label18.Text = "DELETEボタン"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(6, 330)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(98, 12)
        Me.Label17.TabIndex = 17
        Me.Label17.Text = "ALL DELETEボタン"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(6, 312)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(62, 12)
        Me.Label16.TabIndex = 18
        Me.Label16.Text = "SAVEボタン"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(6, 291)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(62, 12)
        Me.Label15.TabIndex = 19
        Me.Label15.Text = "LOADボタン"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(5, 271)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(68, 12)
        Me.Label14.TabIndex = 14
        Me.Label14.Text = "PASTEボタン"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(6, 251)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(62, 12)
        Me.Label13.TabIndex = 15
        Me.Label13.Text = "COPYボタン"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(6, 231)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(65, 12)
        Me.Label12.TabIndex = 16
        Me.Label12.Text = "演算子表示"
        '
        'Dialog2
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(365, 564)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Dialog2"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "EvbefenCLAC カスタマイズ"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents CB_defbase As System.Windows.Forms.CheckBox
    Friend WithEvents CB_arrange As System.Windows.Forms.CheckBox
    Friend WithEvents CB_memclear As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents fc11 As System.Windows.Forms.Button
    Friend WithEvents bc11 As System.Windows.Forms.Button
    Friend WithEvents exp11 As System.Windows.Forms.Button
    Friend WithEvents fc10 As System.Windows.Forms.Button
    Friend WithEvents bc10 As System.Windows.Forms.Button
    Friend WithEvents fc09 As System.Windows.Forms.Button
    Friend WithEvents bc09 As System.Windows.Forms.Button
    Friend WithEvents exp10 As System.Windows.Forms.Button
    Friend WithEvents fc08 As System.Windows.Forms.Button
    Friend WithEvents bc08 As System.Windows.Forms.Button
    Friend WithEvents exp09 As System.Windows.Forms.Button
    Friend WithEvents fc07 As System.Windows.Forms.Button
    Friend WithEvents bc07 As System.Windows.Forms.Button
    Friend WithEvents fc06 As System.Windows.Forms.Button
    Friend WithEvents exp08 As System.Windows.Forms.Button
    Friend WithEvents bc06 As System.Windows.Forms.Button
    Friend WithEvents fc05 As System.Windows.Forms.Button
    Friend WithEvents exp07 As System.Windows.Forms.Button
    Friend WithEvents bc05 As System.Windows.Forms.Button
    Friend WithEvents fc04 As System.Windows.Forms.Button
    Friend WithEvents exp06 As System.Windows.Forms.Button
    Friend WithEvents bc04 As System.Windows.Forms.Button
    Friend WithEvents fc03 As System.Windows.Forms.Button
    Friend WithEvents exp05 As System.Windows.Forms.Button
    Friend WithEvents bc03 As System.Windows.Forms.Button
    Friend WithEvents fc02 As System.Windows.Forms.Button
    Friend WithEvents exp04 As System.Windows.Forms.Button
    Friend WithEvents bc02 As System.Windows.Forms.Button
    Friend WithEvents fc01 As System.Windows.Forms.Button
    Friend WithEvents exp03 As System.Windows.Forms.Button
    Friend WithEvents bc01 As System.Windows.Forms.Button
    Friend WithEvents exp02 As System.Windows.Forms.Button
    Friend WithEvents exp01 As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents rdef As System.Windows.Forms.Button
    Friend WithEvents fc23 As System.Windows.Forms.Button
    Friend WithEvents fc22 As System.Windows.Forms.Button
    Friend WithEvents fc21 As System.Windows.Forms.Button
    Friend WithEvents fc20 As System.Windows.Forms.Button
    Friend WithEvents bc24 As System.Windows.Forms.Button
    Friend WithEvents bc23 As System.Windows.Forms.Button
    Friend WithEvents bc22 As System.Windows.Forms.Button
    Friend WithEvents bc21 As System.Windows.Forms.Button
    Friend WithEvents exp24 As System.Windows.Forms.Button
    Friend WithEvents bc20 As System.Windows.Forms.Button
    Friend WithEvents exp23 As System.Windows.Forms.Button
    Friend WithEvents exp22 As System.Windows.Forms.Button
    Friend WithEvents exp21 As System.Windows.Forms.Button
    Friend WithEvents exp20 As System.Windows.Forms.Button
    Friend WithEvents fc19 As System.Windows.Forms.Button
    Friend WithEvents bc19 As System.Windows.Forms.Button
    Friend WithEvents exp19 As System.Windows.Forms.Button
    Friend WithEvents fc18 As System.Windows.Forms.Button
    Friend WithEvents bc18 As System.Windows.Forms.Button
    Friend WithEvents exp18 As System.Windows.Forms.Button
    Friend WithEvents fc17 As System.Windows.Forms.Button
    Friend WithEvents bc17 As System.Windows.Forms.Button
    Friend WithEvents exp17 As System.Windows.Forms.Button
    Friend WithEvents fc16 As System.Windows.Forms.Button
    Friend WithEvents bc16 As System.Windows.Forms.Button
    Friend WithEvents exp16 As System.Windows.Forms.Button
    Friend WithEvents fc15 As System.Windows.Forms.Button
    Friend WithEvents bc15 As System.Windows.Forms.Button
    Friend WithEvents exp15 As System.Windows.Forms.Button
    Friend WithEvents fc14 As System.Windows.Forms.Button
    Friend WithEvents bc14 As System.Windows.Forms.Button
    Friend WithEvents exp14 As System.Windows.Forms.Button
    Friend WithEvents fc13 As System.Windows.Forms.Button
    Friend WithEvents bc13 As System.Windows.Forms.Button
    Friend WithEvents exp13 As System.Windows.Forms.Button
    Friend WithEvents fc12 As System.Windows.Forms.Button
    Friend WithEvents bc12 As System.Windows.Forms.Button
    Friend WithEvents exp12 As System.Windows.Forms.Button
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents ColorDialog2 As System.Windows.Forms.ColorDialog
    Friend WithEvents CB_funckey As System.Windows.Forms.CheckBox
    Friend WithEvents CB_scale As System.Windows.Forms.CheckBox

End Class
