<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDoFunByoInput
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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.UcDoFunByoS = New MetadataEditor.ucDoFunByo
        Me.UcDoFunByoN = New MetadataEditor.ucDoFunByo
        Me.UcDoFunByoW = New MetadataEditor.ucDoFunByo
        Me.UcDoFunByoE = New MetadataEditor.ucDoFunByo
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(6, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(197, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "入力した度分秒を度形式に変換します。"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(6, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(228, 12)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "確定ボタンを押すと、元画面に十進法の数値で"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(6, 40)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(75, 12)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "入力されます。"
        '
        'btnOK
        '
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.Enabled = False
        Me.btnOK.Location = New System.Drawing.Point(109, 175)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(60, 24)
        Me.btnOK.TabIndex = 4
        Me.btnOK.Text = "確定"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(175, 175)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(60, 24)
        Me.btnCancel.TabIndex = 5
        Me.btnCancel.Text = "キャンセル"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'UcDoFunByoS
        '
        Me.UcDoFunByoS.BackColor = System.Drawing.Color.Transparent
        Me.UcDoFunByoS.Location = New System.Drawing.Point(8, 141)
        Me.UcDoFunByoS.Name = "UcDoFunByoS"
        Me.UcDoFunByoS.Size = New System.Drawing.Size(236, 22)
        Me.UcDoFunByoS.TabIndex = 3
        Me.UcDoFunByoS.Title = "南側境界"
        '
        'UcDoFunByoN
        '
        Me.UcDoFunByoN.BackColor = System.Drawing.Color.Transparent
        Me.UcDoFunByoN.Location = New System.Drawing.Point(8, 113)
        Me.UcDoFunByoN.Name = "UcDoFunByoN"
        Me.UcDoFunByoN.Size = New System.Drawing.Size(236, 22)
        Me.UcDoFunByoN.TabIndex = 2
        Me.UcDoFunByoN.Title = "北側境界"
        '
        'UcDoFunByoW
        '
        Me.UcDoFunByoW.BackColor = System.Drawing.Color.Transparent
        Me.UcDoFunByoW.Location = New System.Drawing.Point(8, 85)
        Me.UcDoFunByoW.Name = "UcDoFunByoW"
        Me.UcDoFunByoW.Size = New System.Drawing.Size(236, 22)
        Me.UcDoFunByoW.TabIndex = 1
        Me.UcDoFunByoW.Title = "西側境界"
        '
        'UcDoFunByoE
        '
        Me.UcDoFunByoE.BackColor = System.Drawing.Color.Transparent
        Me.UcDoFunByoE.Location = New System.Drawing.Point(8, 56)
        Me.UcDoFunByoE.Name = "UcDoFunByoE"
        Me.UcDoFunByoE.Size = New System.Drawing.Size(236, 23)
        Me.UcDoFunByoE.TabIndex = 0
        Me.UcDoFunByoE.Title = "東側境界"
        '
        'frmDoFunByoInput
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.ClientSize = New System.Drawing.Size(249, 208)
        Me.ControlBox = False
        Me.Controls.Add(Me.UcDoFunByoS)
        Me.Controls.Add(Me.UcDoFunByoN)
        Me.Controls.Add(Me.UcDoFunByoW)
        Me.Controls.Add(Me.UcDoFunByoE)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmDoFunByoInput"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "度分秒形式で入力"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents UcDoFunByoE As ucDoFunByo
    Friend WithEvents UcDoFunByoW As ucDoFunByo
    Friend WithEvents UcDoFunByoN As ucDoFunByo
    Friend WithEvents UcDoFunByoS As ucDoFunByo
End Class
