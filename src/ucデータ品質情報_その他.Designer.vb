<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucデータ品質情報_その他
    Inherits MetadataEditor.ucCommonSelectPanel

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.chkKeifu = New System.Windows.Forms.CheckBox()
        Me.chkHoukoku = New System.Windows.Forms.CheckBox()
        Me.chkSuichoku = New System.Windows.Forms.CheckBox()
        Me.chkTime = New System.Windows.Forms.CheckBox()
        Me.chkKijyutu = New System.Windows.Forms.CheckBox()
        Me.chkTekiyoHani = New System.Windows.Forms.CheckBox()
        Me.chkLevel = New System.Windows.Forms.CheckBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.chkKeifu)
        Me.Panel1.Controls.Add(Me.chkHoukoku)
        Me.Panel1.Controls.Add(Me.chkSuichoku)
        Me.Panel1.Controls.Add(Me.chkTime)
        Me.Panel1.Controls.Add(Me.chkKijyutu)
        Me.Panel1.Controls.Add(Me.chkTekiyoHani)
        Me.Panel1.Controls.Add(Me.chkLevel)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Panel1.Location = New System.Drawing.Point(0, 51)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(593, 320)
        Me.Panel1.TabIndex = 6
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(113, 286)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(142, 12)
        Me.Label2.TabIndex = 19
        Me.Label2.Text = "「レベル」の入力が必要です。"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Blue
        Me.Label8.Location = New System.Drawing.Point(113, 249)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(142, 12)
        Me.Label8.TabIndex = 18
        Me.Label8.Text = "「レベル」の入力が必要です。"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Blue
        Me.Label7.Location = New System.Drawing.Point(113, 216)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(142, 12)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "「レベル」の入力が必要です。"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Blue
        Me.Label6.Location = New System.Drawing.Point(113, 181)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(142, 12)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "「レベル」の入力が必要です。"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Blue
        Me.Label5.Location = New System.Drawing.Point(188, 146)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(142, 12)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "「レベル」の入力が必要です。"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Blue
        Me.Label4.Location = New System.Drawing.Point(113, 111)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(142, 12)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "「レベル」の入力が必要です。"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(17, 44)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(410, 13)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "入力する場合は、入力したい項目を選択した後で、「次へ」進んでください。"
        '
        'chkKeifu
        '
        Me.chkKeifu.AutoSize = True
        Me.chkKeifu.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkKeifu.Location = New System.Drawing.Point(20, 284)
        Me.chkKeifu.Name = "chkKeifu"
        Me.chkKeifu.Size = New System.Drawing.Size(52, 17)
        Me.chkKeifu.TabIndex = 11
        Me.chkKeifu.Text = "系譜"
        Me.chkKeifu.UseVisualStyleBackColor = True
        '
        'chkHoukoku
        '
        Me.chkHoukoku.AutoSize = True
        Me.chkHoukoku.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkHoukoku.Location = New System.Drawing.Point(20, 249)
        Me.chkHoukoku.Name = "chkHoukoku"
        Me.chkHoukoku.Size = New System.Drawing.Size(52, 17)
        Me.chkHoukoku.TabIndex = 10
        Me.chkHoukoku.Text = "報告"
        Me.chkHoukoku.UseVisualStyleBackColor = True
        '
        'chkSuichoku
        '
        Me.chkSuichoku.AutoSize = True
        Me.chkSuichoku.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkSuichoku.Location = New System.Drawing.Point(20, 214)
        Me.chkSuichoku.Name = "chkSuichoku"
        Me.chkSuichoku.Size = New System.Drawing.Size(78, 17)
        Me.chkSuichoku.TabIndex = 9
        Me.chkSuichoku.Text = "垂直要素"
        Me.chkSuichoku.UseVisualStyleBackColor = True
        '
        'chkTime
        '
        Me.chkTime.AutoSize = True
        Me.chkTime.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkTime.Location = New System.Drawing.Point(20, 179)
        Me.chkTime.Name = "chkTime"
        Me.chkTime.Size = New System.Drawing.Size(78, 17)
        Me.chkTime.TabIndex = 8
        Me.chkTime.Text = "時間要素"
        Me.chkTime.UseVisualStyleBackColor = True
        '
        'chkKijyutu
        '
        Me.chkKijyutu.AutoSize = True
        Me.chkKijyutu.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkKijyutu.Location = New System.Drawing.Point(20, 144)
        Me.chkKijyutu.Name = "chkKijyutu"
        Me.chkKijyutu.Size = New System.Drawing.Size(152, 17)
        Me.chkKijyutu.TabIndex = 7
        Me.chkKijyutu.Text = "適用範囲に関する情報"
        Me.chkKijyutu.UseVisualStyleBackColor = True
        '
        'chkTekiyoHani
        '
        Me.chkTekiyoHani.AutoSize = True
        Me.chkTekiyoHani.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkTekiyoHani.Location = New System.Drawing.Point(20, 109)
        Me.chkTekiyoHani.Name = "chkTekiyoHani"
        Me.chkTekiyoHani.Size = New System.Drawing.Size(78, 17)
        Me.chkTekiyoHani.TabIndex = 6
        Me.chkTekiyoHani.Text = "適用範囲"
        Me.chkTekiyoHani.UseVisualStyleBackColor = True
        '
        'chkLevel
        '
        Me.chkLevel.AutoSize = True
        Me.chkLevel.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkLevel.Location = New System.Drawing.Point(20, 74)
        Me.chkLevel.Name = "chkLevel"
        Me.chkLevel.Size = New System.Drawing.Size(62, 17)
        Me.chkLevel.TabIndex = 5
        Me.chkLevel.Text = "レベル"
        Me.chkLevel.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(17, 15)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(278, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "データの品質情報は入力をしなくても構いません。"
        '
        'ucデータ品質情報_その他
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.Panel1)
        Me.Name = "ucデータ品質情報_その他"
        Me.Size = New System.Drawing.Size(593, 371)
        Me.VisibleLabelCpation2 = False
        Me.Controls.SetChildIndex(Me.Panel1, 0)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents chkKeifu As System.Windows.Forms.CheckBox
    Friend WithEvents chkHoukoku As System.Windows.Forms.CheckBox
    Friend WithEvents chkSuichoku As System.Windows.Forms.CheckBox
    Friend WithEvents chkTime As System.Windows.Forms.CheckBox
    Friend WithEvents chkKijyutu As System.Windows.Forms.CheckBox
    Friend WithEvents chkTekiyoHani As System.Windows.Forms.CheckBox
    Friend WithEvents chkLevel As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label

End Class
