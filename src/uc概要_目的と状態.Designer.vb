<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uc概要_目的と状態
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(uc概要_目的と状態))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.UcComboBox1 = New MetadataEditor.ucComboBox
        Me.UcCheckedListBox1 = New MetadataEditor.ucCheckedListBox
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.UcComboBox1)
        Me.Panel1.Controls.Add(Me.UcCheckedListBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 51)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(570, 249)
        Me.Panel1.TabIndex = 6
        '
        'UcComboBox1
        '
        Me.UcComboBox1.AddPropCodeList = Nothing
        Me.UcComboBox1.AddPropControlNo = "8"
        Me.UcComboBox1.AddPropDependentParentValue = Nothing
        Me.UcComboBox1.AddPropDependentValue = Nothing
        Me.UcComboBox1.AddPropDropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.UcComboBox1.AddPropInitializeValue = Nothing
        Me.UcComboBox1.AddPropInput = False
        Me.UcComboBox1.AddPropLabelCaption = "データの目的"
        Me.UcComboBox1.AddPropLabelWidth = 150
        Me.UcComboBox1.AddPropMustPictureVisible = False
        Me.UcComboBox1.AddPropXMLDescription = Nothing
        Me.UcComboBox1.AddPropXMLDoc = Nothing
        Me.UcComboBox1.AddPropXMLGroupNo = 0
        Me.UcComboBox1.AddPropXMLGroupTag = Nothing
        Me.UcComboBox1.AddPropXMLTag = Nothing
        Me.UcComboBox1.AddPropXMLTagJapanese = Nothing
        Me.UcComboBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UcComboBox1.BackColor = System.Drawing.Color.Transparent
        Me.UcComboBox1.currentNode = Nothing
        Me.UcComboBox1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UcComboBox1.Location = New System.Drawing.Point(13, 6)
        Me.UcComboBox1.Name = "UcComboBox1"
        Me.UcComboBox1.Size = New System.Drawing.Size(483, 28)
        Me.UcComboBox1.TabIndex = 0
        '
        'UcCheckedListBox1
        '
        Me.UcCheckedListBox1.AddPropCodeList = Nothing
        Me.UcCheckedListBox1.AddPropControlNo = "9"
        Me.UcCheckedListBox1.AddPropDependentValue = Nothing
        Me.UcCheckedListBox1.AddPropFixValueList = CType(resources.GetObject("UcCheckedListBox1.AddPropFixValueList"), System.Collections.Generic.IList(Of String))
        Me.UcCheckedListBox1.AddPropInitializeValue = Nothing
        Me.UcCheckedListBox1.AddPropInput = False
        Me.UcCheckedListBox1.AddPropLabelCaption = "作業状況"
        Me.UcCheckedListBox1.AddPropLabelWidth = 150
        Me.UcCheckedListBox1.AddPropMustPictureVisible = False
        Me.UcCheckedListBox1.AddPropXMLDescription = Nothing
        Me.UcCheckedListBox1.AddPropXMLDoc = Nothing
        Me.UcCheckedListBox1.AddPropXMLGroupNo = 0
        Me.UcCheckedListBox1.AddPropXMLGroupTag = Nothing
        Me.UcCheckedListBox1.AddPropXMLTag = Nothing
        Me.UcCheckedListBox1.AddPropXMLTagJapanese = Nothing
        Me.UcCheckedListBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UcCheckedListBox1.BackColor = System.Drawing.Color.Transparent
        Me.UcCheckedListBox1.currentNode = Nothing
        Me.UcCheckedListBox1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UcCheckedListBox1.Location = New System.Drawing.Point(13, 40)
        Me.UcCheckedListBox1.Name = "UcCheckedListBox1"
        Me.UcCheckedListBox1.Size = New System.Drawing.Size(483, 122)
        Me.UcCheckedListBox1.TabIndex = 1
        '
        'uc概要_目的と状態
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.Panel1)
        Me.Name = "uc概要_目的と状態"
        Me.Size = New System.Drawing.Size(570, 300)
        Me.Controls.SetChildIndex(Me.Panel1, 0)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents UcCheckedListBox1 As MetadataEditor.ucCheckedListBox
    Friend WithEvents UcComboBox1 As MetadataEditor.ucComboBox

End Class
