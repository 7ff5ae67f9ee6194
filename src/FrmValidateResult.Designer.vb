<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmValidateResult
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmValidateResult))
        Me.txtResult = New System.Windows.Forms.TextBox()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.pnlOKCancel = New System.Windows.Forms.Panel()
        Me.pnlOK = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.lblKihonNG = New System.Windows.Forms.Label()
        Me.lblSyosaiNG = New System.Windows.Forms.Label()
        Me.lblSave = New System.Windows.Forms.Label()
        Me.pnlOKCancel.SuspendLayout()
        Me.pnlOK.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtResult
        '
        Me.txtResult.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtResult.BackColor = System.Drawing.Color.White
        Me.txtResult.Location = New System.Drawing.Point(12, 57)
        Me.txtResult.Multiline = True
        Me.txtResult.Name = "txtResult"
        Me.txtResult.ReadOnly = True
        Me.txtResult.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtResult.Size = New System.Drawing.Size(664, 349)
        Me.txtResult.TabIndex = 0
        '
        'btnOK
        '
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.Location = New System.Drawing.Point(34, 14)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(85, 27)
        Me.btnOK.TabIndex = 1
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(188, 14)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(85, 27)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "キャンセル"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'pnlOKCancel
        '
        Me.pnlOKCancel.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.pnlOKCancel.Controls.Add(Me.btnCancel)
        Me.pnlOKCancel.Controls.Add(Me.btnOK)
        Me.pnlOKCancel.Location = New System.Drawing.Point(193, 410)
        Me.pnlOKCancel.Name = "pnlOKCancel"
        Me.pnlOKCancel.Size = New System.Drawing.Size(304, 49)
        Me.pnlOKCancel.TabIndex = 3
        '
        'pnlOK
        '
        Me.pnlOK.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.pnlOK.Controls.Add(Me.Button1)
        Me.pnlOK.Location = New System.Drawing.Point(276, 407)
        Me.pnlOK.Name = "pnlOK"
        Me.pnlOK.Size = New System.Drawing.Size(147, 54)
        Me.pnlOK.TabIndex = 4
        '
        'Button1
        '
        Me.Button1.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Button1.Location = New System.Drawing.Point(33, 12)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(85, 27)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "OK"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'lblKihonNG
        '
        Me.lblKihonNG.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKihonNG.Location = New System.Drawing.Point(12, 13)
        Me.lblKihonNG.Name = "lblKihonNG"
        Me.lblKihonNG.Size = New System.Drawing.Size(330, 30)
        Me.lblKihonNG.TabIndex = 5
        Me.lblKihonNG.Text = "このデータには必要項目が入力されていません。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "以下の不足項目を入力してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'lblSyosaiNG
        '
        Me.lblSyosaiNG.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSyosaiNG.Location = New System.Drawing.Point(12, 13)
        Me.lblSyosaiNG.Name = "lblSyosaiNG"
        Me.lblSyosaiNG.Size = New System.Drawing.Size(330, 30)
        Me.lblSyosaiNG.TabIndex = 6
        Me.lblSyosaiNG.Text = "このデータにはJMP2.0に準拠した必須情報が不足しています。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "以下の不足項目を入力してください。"
        '
        'lblSave
        '
        Me.lblSave.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSave.Location = New System.Drawing.Point(12, 41)
        Me.lblSave.Name = "lblSave"
        Me.lblSave.Size = New System.Drawing.Size(149, 11)
        Me.lblSave.TabIndex = 7
        Me.lblSave.Text = "保存しますか？"
        '
        'FrmValidateResult
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.GhostWhite
        Me.ClientSize = New System.Drawing.Size(688, 464)
        Me.Controls.Add(Me.lblSave)
        Me.Controls.Add(Me.lblSyosaiNG)
        Me.Controls.Add(Me.lblKihonNG)
        Me.Controls.Add(Me.pnlOK)
        Me.Controls.Add(Me.pnlOKCancel)
        Me.Controls.Add(Me.txtResult)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(426, 396)
        Me.Name = "FrmValidateResult"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "チェック結果"
        Me.pnlOKCancel.ResumeLayout(False)
        Me.pnlOK.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtResult As System.Windows.Forms.TextBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents pnlOKCancel As System.Windows.Forms.Panel
    Friend WithEvents pnlOK As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents lblKihonNG As System.Windows.Forms.Label
    Friend WithEvents lblSyosaiNG As System.Windows.Forms.Label
    Friend WithEvents lblSave As System.Windows.Forms.Label
End Class
