<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uc概要_その他
    Inherits MetadataEditor.ucCommonSelectPanel

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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
        Me.Label2 = New System.Windows.Forms.Label
        Me.chkMokuteki = New System.Windows.Forms.CheckBox
        Me.chkGaiyo = New System.Windows.Forms.CheckBox
        Me.chkKijyutu = New System.Windows.Forms.CheckBox
        Me.chkRiyo = New System.Windows.Forms.CheckBox
        Me.chkKuukann = New System.Windows.Forms.CheckBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(17, 39)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(431, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "入力する場合には、必要な項目にチェックを入れてから「次へ」進んでください。"
        '
        'chkMokuteki
        '
        Me.chkMokuteki.AutoSize = True
        Me.chkMokuteki.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkMokuteki.Location = New System.Drawing.Point(20, 74)
        Me.chkMokuteki.Name = "chkMokuteki"
        Me.chkMokuteki.Size = New System.Drawing.Size(88, 17)
        Me.chkMokuteki.TabIndex = 3
        Me.chkMokuteki.Text = "目的と状態"
        Me.chkMokuteki.UseVisualStyleBackColor = True
        '
        'chkGaiyo
        '
        Me.chkGaiyo.AutoSize = True
        Me.chkGaiyo.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkGaiyo.Location = New System.Drawing.Point(20, 109)
        Me.chkGaiyo.Name = "chkGaiyo"
        Me.chkGaiyo.Size = New System.Drawing.Size(91, 17)
        Me.chkGaiyo.TabIndex = 4
        Me.chkGaiyo.Text = "概要の図示"
        Me.chkGaiyo.UseVisualStyleBackColor = True
        '
        'chkKijyutu
        '
        Me.chkKijyutu.AutoSize = True
        Me.chkKijyutu.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkKijyutu.Location = New System.Drawing.Point(20, 144)
        Me.chkKijyutu.Name = "chkKijyutu"
        Me.chkKijyutu.Size = New System.Drawing.Size(122, 17)
        Me.chkKijyutu.TabIndex = 5
        Me.chkKijyutu.Text = "記述的キーワード"
        Me.chkKijyutu.UseVisualStyleBackColor = True
        '
        'chkRiyo
        '
        Me.chkRiyo.AutoSize = True
        Me.chkRiyo.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkRiyo.Location = New System.Drawing.Point(20, 179)
        Me.chkRiyo.Name = "chkRiyo"
        Me.chkRiyo.Size = New System.Drawing.Size(78, 17)
        Me.chkRiyo.TabIndex = 6
        Me.chkRiyo.Text = "利用制限"
        Me.chkRiyo.UseVisualStyleBackColor = True
        '
        'chkKuukann
        '
        Me.chkKuukann.AutoSize = True
        Me.chkKuukann.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkKuukann.Location = New System.Drawing.Point(20, 214)
        Me.chkKuukann.Name = "chkKuukann"
        Me.chkKuukann.Size = New System.Drawing.Size(91, 17)
        Me.chkKuukann.TabIndex = 7
        Me.chkKuukann.Text = "空間解像度"
        Me.chkKuukann.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(17, 15)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(387, 13)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "以下の項目は、データの概要のうち入力しなくても構わない項目です。"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.chkMokuteki)
        Me.Panel1.Controls.Add(Me.chkKuukann)
        Me.Panel1.Controls.Add(Me.chkGaiyo)
        Me.Panel1.Controls.Add(Me.chkRiyo)
        Me.Panel1.Controls.Add(Me.chkKijyutu)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 51)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(512, 245)
        Me.Panel1.TabIndex = 10
        '
        'uc概要_その他
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.Panel1)
        Me.Name = "uc概要_その他"
        Me.Size = New System.Drawing.Size(512, 296)
        Me.VisibleLabelCpation2 = False
        Me.Controls.SetChildIndex(Me.Panel1, 0)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents chkMokuteki As System.Windows.Forms.CheckBox
    Friend WithEvents chkGaiyo As System.Windows.Forms.CheckBox
    Friend WithEvents chkKijyutu As System.Windows.Forms.CheckBox
    Friend WithEvents chkRiyo As System.Windows.Forms.CheckBox
    Friend WithEvents chkKuukann As System.Windows.Forms.CheckBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel

End Class
