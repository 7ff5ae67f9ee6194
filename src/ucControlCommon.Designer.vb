<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucControlCommon
    Inherits System.Windows.Forms.UserControl

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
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

    'メモ: 以下のプロシージャを Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使って変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TextLabelLabel = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.picMust = New System.Windows.Forms.PictureBox
        Me.picMustOK = New System.Windows.Forms.PictureBox
        CType(Me.picMust, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picMustOK, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TextLabelLabel
        '
        Me.TextLabelLabel.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextLabelLabel.Location = New System.Drawing.Point(20, 0)
        Me.TextLabelLabel.Name = "TextLabelLabel"
        Me.TextLabelLabel.Size = New System.Drawing.Size(229, 25)
        Me.TextLabelLabel.TabIndex = 34
        Me.TextLabelLabel.Text = "Label1"
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Panel1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Panel1.Location = New System.Drawing.Point(249, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(247, 25)
        Me.Panel1.TabIndex = 36
        '
        'picMust
        '
        Me.picMust.BackColor = System.Drawing.Color.Transparent
        Me.picMust.Image = My.Resources.Resources.NG3
        Me.picMust.Location = New System.Drawing.Point(0, 0)
        Me.picMust.Name = "picMust"
        Me.picMust.Size = New System.Drawing.Size(20, 20)
        Me.picMust.TabIndex = 35
        Me.picMust.TabStop = False
        '
        'picMustOK
        '
        Me.picMustOK.BackColor = System.Drawing.Color.Transparent
        Me.picMustOK.Image = My.Resources.Resources.OK3
        Me.picMustOK.Location = New System.Drawing.Point(0, 0)
        Me.picMustOK.Name = "picMustOK"
        Me.picMustOK.Size = New System.Drawing.Size(20, 20)
        Me.picMustOK.TabIndex = 37
        Me.picMustOK.TabStop = False
        Me.picMustOK.Visible = False
        '
        'ucControlCommon
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.TextLabelLabel)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.picMust)
        Me.Controls.Add(Me.picMustOK)
        Me.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Name = "ucControlCommon"
        Me.Size = New System.Drawing.Size(496, 25)
        CType(Me.picMust, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picMustOK, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TextLabelLabel As System.Windows.Forms.Label
    Friend WithEvents picMust As System.Windows.Forms.PictureBox
    Protected Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents picMustOK As System.Windows.Forms.PictureBox

End Class
