<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStart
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmStart))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.rdoDisplay_Game = New System.Windows.Forms.RadioButton
        Me.rdoDisplay_Seq = New System.Windows.Forms.RadioButton
        Me.chkAlphaU = New System.Windows.Forms.CheckBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.chkKata_9 = New System.Windows.Forms.CheckBox
        Me.chkHira_9 = New System.Windows.Forms.CheckBox
        Me.chkKata_8 = New System.Windows.Forms.CheckBox
        Me.chkKata_7 = New System.Windows.Forms.CheckBox
        Me.chkKata_6 = New System.Windows.Forms.CheckBox
        Me.chkKata_5 = New System.Windows.Forms.CheckBox
        Me.chkKata_4 = New System.Windows.Forms.CheckBox
        Me.chkKata_3 = New System.Windows.Forms.CheckBox
        Me.chkKata_2 = New System.Windows.Forms.CheckBox
        Me.chkKata_1 = New System.Windows.Forms.CheckBox
        Me.chkKata = New System.Windows.Forms.CheckBox
        Me.chkHira_8 = New System.Windows.Forms.CheckBox
        Me.chkHira_7 = New System.Windows.Forms.CheckBox
        Me.chkHira_6 = New System.Windows.Forms.CheckBox
        Me.chkHira_5 = New System.Windows.Forms.CheckBox
        Me.chkHira_4 = New System.Windows.Forms.CheckBox
        Me.chkHira_3 = New System.Windows.Forms.CheckBox
        Me.chkHira_2 = New System.Windows.Forms.CheckBox
        Me.chkHira_1 = New System.Windows.Forms.CheckBox
        Me.chkHira = New System.Windows.Forms.CheckBox
        Me.chk123_2 = New System.Windows.Forms.CheckBox
        Me.chk123_1 = New System.Windows.Forms.CheckBox
        Me.chk123 = New System.Windows.Forms.CheckBox
        Me.chkAlphaL_4 = New System.Windows.Forms.CheckBox
        Me.chkAlphaL_3 = New System.Windows.Forms.CheckBox
        Me.chkAlphaL_2 = New System.Windows.Forms.CheckBox
        Me.chkAlphaL_1 = New System.Windows.Forms.CheckBox
        Me.chkAlphaL = New System.Windows.Forms.CheckBox
        Me.chkAlphaU_4 = New System.Windows.Forms.CheckBox
        Me.chkAlphaU_3 = New System.Windows.Forms.CheckBox
        Me.chkAlphaU_2 = New System.Windows.Forms.CheckBox
        Me.chkAlphaU_1 = New System.Windows.Forms.CheckBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.設定ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.終了ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ヘルプToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.バージョン情報AToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.chkShowHint = New System.Windows.Forms.CheckBox
        Me.chkTimeAttack = New System.Windows.Forms.CheckBox
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rdoDisplay_Game)
        Me.GroupBox1.Controls.Add(Me.rdoDisplay_Seq)
        Me.GroupBox1.Location = New System.Drawing.Point(14, 42)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(234, 58)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "げーむ"
        '
        'rdoDisplay_Game
        '
        Me.rdoDisplay_Game.AutoSize = True
        Me.rdoDisplay_Game.Location = New System.Drawing.Point(136, 24)
        Me.rdoDisplay_Game.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.rdoDisplay_Game.Name = "rdoDisplay_Game"
        Me.rdoDisplay_Game.Size = New System.Drawing.Size(76, 20)
        Me.rdoDisplay_Game.TabIndex = 3
        Me.rdoDisplay_Game.Text = "ばらばら"
        Me.rdoDisplay_Game.UseVisualStyleBackColor = True
        '
        'rdoDisplay_Seq
        '
        Me.rdoDisplay_Seq.AutoSize = True
        Me.rdoDisplay_Seq.Checked = True
        Me.rdoDisplay_Seq.Location = New System.Drawing.Point(21, 24)
        Me.rdoDisplay_Seq.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.rdoDisplay_Seq.Name = "rdoDisplay_Seq"
        Me.rdoDisplay_Seq.Size = New System.Drawing.Size(89, 20)
        Me.rdoDisplay_Seq.TabIndex = 2
        Me.rdoDisplay_Seq.TabStop = True
        Me.rdoDisplay_Seq.Text = "じゅんばん"
        Me.rdoDisplay_Seq.UseVisualStyleBackColor = True
        '
        'chkAlphaU
        '
        Me.chkAlphaU.AutoSize = True
        Me.chkAlphaU.Checked = True
        Me.chkAlphaU.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkAlphaU.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkAlphaU.Location = New System.Drawing.Point(21, 35)
        Me.chkAlphaU.Name = "chkAlphaU"
        Me.chkAlphaU.Size = New System.Drawing.Size(73, 20)
        Me.chkAlphaU.TabIndex = 3
        Me.chkAlphaU.Text = "A B C"
        Me.chkAlphaU.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.chkKata_9)
        Me.GroupBox2.Controls.Add(Me.chkHira_9)
        Me.GroupBox2.Controls.Add(Me.chkKata_8)
        Me.GroupBox2.Controls.Add(Me.chkKata_7)
        Me.GroupBox2.Controls.Add(Me.chkKata_6)
        Me.GroupBox2.Controls.Add(Me.chkKata_5)
        Me.GroupBox2.Controls.Add(Me.chkKata_4)
        Me.GroupBox2.Controls.Add(Me.chkKata_3)
        Me.GroupBox2.Controls.Add(Me.chkKata_2)
        Me.GroupBox2.Controls.Add(Me.chkKata_1)
        Me.GroupBox2.Controls.Add(Me.chkKata)
        Me.GroupBox2.Controls.Add(Me.chkHira_8)
        Me.GroupBox2.Controls.Add(Me.chkHira_7)
        Me.GroupBox2.Controls.Add(Me.chkHira_6)
        Me.GroupBox2.Controls.Add(Me.chkHira_5)
        Me.GroupBox2.Controls.Add(Me.chkHira_4)
        Me.GroupBox2.Controls.Add(Me.chkHira_3)
        Me.GroupBox2.Controls.Add(Me.chkHira_2)
        Me.GroupBox2.Controls.Add(Me.chkHira_1)
        Me.GroupBox2.Controls.Add(Me.chkHira)
        Me.GroupBox2.Controls.Add(Me.chk123_2)
        Me.GroupBox2.Controls.Add(Me.chk123_1)
        Me.GroupBox2.Controls.Add(Me.chk123)
        Me.GroupBox2.Controls.Add(Me.chkAlphaL_4)
        Me.GroupBox2.Controls.Add(Me.chkAlphaL_3)
        Me.GroupBox2.Controls.Add(Me.chkAlphaL_2)
        Me.GroupBox2.Controls.Add(Me.chkAlphaL_1)
        Me.GroupBox2.Controls.Add(Me.chkAlphaL)
        Me.GroupBox2.Controls.Add(Me.chkAlphaU_4)
        Me.GroupBox2.Controls.Add(Me.chkAlphaU_3)
        Me.GroupBox2.Controls.Add(Me.chkAlphaU_2)
        Me.GroupBox2.Controls.Add(Me.chkAlphaU_1)
        Me.GroupBox2.Controls.Add(Me.chkAlphaU)
        Me.GroupBox2.Location = New System.Drawing.Point(15, 117)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(691, 423)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "はんい"
        '
        'chkKata_9
        '
        Me.chkKata_9.AutoSize = True
        Me.chkKata_9.Checked = True
        Me.chkKata_9.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkKata_9.Location = New System.Drawing.Point(495, 269)
        Me.chkKata_9.Name = "chkKata_9"
        Me.chkKata_9.Size = New System.Drawing.Size(104, 20)
        Me.chkKata_9.TabIndex = 36
        Me.chkKata_9.Text = "ラ リ ル レ ロ"
        Me.chkKata_9.UseVisualStyleBackColor = True
        '
        'chkHira_9
        '
        Me.chkHira_9.AutoSize = True
        Me.chkHira_9.Checked = True
        Me.chkHira_9.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkHira_9.Location = New System.Drawing.Point(272, 269)
        Me.chkHira_9.Name = "chkHira_9"
        Me.chkHira_9.Size = New System.Drawing.Size(106, 20)
        Me.chkHira_9.TabIndex = 26
        Me.chkHira_9.Text = "ら り る れ ろ"
        Me.chkHira_9.UseVisualStyleBackColor = True
        '
        'chkKata_8
        '
        Me.chkKata_8.AutoSize = True
        Me.chkKata_8.Checked = True
        Me.chkKata_8.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkKata_8.Location = New System.Drawing.Point(495, 243)
        Me.chkKata_8.Name = "chkKata_8"
        Me.chkKata_8.Size = New System.Drawing.Size(123, 20)
        Me.chkKata_8.TabIndex = 35
        Me.chkKata_8.Text = "ヤ ユ ヨ ワ ヲ ン"
        Me.chkKata_8.UseVisualStyleBackColor = True
        '
        'chkKata_7
        '
        Me.chkKata_7.AutoSize = True
        Me.chkKata_7.Checked = True
        Me.chkKata_7.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkKata_7.Location = New System.Drawing.Point(495, 217)
        Me.chkKata_7.Name = "chkKata_7"
        Me.chkKata_7.Size = New System.Drawing.Size(105, 20)
        Me.chkKata_7.TabIndex = 34
        Me.chkKata_7.Text = "マ ミ ム メ モ"
        Me.chkKata_7.UseVisualStyleBackColor = True
        '
        'chkKata_6
        '
        Me.chkKata_6.AutoSize = True
        Me.chkKata_6.Checked = True
        Me.chkKata_6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkKata_6.Location = New System.Drawing.Point(495, 191)
        Me.chkKata_6.Name = "chkKata_6"
        Me.chkKata_6.Size = New System.Drawing.Size(108, 20)
        Me.chkKata_6.TabIndex = 33
        Me.chkKata_6.Text = "ハ ヒ フ ヘ ホ"
        Me.chkKata_6.UseVisualStyleBackColor = True
        '
        'chkKata_5
        '
        Me.chkKata_5.AutoSize = True
        Me.chkKata_5.Checked = True
        Me.chkKata_5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkKata_5.Location = New System.Drawing.Point(495, 165)
        Me.chkKata_5.Name = "chkKata_5"
        Me.chkKata_5.Size = New System.Drawing.Size(108, 20)
        Me.chkKata_5.TabIndex = 32
        Me.chkKata_5.Text = "ナ ニ ヌ ネ ノ"
        Me.chkKata_5.UseVisualStyleBackColor = True
        '
        'chkKata_4
        '
        Me.chkKata_4.AutoSize = True
        Me.chkKata_4.Checked = True
        Me.chkKata_4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkKata_4.Location = New System.Drawing.Point(495, 139)
        Me.chkKata_4.Name = "chkKata_4"
        Me.chkKata_4.Size = New System.Drawing.Size(106, 20)
        Me.chkKata_4.TabIndex = 31
        Me.chkKata_4.Text = "タ チ ツ テ ト"
        Me.chkKata_4.UseVisualStyleBackColor = True
        '
        'chkKata_3
        '
        Me.chkKata_3.AutoSize = True
        Me.chkKata_3.Checked = True
        Me.chkKata_3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkKata_3.Location = New System.Drawing.Point(495, 113)
        Me.chkKata_3.Name = "chkKata_3"
        Me.chkKata_3.Size = New System.Drawing.Size(110, 20)
        Me.chkKata_3.TabIndex = 30
        Me.chkKata_3.Text = "サ シ ス セ ソ"
        Me.chkKata_3.UseVisualStyleBackColor = True
        '
        'chkKata_2
        '
        Me.chkKata_2.AutoSize = True
        Me.chkKata_2.Checked = True
        Me.chkKata_2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkKata_2.Location = New System.Drawing.Point(495, 87)
        Me.chkKata_2.Name = "chkKata_2"
        Me.chkKata_2.Size = New System.Drawing.Size(106, 20)
        Me.chkKata_2.TabIndex = 29
        Me.chkKata_2.Text = "カ キ ク ケ コ"
        Me.chkKata_2.UseVisualStyleBackColor = True
        '
        'chkKata_1
        '
        Me.chkKata_1.AutoSize = True
        Me.chkKata_1.Checked = True
        Me.chkKata_1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkKata_1.Location = New System.Drawing.Point(495, 61)
        Me.chkKata_1.Name = "chkKata_1"
        Me.chkKata_1.Size = New System.Drawing.Size(107, 20)
        Me.chkKata_1.TabIndex = 28
        Me.chkKata_1.Text = "ア イ ウ エ オ"
        Me.chkKata_1.UseVisualStyleBackColor = True
        '
        'chkKata
        '
        Me.chkKata.AutoSize = True
        Me.chkKata.Checked = True
        Me.chkKata.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkKata.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkKata.Location = New System.Drawing.Point(467, 35)
        Me.chkKata.Name = "chkKata"
        Me.chkKata.Size = New System.Drawing.Size(78, 20)
        Me.chkKata.TabIndex = 27
        Me.chkKata.Text = "ア イ ウ"
        Me.chkKata.UseVisualStyleBackColor = True
        '
        'chkHira_8
        '
        Me.chkHira_8.AutoSize = True
        Me.chkHira_8.Checked = True
        Me.chkHira_8.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkHira_8.Location = New System.Drawing.Point(272, 243)
        Me.chkHira_8.Name = "chkHira_8"
        Me.chkHira_8.Size = New System.Drawing.Size(131, 20)
        Me.chkHira_8.TabIndex = 25
        Me.chkHira_8.Text = "や ゆ よ わ を ん"
        Me.chkHira_8.UseVisualStyleBackColor = True
        '
        'chkHira_7
        '
        Me.chkHira_7.AutoSize = True
        Me.chkHira_7.Checked = True
        Me.chkHira_7.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkHira_7.Location = New System.Drawing.Point(272, 217)
        Me.chkHira_7.Name = "chkHira_7"
        Me.chkHira_7.Size = New System.Drawing.Size(111, 20)
        Me.chkHira_7.TabIndex = 24
        Me.chkHira_7.Text = "ま み む め も"
        Me.chkHira_7.UseVisualStyleBackColor = True
        '
        'chkHira_6
        '
        Me.chkHira_6.AutoSize = True
        Me.chkHira_6.Checked = True
        Me.chkHira_6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkHira_6.Location = New System.Drawing.Point(272, 191)
        Me.chkHira_6.Name = "chkHira_6"
        Me.chkHira_6.Size = New System.Drawing.Size(114, 20)
        Me.chkHira_6.TabIndex = 23
        Me.chkHira_6.Text = "は ひ ふ へ ほ"
        Me.chkHira_6.UseVisualStyleBackColor = True
        '
        'chkHira_5
        '
        Me.chkHira_5.AutoSize = True
        Me.chkHira_5.Checked = True
        Me.chkHira_5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkHira_5.Location = New System.Drawing.Point(272, 165)
        Me.chkHira_5.Name = "chkHira_5"
        Me.chkHira_5.Size = New System.Drawing.Size(115, 20)
        Me.chkHira_5.TabIndex = 22
        Me.chkHira_5.Text = "な に ぬ ね の"
        Me.chkHira_5.UseVisualStyleBackColor = True
        '
        'chkHira_4
        '
        Me.chkHira_4.AutoSize = True
        Me.chkHira_4.Checked = True
        Me.chkHira_4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkHira_4.Location = New System.Drawing.Point(272, 139)
        Me.chkHira_4.Name = "chkHira_4"
        Me.chkHira_4.Size = New System.Drawing.Size(108, 20)
        Me.chkHira_4.TabIndex = 21
        Me.chkHira_4.Text = "た ち つ て と"
        Me.chkHira_4.UseVisualStyleBackColor = True
        '
        'chkHira_3
        '
        Me.chkHira_3.AutoSize = True
        Me.chkHira_3.Checked = True
        Me.chkHira_3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkHira_3.Location = New System.Drawing.Point(272, 113)
        Me.chkHira_3.Name = "chkHira_3"
        Me.chkHira_3.Size = New System.Drawing.Size(110, 20)
        Me.chkHira_3.TabIndex = 20
        Me.chkHira_3.Text = "さ し す せ そ"
        Me.chkHira_3.UseVisualStyleBackColor = True
        '
        'chkHira_2
        '
        Me.chkHira_2.AutoSize = True
        Me.chkHira_2.Checked = True
        Me.chkHira_2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkHira_2.Location = New System.Drawing.Point(272, 87)
        Me.chkHira_2.Name = "chkHira_2"
        Me.chkHira_2.Size = New System.Drawing.Size(104, 20)
        Me.chkHira_2.TabIndex = 19
        Me.chkHira_2.Text = "か き く け こ"
        Me.chkHira_2.UseVisualStyleBackColor = True
        '
        'chkHira_1
        '
        Me.chkHira_1.AutoSize = True
        Me.chkHira_1.Checked = True
        Me.chkHira_1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkHira_1.Location = New System.Drawing.Point(272, 61)
        Me.chkHira_1.Name = "chkHira_1"
        Me.chkHira_1.Size = New System.Drawing.Size(109, 20)
        Me.chkHira_1.TabIndex = 18
        Me.chkHira_1.Text = "あ い う え お"
        Me.chkHira_1.UseVisualStyleBackColor = True
        '
        'chkHira
        '
        Me.chkHira.AutoSize = True
        Me.chkHira.Checked = True
        Me.chkHira.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkHira.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkHira.Location = New System.Drawing.Point(244, 35)
        Me.chkHira.Name = "chkHira"
        Me.chkHira.Size = New System.Drawing.Size(78, 20)
        Me.chkHira.TabIndex = 17
        Me.chkHira.Text = "あ い う"
        Me.chkHira.UseVisualStyleBackColor = True
        '
        'chk123_2
        '
        Me.chk123_2.AutoSize = True
        Me.chk123_2.Checked = True
        Me.chk123_2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk123_2.Location = New System.Drawing.Point(49, 387)
        Me.chk123_2.Name = "chk123_2"
        Me.chk123_2.Size = New System.Drawing.Size(87, 20)
        Me.chk123_2.TabIndex = 16
        Me.chk123_2.Text = "6 7 8 9 0"
        Me.chk123_2.UseVisualStyleBackColor = True
        '
        'chk123_1
        '
        Me.chk123_1.AutoSize = True
        Me.chk123_1.Checked = True
        Me.chk123_1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk123_1.Location = New System.Drawing.Point(49, 361)
        Me.chk123_1.Name = "chk123_1"
        Me.chk123_1.Size = New System.Drawing.Size(87, 20)
        Me.chk123_1.TabIndex = 15
        Me.chk123_1.Text = "1 2 3 4 5"
        Me.chk123_1.UseVisualStyleBackColor = True
        '
        'chk123
        '
        Me.chk123.AutoSize = True
        Me.chk123.Checked = True
        Me.chk123.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk123.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chk123.Location = New System.Drawing.Point(21, 335)
        Me.chk123.Name = "chk123"
        Me.chk123.Size = New System.Drawing.Size(66, 20)
        Me.chk123.TabIndex = 14
        Me.chk123.Text = "1 2 3"
        Me.chk123.UseVisualStyleBackColor = True
        '
        'chkAlphaL_4
        '
        Me.chkAlphaL_4.AutoSize = True
        Me.chkAlphaL_4.Checked = True
        Me.chkAlphaL_4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkAlphaL_4.Location = New System.Drawing.Point(49, 291)
        Me.chkAlphaL_4.Name = "chkAlphaL_4"
        Me.chkAlphaL_4.Size = New System.Drawing.Size(100, 20)
        Me.chkAlphaL_4.TabIndex = 13
        Me.chkAlphaL_4.Text = "u v w x y z"
        Me.chkAlphaL_4.UseVisualStyleBackColor = True
        '
        'chkAlphaL_3
        '
        Me.chkAlphaL_3.AutoSize = True
        Me.chkAlphaL_3.Checked = True
        Me.chkAlphaL_3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkAlphaL_3.Location = New System.Drawing.Point(49, 265)
        Me.chkAlphaL_3.Name = "chkAlphaL_3"
        Me.chkAlphaL_3.Size = New System.Drawing.Size(95, 20)
        Me.chkAlphaL_3.TabIndex = 12
        Me.chkAlphaL_3.Text = "o p q r s t"
        Me.chkAlphaL_3.UseVisualStyleBackColor = True
        '
        'chkAlphaL_2
        '
        Me.chkAlphaL_2.AutoSize = True
        Me.chkAlphaL_2.Checked = True
        Me.chkAlphaL_2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkAlphaL_2.Location = New System.Drawing.Point(49, 239)
        Me.chkAlphaL_2.Name = "chkAlphaL_2"
        Me.chkAlphaL_2.Size = New System.Drawing.Size(102, 20)
        Me.chkAlphaL_2.TabIndex = 11
        Me.chkAlphaL_2.Text = "h i j k l m n"
        Me.chkAlphaL_2.UseVisualStyleBackColor = True
        '
        'chkAlphaL_1
        '
        Me.chkAlphaL_1.AutoSize = True
        Me.chkAlphaL_1.Checked = True
        Me.chkAlphaL_1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkAlphaL_1.Location = New System.Drawing.Point(49, 213)
        Me.chkAlphaL_1.Name = "chkAlphaL_1"
        Me.chkAlphaL_1.Size = New System.Drawing.Size(109, 20)
        Me.chkAlphaL_1.TabIndex = 10
        Me.chkAlphaL_1.Text = "a b c d e f g"
        Me.chkAlphaL_1.UseVisualStyleBackColor = True
        '
        'chkAlphaL
        '
        Me.chkAlphaL.AutoSize = True
        Me.chkAlphaL.Checked = True
        Me.chkAlphaL.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkAlphaL.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkAlphaL.Location = New System.Drawing.Point(21, 187)
        Me.chkAlphaL.Name = "chkAlphaL"
        Me.chkAlphaL.Size = New System.Drawing.Size(66, 20)
        Me.chkAlphaL.TabIndex = 9
        Me.chkAlphaL.Text = "a b c"
        Me.chkAlphaL.UseVisualStyleBackColor = True
        '
        'chkAlphaU_4
        '
        Me.chkAlphaU_4.AutoSize = True
        Me.chkAlphaU_4.Checked = True
        Me.chkAlphaU_4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkAlphaU_4.Location = New System.Drawing.Point(49, 139)
        Me.chkAlphaU_4.Name = "chkAlphaU_4"
        Me.chkAlphaU_4.Size = New System.Drawing.Size(112, 20)
        Me.chkAlphaU_4.TabIndex = 7
        Me.chkAlphaU_4.Text = "U V W X Y Z"
        Me.chkAlphaU_4.UseVisualStyleBackColor = True
        '
        'chkAlphaU_3
        '
        Me.chkAlphaU_3.AutoSize = True
        Me.chkAlphaU_3.Checked = True
        Me.chkAlphaU_3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkAlphaU_3.Location = New System.Drawing.Point(49, 113)
        Me.chkAlphaU_3.Name = "chkAlphaU_3"
        Me.chkAlphaU_3.Size = New System.Drawing.Size(113, 20)
        Me.chkAlphaU_3.TabIndex = 6
        Me.chkAlphaU_3.Text = "O P Q R S T"
        Me.chkAlphaU_3.UseVisualStyleBackColor = True
        '
        'chkAlphaU_2
        '
        Me.chkAlphaU_2.AutoSize = True
        Me.chkAlphaU_2.Checked = True
        Me.chkAlphaU_2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkAlphaU_2.Location = New System.Drawing.Point(49, 87)
        Me.chkAlphaU_2.Name = "chkAlphaU_2"
        Me.chkAlphaU_2.Size = New System.Drawing.Size(121, 20)
        Me.chkAlphaU_2.TabIndex = 5
        Me.chkAlphaU_2.Text = "H I J K L M N"
        Me.chkAlphaU_2.UseVisualStyleBackColor = True
        '
        'chkAlphaU_1
        '
        Me.chkAlphaU_1.AutoSize = True
        Me.chkAlphaU_1.Checked = True
        Me.chkAlphaU_1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkAlphaU_1.Location = New System.Drawing.Point(49, 61)
        Me.chkAlphaU_1.Name = "chkAlphaU_1"
        Me.chkAlphaU_1.Size = New System.Drawing.Size(127, 20)
        Me.chkAlphaU_1.TabIndex = 4
        Me.chkAlphaU_1.Text = "A B C D E F G"
        Me.chkAlphaU_1.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(356, 557)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(155, 47)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "はじめる"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(551, 557)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(155, 47)
        Me.Button2.TabIndex = 6
        Me.Button2.Text = "おわる"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ヘルプToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(723, 24)
        Me.MenuStrip1.TabIndex = 9
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.設定ToolStripMenuItem, Me.ToolStripSeparator1, Me.終了ToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(70, 20)
        Me.ToolStripMenuItem1.Text = "ファイル(&F)"
        '
        '設定ToolStripMenuItem
        '
        Me.設定ToolStripMenuItem.Name = "設定ToolStripMenuItem"
        Me.設定ToolStripMenuItem.Size = New System.Drawing.Size(116, 22)
        Me.設定ToolStripMenuItem.Text = "設定..."
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(113, 6)
        '
        '終了ToolStripMenuItem
        '
        Me.終了ToolStripMenuItem.Name = "終了ToolStripMenuItem"
        Me.終了ToolStripMenuItem.Size = New System.Drawing.Size(116, 22)
        Me.終了ToolStripMenuItem.Text = "終了(&X)"
        '
        'ヘルプToolStripMenuItem
        '
        Me.ヘルプToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.バージョン情報AToolStripMenuItem})
        Me.ヘルプToolStripMenuItem.Name = "ヘルプToolStripMenuItem"
        Me.ヘルプToolStripMenuItem.Size = New System.Drawing.Size(67, 20)
        Me.ヘルプToolStripMenuItem.Text = "ヘルプ(&H)"
        '
        'バージョン情報AToolStripMenuItem
        '
        Me.バージョン情報AToolStripMenuItem.Name = "バージョン情報AToolStripMenuItem"
        Me.バージョン情報AToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.バージョン情報AToolStripMenuItem.Text = "バージョン情報(&A)"
        '
        'chkShowHint
        '
        Me.chkShowHint.AutoSize = True
        Me.chkShowHint.Checked = True
        Me.chkShowHint.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkShowHint.Location = New System.Drawing.Point(301, 54)
        Me.chkShowHint.Name = "chkShowHint"
        Me.chkShowHint.Size = New System.Drawing.Size(166, 20)
        Me.chkShowHint.TabIndex = 10
        Me.chkShowHint.Text = "ひんと　もじを　ひょうじ"
        Me.chkShowHint.UseVisualStyleBackColor = True
        '
        'chkTimeAttack
        '
        Me.chkTimeAttack.AutoSize = True
        Me.chkTimeAttack.Location = New System.Drawing.Point(301, 80)
        Me.chkTimeAttack.Name = "chkTimeAttack"
        Me.chkTimeAttack.Size = New System.Drawing.Size(122, 20)
        Me.chkTimeAttack.TabIndex = 11
        Me.chkTimeAttack.Text = "じかん　そくてい"
        Me.chkTimeAttack.UseVisualStyleBackColor = True
        '
        'frmStart
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(723, 628)
        Me.Controls.Add(Me.chkTimeAttack)
        Me.Controls.Add(Me.chkShowHint)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmStart"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "きーをおぼえよう"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents rdoDisplay_Game As System.Windows.Forms.RadioButton
    Friend WithEvents rdoDisplay_Seq As System.Windows.Forms.RadioButton
    Friend WithEvents chkAlphaU As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents chkAlphaL_4 As System.Windows.Forms.CheckBox
    Friend WithEvents chkAlphaL_3 As System.Windows.Forms.CheckBox
    Friend WithEvents chkAlphaL_2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkAlphaL_1 As System.Windows.Forms.CheckBox
    Friend WithEvents chkAlphaL As System.Windows.Forms.CheckBox
    Friend WithEvents chkAlphaU_4 As System.Windows.Forms.CheckBox
    Friend WithEvents chkAlphaU_3 As System.Windows.Forms.CheckBox
    Friend WithEvents chkAlphaU_2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkAlphaU_1 As System.Windows.Forms.CheckBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents chk123_2 As System.Windows.Forms.CheckBox
    Friend WithEvents chk123_1 As System.Windows.Forms.CheckBox
    Friend WithEvents chk123 As System.Windows.Forms.CheckBox
    Friend WithEvents chkKata_8 As System.Windows.Forms.CheckBox
    Friend WithEvents chkKata_7 As System.Windows.Forms.CheckBox
    Friend WithEvents chkKata_6 As System.Windows.Forms.CheckBox
    Friend WithEvents chkKata_5 As System.Windows.Forms.CheckBox
    Friend WithEvents chkKata_4 As System.Windows.Forms.CheckBox
    Friend WithEvents chkKata_3 As System.Windows.Forms.CheckBox
    Friend WithEvents chkKata_2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkKata_1 As System.Windows.Forms.CheckBox
    Friend WithEvents chkKata As System.Windows.Forms.CheckBox
    Friend WithEvents chkHira_8 As System.Windows.Forms.CheckBox
    Friend WithEvents chkHira_7 As System.Windows.Forms.CheckBox
    Friend WithEvents chkHira_6 As System.Windows.Forms.CheckBox
    Friend WithEvents chkHira_5 As System.Windows.Forms.CheckBox
    Friend WithEvents chkHira_4 As System.Windows.Forms.CheckBox
    Friend WithEvents chkHira_3 As System.Windows.Forms.CheckBox
    Friend WithEvents chkHira_2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkHira_1 As System.Windows.Forms.CheckBox
    Friend WithEvents chkHira As System.Windows.Forms.CheckBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 終了ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ヘルプToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents バージョン情報AToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents chkShowHint As System.Windows.Forms.CheckBox
    Friend WithEvents chkTimeAttack As System.Windows.Forms.CheckBox
    Friend WithEvents 設定ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents chkKata_9 As System.Windows.Forms.CheckBox
    Friend WithEvents chkHira_9 As System.Windows.Forms.CheckBox
End Class
