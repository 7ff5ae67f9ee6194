<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uc参照系情報_参照系情報
    Inherits MetadataEditor.ucCommon

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Uc参照系情報_参照系情報_パネル1 = New MetadataEditor.uc参照系情報_参照系情報_パネル()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Uc参照系情報_参照系情報_パネル2 = New MetadataEditor.uc参照系情報_参照系情報_パネル()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Uc参照系情報_参照系情報_パネル3 = New MetadataEditor.uc参照系情報_参照系情報_パネル()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Uc参照系情報_参照系情報_パネル4 = New MetadataEditor.uc参照系情報_参照系情報_パネル()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.Uc参照系情報_参照系情報_パネル5 = New MetadataEditor.uc参照系情報_参照系情報_パネル()
        Me.btnCopy = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.TabControl1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 51)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(620, 439)
        Me.Panel1.TabIndex = 3
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(620, 439)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Uc参照系情報_参照系情報_パネル1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(612, 413)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Uc参照系情報_参照系情報_パネル1
        '
        Me.Uc参照系情報_参照系情報_パネル1.AddPropXMLGroupNo = 1
        Me.Uc参照系情報_参照系情報_パネル1.AddPropXMLGroupTag = Nothing
        Me.Uc参照系情報_参照系情報_パネル1.BackColor = System.Drawing.Color.Transparent
        Me.Uc参照系情報_参照系情報_パネル1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Uc参照系情報_参照系情報_パネル1.Location = New System.Drawing.Point(3, 3)
        Me.Uc参照系情報_参照系情報_パネル1.Name = "Uc参照系情報_参照系情報_パネル1"
        Me.Uc参照系情報_参照系情報_パネル1.Size = New System.Drawing.Size(606, 407)
        Me.Uc参照系情報_参照系情報_パネル1.TabIndex = 0
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Uc参照系情報_参照系情報_パネル2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(612, 413)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Uc参照系情報_参照系情報_パネル2
        '
        Me.Uc参照系情報_参照系情報_パネル2.AddPropXMLGroupNo = 2
        Me.Uc参照系情報_参照系情報_パネル2.AddPropXMLGroupTag = Nothing
        Me.Uc参照系情報_参照系情報_パネル2.BackColor = System.Drawing.Color.Transparent
        Me.Uc参照系情報_参照系情報_パネル2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Uc参照系情報_参照系情報_パネル2.Location = New System.Drawing.Point(3, 3)
        Me.Uc参照系情報_参照系情報_パネル2.Name = "Uc参照系情報_参照系情報_パネル2"
        Me.Uc参照系情報_参照系情報_パネル2.Size = New System.Drawing.Size(606, 407)
        Me.Uc参照系情報_参照系情報_パネル2.TabIndex = 0
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Uc参照系情報_参照系情報_パネル3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(612, 413)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "3"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Uc参照系情報_参照系情報_パネル3
        '
        Me.Uc参照系情報_参照系情報_パネル3.AddPropXMLGroupNo = 3
        Me.Uc参照系情報_参照系情報_パネル3.AddPropXMLGroupTag = Nothing
        Me.Uc参照系情報_参照系情報_パネル3.BackColor = System.Drawing.Color.Transparent
        Me.Uc参照系情報_参照系情報_パネル3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Uc参照系情報_参照系情報_パネル3.Location = New System.Drawing.Point(3, 3)
        Me.Uc参照系情報_参照系情報_パネル3.Name = "Uc参照系情報_参照系情報_パネル3"
        Me.Uc参照系情報_参照系情報_パネル3.Size = New System.Drawing.Size(606, 407)
        Me.Uc参照系情報_参照系情報_パネル3.TabIndex = 0
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Uc参照系情報_参照系情報_パネル4)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(612, 413)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "4"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Uc参照系情報_参照系情報_パネル4
        '
        Me.Uc参照系情報_参照系情報_パネル4.AddPropXMLGroupNo = 4
        Me.Uc参照系情報_参照系情報_パネル4.AddPropXMLGroupTag = Nothing
        Me.Uc参照系情報_参照系情報_パネル4.BackColor = System.Drawing.Color.Transparent
        Me.Uc参照系情報_参照系情報_パネル4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Uc参照系情報_参照系情報_パネル4.Location = New System.Drawing.Point(3, 3)
        Me.Uc参照系情報_参照系情報_パネル4.Name = "Uc参照系情報_参照系情報_パネル4"
        Me.Uc参照系情報_参照系情報_パネル4.Size = New System.Drawing.Size(606, 407)
        Me.Uc参照系情報_参照系情報_パネル4.TabIndex = 0
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Uc参照系情報_参照系情報_パネル5)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(612, 413)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "5"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Uc参照系情報_参照系情報_パネル5
        '
        Me.Uc参照系情報_参照系情報_パネル5.AddPropXMLGroupNo = 5
        Me.Uc参照系情報_参照系情報_パネル5.AddPropXMLGroupTag = Nothing
        Me.Uc参照系情報_参照系情報_パネル5.BackColor = System.Drawing.Color.Transparent
        Me.Uc参照系情報_参照系情報_パネル5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Uc参照系情報_参照系情報_パネル5.Location = New System.Drawing.Point(3, 3)
        Me.Uc参照系情報_参照系情報_パネル5.Name = "Uc参照系情報_参照系情報_パネル5"
        Me.Uc参照系情報_参照系情報_パネル5.Size = New System.Drawing.Size(606, 407)
        Me.Uc参照系情報_参照系情報_パネル5.TabIndex = 0
        '
        'btnCopy
        '
        Me.btnCopy.Location = New System.Drawing.Point(354, 35)
        Me.btnCopy.Name = "btnCopy"
        Me.btnCopy.Size = New System.Drawing.Size(236, 23)
        Me.btnCopy.TabIndex = 1
        Me.btnCopy.Text = "データの整備範囲の情報からコピー"
        Me.btnCopy.UseVisualStyleBackColor = True
        '
        'uc参照系情報_参照系情報
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.btnCopy)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "uc参照系情報_参照系情報"
        Me.Size = New System.Drawing.Size(620, 490)
        Me.Controls.SetChildIndex(Me.Panel1, 0)
        Me.Controls.SetChildIndex(Me.btnCopy, 0)
        Me.Panel1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Uc参照系情報_参照系情報_パネル1 As MetadataEditor.uc参照系情報_参照系情報_パネル
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Uc参照系情報_参照系情報_パネル2 As MetadataEditor.uc参照系情報_参照系情報_パネル
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Uc参照系情報_参照系情報_パネル3 As MetadataEditor.uc参照系情報_参照系情報_パネル
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents Uc参照系情報_参照系情報_パネル4 As MetadataEditor.uc参照系情報_参照系情報_パネル
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents Uc参照系情報_参照系情報_パネル5 As MetadataEditor.uc参照系情報_参照系情報_パネル
    Friend WithEvents btnCopy As System.Windows.Forms.Button
End Class
