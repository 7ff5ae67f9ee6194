<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucDoFunByo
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

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtByo = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtFun = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtDo = New System.Windows.Forms.TextBox
        Me.lblTitle = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(216, 4)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(17, 12)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "″"
        '
        'txtByo
        '
        Me.txtByo.Location = New System.Drawing.Point(164, 3)
        Me.txtByo.MaxLength = 7
        Me.txtByo.Name = "txtByo"
        Me.txtByo.ShortcutsEnabled = False
        Me.txtByo.Size = New System.Drawing.Size(52, 19)
        Me.txtByo.TabIndex = 11
        Me.txtByo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(149, 4)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(17, 12)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "′"
        '
        'txtFun
        '
        Me.txtFun.Location = New System.Drawing.Point(122, 3)
        Me.txtFun.MaxLength = 2
        Me.txtFun.Name = "txtFun"
        Me.txtFun.ShortcutsEnabled = False
        Me.txtFun.Size = New System.Drawing.Size(25, 19)
        Me.txtFun.TabIndex = 10
        Me.txtFun.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(108, 4)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(17, 12)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "°"
        '
        'txtDo
        '
        Me.txtDo.Location = New System.Drawing.Point(73, 3)
        Me.txtDo.MaxLength = 3
        Me.txtDo.Name = "txtDo"
        Me.txtDo.ShortcutsEnabled = False
        Me.txtDo.Size = New System.Drawing.Size(34, 19)
        Me.txtDo.TabIndex = 9
        Me.txtDo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTitle
        '
        Me.lblTitle.AutoSize = True
        Me.lblTitle.Location = New System.Drawing.Point(2, 7)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(38, 12)
        Me.lblTitle.TabIndex = 15
        Me.lblTitle.Text = "Label1"
        '
        'ucDoFunByo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtByo)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtFun)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtDo)
        Me.Name = "ucDoFunByo"
        Me.Size = New System.Drawing.Size(240, 25)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtByo As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtFun As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtDo As System.Windows.Forms.TextBox
    Friend WithEvents lblTitle As System.Windows.Forms.Label
End Class
