<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConfig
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
        components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConfig))
        Me.txtSEOk = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnSEOkSelect = New System.Windows.Forms.Button
        Me.btnSEOkListening = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtSEClear = New System.Windows.Forms.TextBox
        Me.btnSEClearListening = New System.Windows.Forms.Button
        Me.btnSEClearSelect = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtImagePath = New System.Windows.Forms.TextBox
        Me.btnImagePathSelect = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.btnOK = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.numClearWait = New System.Windows.Forms.NumericUpDown
        Me.Label7 = New System.Windows.Forms.Label
        Me.btnCancel = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.txtConfigPath = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape
        CType(Me.numClearWait, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtSEOk
        '
        Me.txtSEOk.Location = New System.Drawing.Point(193, 23)
        Me.txtSEOk.Margin = New System.Windows.Forms.Padding(4)
        Me.txtSEOk.Name = "txtSEOk"
        Me.txtSEOk.Size = New System.Drawing.Size(381, 23)
        Me.txtSEOk.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(18, 27)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "正解時効果音"
        '
        'btnSEOkSelect
        '
        Me.btnSEOkSelect.Location = New System.Drawing.Point(582, 21)
        Me.btnSEOkSelect.Margin = New System.Windows.Forms.Padding(4)
        Me.btnSEOkSelect.Name = "btnSEOkSelect"
        Me.btnSEOkSelect.Size = New System.Drawing.Size(74, 27)
        Me.btnSEOkSelect.TabIndex = 2
        Me.btnSEOkSelect.Text = "参照"
        Me.btnSEOkSelect.UseVisualStyleBackColor = True
        '
        'btnSEOkListening
        '
        Me.btnSEOkListening.Location = New System.Drawing.Point(664, 21)
        Me.btnSEOkListening.Margin = New System.Windows.Forms.Padding(4)
        Me.btnSEOkListening.Name = "btnSEOkListening"
        Me.btnSEOkListening.Size = New System.Drawing.Size(74, 27)
        Me.btnSEOkListening.TabIndex = 3
        Me.btnSEOkListening.Text = "試聴"
        Me.btnSEOkListening.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(18, 63)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(136, 16)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "全問正解時効果音"
        '
        'txtSEClear
        '
        Me.txtSEClear.Location = New System.Drawing.Point(193, 60)
        Me.txtSEClear.Margin = New System.Windows.Forms.Padding(4)
        Me.txtSEClear.Name = "txtSEClear"
        Me.txtSEClear.Size = New System.Drawing.Size(381, 23)
        Me.txtSEClear.TabIndex = 5
        '
        'btnSEClearListening
        '
        Me.btnSEClearListening.Location = New System.Drawing.Point(664, 58)
        Me.btnSEClearListening.Margin = New System.Windows.Forms.Padding(4)
        Me.btnSEClearListening.Name = "btnSEClearListening"
        Me.btnSEClearListening.Size = New System.Drawing.Size(74, 27)
        Me.btnSEClearListening.TabIndex = 7
        Me.btnSEClearListening.Text = "試聴"
        Me.btnSEClearListening.UseVisualStyleBackColor = True
        '
        'btnSEClearSelect
        '
        Me.btnSEClearSelect.Location = New System.Drawing.Point(582, 58)
        Me.btnSEClearSelect.Margin = New System.Windows.Forms.Padding(4)
        Me.btnSEClearSelect.Name = "btnSEClearSelect"
        Me.btnSEClearSelect.Size = New System.Drawing.Size(74, 27)
        Me.btnSEClearSelect.TabIndex = 6
        Me.btnSEClearSelect.Text = "参照"
        Me.btnSEClearSelect.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(18, 147)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(167, 16)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "全問正解時画像フォルダ"
        '
        'txtImagePath
        '
        Me.txtImagePath.Location = New System.Drawing.Point(193, 144)
        Me.txtImagePath.Margin = New System.Windows.Forms.Padding(4)
        Me.txtImagePath.Name = "txtImagePath"
        Me.txtImagePath.Size = New System.Drawing.Size(381, 23)
        Me.txtImagePath.TabIndex = 9
        '
        'btnImagePathSelect
        '
        Me.btnImagePathSelect.Location = New System.Drawing.Point(582, 142)
        Me.btnImagePathSelect.Margin = New System.Windows.Forms.Padding(4)
        Me.btnImagePathSelect.Name = "btnImagePathSelect"
        Me.btnImagePathSelect.Size = New System.Drawing.Size(74, 27)
        Me.btnImagePathSelect.TabIndex = 10
        Me.btnImagePathSelect.Text = "参照"
        Me.btnImagePathSelect.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(193, 87)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(329, 16)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "※効果音は、 .wav, .mid, .mp3 に対応しています。"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(190, 171)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(332, 16)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "※画像は、 .bmp, .jpg, .gif, .png に対応しています。"
        '
        'btnOK
        '
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.Location = New System.Drawing.Point(471, 322)
        Me.btnOK.Margin = New System.Windows.Forms.Padding(4)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(124, 27)
        Me.btnOK.TabIndex = 13
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(18, 249)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(133, 16)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "全問正解後の動作"
        '
        'numClearWait
        '
        Me.numClearWait.Location = New System.Drawing.Point(193, 247)
        Me.numClearWait.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.numClearWait.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numClearWait.Name = "numClearWait"
        Me.numClearWait.Size = New System.Drawing.Size(60, 23)
        Me.numClearWait.TabIndex = 15
        Me.numClearWait.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numClearWait.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(260, 249)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(185, 16)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "秒待機後、元の画面に戻る"
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(614, 322)
        Me.btnCancel.Margin = New System.Windows.Forms.Padding(4)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(124, 27)
        Me.btnCancel.TabIndex = 17
        Me.btnCancel.Text = "キャンセル"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.AddExtension = False
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        Me.OpenFileDialog1.Filter = "音楽ファイル|*.wav;*.mid;*.mp3"
        Me.OpenFileDialog1.InitialDirectory = ".\se"
        '
        'txtConfigPath
        '
        Me.txtConfigPath.Location = New System.Drawing.Point(193, 405)
        Me.txtConfigPath.Name = "txtConfigPath"
        Me.txtConfigPath.ReadOnly = True
        Me.txtConfigPath.Size = New System.Drawing.Size(545, 23)
        Me.txtConfigPath.TabIndex = 18
        Me.txtConfigPath.TabStop = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(18, 408)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(130, 16)
        Me.Label8.TabIndex = 19
        Me.Label8.Text = "設定ファイルの場所"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(762, 440)
        Me.ShapeContainer1.TabIndex = 20
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape1
        '
        Me.LineShape1.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 8
        Me.LineShape1.X2 = 748
        Me.LineShape1.Y1 = 392
        Me.LineShape1.Y2 = 392
        '
        'frmConfig
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(762, 440)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtConfigPath)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.numClearWait)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.btnImagePathSelect)
        Me.Controls.Add(Me.txtImagePath)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.btnSEClearListening)
        Me.Controls.Add(Me.btnSEClearSelect)
        Me.Controls.Add(Me.txtSEClear)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnSEOkListening)
        Me.Controls.Add(Me.btnSEOkSelect)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtSEOk)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmConfig"
        Me.Text = "設定 - きーをおぼえよう"
        CType(Me.numClearWait, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtSEOk As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnSEOkSelect As System.Windows.Forms.Button
    Friend WithEvents btnSEOkListening As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtSEClear As System.Windows.Forms.TextBox
    Friend WithEvents btnSEClearListening As System.Windows.Forms.Button
    Friend WithEvents btnSEClearSelect As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtImagePath As System.Windows.Forms.TextBox
    Friend WithEvents btnImagePathSelect As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents numClearWait As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents txtConfigPath As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
End Class
