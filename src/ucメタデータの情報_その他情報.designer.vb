<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucメタデータの情報_その他情報
    Inherits MetadataEditor.ucCommon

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucメタデータの情報_その他情報))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ucLanguage = New MetadataEditor.ucComboBox()
        Me.UcDateOnly1 = New MetadataEditor.ucDate()
        Me.UcComboBox1 = New MetadataEditor.ucComboBox()
        Me.UcMultiText1 = New MetadataEditor.ucMultiText()
        Me.ucTekiyoHani = New MetadataEditor.ucCheckedListBox()
        Me.ucMetaName = New MetadataEditor.ucText()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.ucLanguage)
        Me.Panel1.Controls.Add(Me.UcDateOnly1)
        Me.Panel1.Controls.Add(Me.UcComboBox1)
        Me.Panel1.Controls.Add(Me.UcMultiText1)
        Me.Panel1.Controls.Add(Me.ucTekiyoHani)
        Me.Panel1.Controls.Add(Me.ucMetaName)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 51)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(600, 372)
        Me.Panel1.TabIndex = 24
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(14, 60)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(92, 12)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "階層レベルの名称"
        '
        'ucLanguage
        '
        Me.ucLanguage.AddPropCodeList = Nothing
        Me.ucLanguage.AddPropControlNo = "163"
        Me.ucLanguage.AddPropDependentParentValue = Nothing
        Me.ucLanguage.AddPropDependentValue = Nothing
        Me.ucLanguage.AddPropDropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ucLanguage.AddPropInitializeValue = Nothing
        Me.ucLanguage.AddPropInput = False
        Me.ucLanguage.AddPropLabelCaption = "メタデータの言語"
        Me.ucLanguage.AddPropLabelWidth = 176
        Me.ucLanguage.AddPropXMLDescription = Nothing
        Me.ucLanguage.AddPropXMLDoc = Nothing
        Me.ucLanguage.AddPropXMLGroupNo = 0
        Me.ucLanguage.AddPropXMLGroupTag = Nothing
        Me.ucLanguage.AddPropXMLTag = Nothing
        Me.ucLanguage.AddPropXMLTagJapanese = Nothing
        Me.ucLanguage.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ucLanguage.BackColor = System.Drawing.Color.Transparent
        Me.ucLanguage.currentNode = Nothing
        Me.ucLanguage.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ucLanguage.Location = New System.Drawing.Point(12, 201)
        Me.ucLanguage.Name = "ucLanguage"
        Me.ucLanguage.Size = New System.Drawing.Size(543, 25)
        Me.ucLanguage.TabIndex = 3
        '
        'UcDateOnly1
        '
        Me.UcDateOnly1.AddPropControlNo = "162"
        Me.UcDateOnly1.AddPropDependentParentValue = Nothing
        Me.UcDateOnly1.AddPropDependentValue = Nothing
        Me.UcDateOnly1.AddPropInitializeValue = Nothing
        Me.UcDateOnly1.AddPropInput = False
        Me.UcDateOnly1.AddPropLabelCaption = "メタデータの作成日"
        Me.UcDateOnly1.AddPropLabelWidth = 176
        Me.UcDateOnly1.AddPropXMLDescription = Nothing
        Me.UcDateOnly1.AddPropXMLDoc = Nothing
        Me.UcDateOnly1.AddPropXMLGroupNo = 0
        Me.UcDateOnly1.AddPropXMLGroupTag = Nothing
        Me.UcDateOnly1.AddPropXMLTag = Nothing
        Me.UcDateOnly1.AddPropXMLTagJapanese = Nothing
        Me.UcDateOnly1.BackColor = System.Drawing.Color.Transparent
        Me.UcDateOnly1.currentNode = Nothing
        Me.UcDateOnly1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UcDateOnly1.Location = New System.Drawing.Point(12, 176)
        Me.UcDateOnly1.Name = "UcDateOnly1"
        Me.UcDateOnly1.Size = New System.Drawing.Size(330, 23)
        Me.UcDateOnly1.TabIndex = 2
        '
        'UcComboBox1
        '
        Me.UcComboBox1.AddPropCodeList = Nothing
        Me.UcComboBox1.AddPropControlNo = "164"
        Me.UcComboBox1.AddPropDependentParentValue = Nothing
        Me.UcComboBox1.AddPropDependentValue = Nothing
        Me.UcComboBox1.AddPropDropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UcComboBox1.AddPropInitializeValue = Nothing
        Me.UcComboBox1.AddPropInput = False
        Me.UcComboBox1.AddPropLabelCaption = "メタデータの文字コード"
        Me.UcComboBox1.AddPropLabelWidth = 176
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
        Me.UcComboBox1.Location = New System.Drawing.Point(12, 232)
        Me.UcComboBox1.Name = "UcComboBox1"
        Me.UcComboBox1.Size = New System.Drawing.Size(545, 23)
        Me.UcComboBox1.TabIndex = 4
        '
        'UcMultiText1
        '
        Me.UcMultiText1.AddPropControlNo = "161"
        Me.UcMultiText1.AddPropDependentValue = Nothing
        Me.UcMultiText1.AddPropInitializeValue = Nothing
        Me.UcMultiText1.AddPropInput = False
        Me.UcMultiText1.AddPropLabelCaption = "メタデータが供給される"
        Me.UcMultiText1.AddPropMustPictureVisible = False
        Me.UcMultiText1.AddPropRowCount = 5
        Me.UcMultiText1.AddPropXMLDescription = Nothing
        Me.UcMultiText1.AddPropXMLDoc = Nothing
        Me.UcMultiText1.AddPropXMLGroupNo = 0
        Me.UcMultiText1.AddPropXMLGroupTag = Nothing
        Me.UcMultiText1.AddPropXMLTag = Nothing
        Me.UcMultiText1.AddPropXMLTagJapanese = Nothing
        Me.UcMultiText1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UcMultiText1.BackColor = System.Drawing.Color.Transparent
        Me.UcMultiText1.currentNode = Nothing
        Me.UcMultiText1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UcMultiText1.Location = New System.Drawing.Point(12, 41)
        Me.UcMultiText1.Name = "UcMultiText1"
        Me.UcMultiText1.RowDatas = CType(resources.GetObject("UcMultiText1.RowDatas"), System.Collections.Generic.IDictionary(Of Integer, String))
        Me.UcMultiText1.Size = New System.Drawing.Size(544, 129)
        Me.UcMultiText1.TabIndex = 1
        '
        'ucTekiyoHani
        '
        Me.ucTekiyoHani.AddPropCodeList = Nothing
        Me.ucTekiyoHani.AddPropControlNo = "165"
        Me.ucTekiyoHani.AddPropDependentValue = Nothing
        Me.ucTekiyoHani.AddPropFixValueList = CType(resources.GetObject("ucTekiyoHani.AddPropFixValueList"), System.Collections.Generic.IList(Of String))
        Me.ucTekiyoHani.AddPropInitializeValue = Nothing
        Me.ucTekiyoHani.AddPropInput = False
        Me.ucTekiyoHani.AddPropLabelCaption = "メタデータの適用範囲"
        Me.ucTekiyoHani.AddPropLabelWidth = 176
        Me.ucTekiyoHani.AddPropXMLDescription = Nothing
        Me.ucTekiyoHani.AddPropXMLDoc = Nothing
        Me.ucTekiyoHani.AddPropXMLGroupNo = 0
        Me.ucTekiyoHani.AddPropXMLGroupTag = Nothing
        Me.ucTekiyoHani.AddPropXMLTag = Nothing
        Me.ucTekiyoHani.AddPropXMLTagJapanese = Nothing
        Me.ucTekiyoHani.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ucTekiyoHani.BackColor = System.Drawing.Color.Transparent
        Me.ucTekiyoHani.currentNode = Nothing
        Me.ucTekiyoHani.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ucTekiyoHani.Location = New System.Drawing.Point(12, 261)
        Me.ucTekiyoHani.Name = "ucTekiyoHani"
        Me.ucTekiyoHani.Size = New System.Drawing.Size(545, 100)
        Me.ucTekiyoHani.TabIndex = 5
        '
        'ucMetaName
        '
        Me.ucMetaName.AddPropControlNo = "160"
        Me.ucMetaName.AddPropDependentValue = Nothing
        Me.ucMetaName.AddPropInitializeValue = Nothing
        Me.ucMetaName.AddPropInput = False
        Me.ucMetaName.AddPropLabelCaption = "シリーズのメタデータ名"
        Me.ucMetaName.AddPropMustPictureVisible = False
        Me.ucMetaName.AddPropXMLDescription = Nothing
        Me.ucMetaName.AddPropXMLDoc = Nothing
        Me.ucMetaName.AddPropXMLGroupNo = 0
        Me.ucMetaName.AddPropXMLGroupTag = Nothing
        Me.ucMetaName.AddPropXMLTag = Nothing
        Me.ucMetaName.AddPropXMLTagJapanese = Nothing
        Me.ucMetaName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ucMetaName.BackColor = System.Drawing.Color.Transparent
        Me.ucMetaName.currentNode = Nothing
        Me.ucMetaName.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ucMetaName.Location = New System.Drawing.Point(12, 12)
        Me.ucMetaName.Name = "ucMetaName"
        Me.ucMetaName.Size = New System.Drawing.Size(544, 23)
        Me.ucMetaName.TabIndex = 0
        '
        'ucメタデータの情報_その他情報
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.Panel1)
        Me.MinimumSize = New System.Drawing.Size(570, 420)
        Me.Name = "ucメタデータの情報_その他情報"
        Me.Size = New System.Drawing.Size(600, 423)
        Me.Controls.SetChildIndex(Me.Panel1, 0)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ucMetaName As MetadataEditor.ucText
    Friend WithEvents ucTekiyoHani As MetadataEditor.ucCheckedListBox
    Friend WithEvents UcMultiText1 As MetadataEditor.ucMultiText
    Friend WithEvents UcComboBox1 As MetadataEditor.ucComboBox
    Friend WithEvents UcDateOnly1 As MetadataEditor.ucDate
    Friend WithEvents ucLanguage As MetadataEditor.ucComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
