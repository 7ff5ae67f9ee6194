<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucCheckedListBox
    Inherits MetadataEditor.ucControlCommon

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
        Me.clbList = New System.Windows.Forms.CheckedListBox()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.clbList)
        Me.Panel1.Location = New System.Drawing.Point(258, 0)
        Me.Panel1.Size = New System.Drawing.Size(314, 102)
        '
        'clbList
        '
        Me.clbList.CheckOnClick = True
        Me.clbList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.clbList.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.clbList.FormattingEnabled = True
        Me.clbList.Location = New System.Drawing.Point(0, 0)
        Me.clbList.Name = "clbList"
        Me.clbList.Size = New System.Drawing.Size(314, 94)
        Me.clbList.TabIndex = 37
        '
        'ucCheckedListBox
        '
        Me.Name = "ucCheckedListBox"
        Me.Size = New System.Drawing.Size(572, 105)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents clbList As System.Windows.Forms.CheckedListBox

End Class
