<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGame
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGame))
        Me.lblHintLetter = New System.Windows.Forms.Label()
        Me.lblMainLetter = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lblErapsedTime = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblHintLetter
        '
        Me.lblHintLetter.AutoSize = True
        Me.lblHintLetter.Font = New System.Drawing.Font("ＭＳ ゴシック", 50.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHintLetter.Location = New System.Drawing.Point(705, 441)
        Me.lblHintLetter.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblHintLetter.Name = "lblHintLetter"
        Me.lblHintLetter.Size = New System.Drawing.Size(97, 67)
        Me.lblHintLetter.TabIndex = 5
        Me.lblHintLetter.Text = "ｗ"
        Me.lblHintLetter.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMainLetter
        '
        Me.lblMainLetter.AutoSize = True
        Me.lblMainLetter.Font = New System.Drawing.Font("ＭＳ ゴシック", 300.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMainLetter.Location = New System.Drawing.Point(32, 39)
        Me.lblMainLetter.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblMainLetter.Name = "lblMainLetter"
        Me.lblMainLetter.Size = New System.Drawing.Size(567, 400)
        Me.lblMainLetter.TabIndex = 4
        Me.lblMainLetter.Text = "Ｗ"
        Me.lblMainLetter.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(18, 11)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(442, 16)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "[Ctrl] + [Shift] + [F] でフォント変更、　[Ctrl] + [Shift] + [X] で中止"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(12, 30)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(100, 50)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 7
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'lblErapsedTime
        '
        Me.lblErapsedTime.AutoSize = True
        Me.lblErapsedTime.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblErapsedTime.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblErapsedTime.Location = New System.Drawing.Point(1097, 0)
        Me.lblErapsedTime.Name = "lblErapsedTime"
        Me.lblErapsedTime.Size = New System.Drawing.Size(93, 27)
        Me.lblErapsedTime.TabIndex = 8
        Me.lblErapsedTime.Text = "Label2"
        Me.lblErapsedTime.Visible = False
        '
        'frmGame
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1190, 1004)
        Me.Controls.Add(Me.lblErapsedTime)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHintLetter)
        Me.Controls.Add(Me.lblMainLetter)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmGame"
        Me.Text = "きーをおぼえよう"
        Me.TopMost = True
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblHintLetter As System.Windows.Forms.Label
    Friend WithEvents lblMainLetter As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblErapsedTime As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
