<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucデータ品質情報_報告_パネル
    Inherits ucPanelCommon

    'ユーザー コントロールがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucデータ品質情報_報告_パネル))
        Me.UcComboBox2 = New MetadataEditor.ucComboBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.UcSelect1 = New MetadataEditor.ucSelect()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.UcMultiText1 = New MetadataEditor.ucMultiText()
        Me.UcText4 = New MetadataEditor.ucText()
        Me.UcComboBox6 = New MetadataEditor.ucComboBox()
        Me.UcComboBox4 = New MetadataEditor.ucComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.UcSelect4 = New MetadataEditor.ucSelect()
        Me.ucDateType = New MetadataEditor.ucComboBox()
        Me.UcDate = New MetadataEditor.ucDate()
        Me.UcText2 = New MetadataEditor.ucText()
        Me.UcComboBox3 = New MetadataEditor.ucComboBox()
        Me.UcSelect2 = New MetadataEditor.ucSelect()
        Me.UcComboBox1 = New MetadataEditor.ucComboBox()
        Me.UcComboBox5 = New MetadataEditor.ucComboBox()
        Me.UcSelect3 = New MetadataEditor.ucSelect()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'UcComboBox2
        '
        Me.UcComboBox2.AddPropCodeList = Nothing
        Me.UcComboBox2.AddPropControlNo = "147"
        Me.UcComboBox2.AddPropDependentParentValue = Nothing
        Me.UcComboBox2.AddPropDependentValue = Nothing
        Me.UcComboBox2.AddPropDropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.UcComboBox2.AddPropInitializeValue = Nothing
        Me.UcComboBox2.AddPropInput = False
        Me.UcComboBox2.AddPropLabelCaption = "測量に使用した作業規程・製品仕様書等"
        Me.UcComboBox2.AddPropLabelWidth = 280
        Me.UcComboBox2.AddPropMustPictureVisible = False
        Me.UcComboBox2.AddPropXMLDescription = Nothing
        Me.UcComboBox2.AddPropXMLDoc = Nothing
        Me.UcComboBox2.AddPropXMLGroupNo = 0
        Me.UcComboBox2.AddPropXMLGroupTag = Nothing
        Me.UcComboBox2.AddPropXMLTag = Nothing
        Me.UcComboBox2.AddPropXMLTagJapanese = Nothing
        Me.UcComboBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UcComboBox2.BackColor = System.Drawing.Color.Transparent
        Me.UcComboBox2.currentNode = Nothing
        Me.UcComboBox2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UcComboBox2.Location = New System.Drawing.Point(6, 19)
        Me.UcComboBox2.Name = "UcComboBox2"
        Me.UcComboBox2.Size = New System.Drawing.Size(537, 21)
        Me.UcComboBox2.TabIndex = 0
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.UcSelect1)
        Me.GroupBox2.Controls.Add(Me.GroupBox3)
        Me.GroupBox2.Controls.Add(Me.GroupBox1)
        Me.GroupBox2.Location = New System.Drawing.Point(9, 47)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(561, 359)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "品質評価　　　「適合性の結果」または「定量的結果」を入力してください。"
        '
        'UcSelect1
        '
        Me.UcSelect1.AddPropControlNo = "147-148-149-150-151"
        Me.UcSelect1.AddPropDependentValue = Nothing
        Me.UcSelect1.AddPropInitializeValue = Nothing
        Me.UcSelect1.AddPropInput = False
        Me.UcSelect1.AddPropIsAnd = True
        Me.UcSelect1.AddPropIsXOR = True
        Me.UcSelect1.AddPropLabelCaption = "適合性の結果"
        Me.UcSelect1.AddPropSelectControls = "147,148,149,150,151"
        Me.UcSelect1.AddPropXMLDescription = Nothing
        Me.UcSelect1.AddPropXMLDoc = Nothing
        Me.UcSelect1.AddPropXMLGroupNo = 0
        Me.UcSelect1.AddPropXMLGroupTag = Nothing
        Me.UcSelect1.AddPropXMLTag = Nothing
        Me.UcSelect1.AddPropXMLTagJapanese = Nothing
        Me.UcSelect1.BackColor = System.Drawing.Color.Transparent
        Me.UcSelect1.currentNode = Nothing
        Me.UcSelect1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UcSelect1.Location = New System.Drawing.Point(-1, 15)
        Me.UcSelect1.Name = "UcSelect1"
        Me.UcSelect1.Size = New System.Drawing.Size(16, 16)
        Me.UcSelect1.TabIndex = 2
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.UcMultiText1)
        Me.GroupBox3.Controls.Add(Me.UcText4)
        Me.GroupBox3.Controls.Add(Me.UcComboBox6)
        Me.GroupBox3.Controls.Add(Me.UcComboBox4)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 179)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(549, 176)
        Me.GroupBox3.TabIndex = 7
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "定量的結果"
        '
        'UcMultiText1
        '
        Me.UcMultiText1.AddPropControlNo = "155"
        Me.UcMultiText1.AddPropDependentValue = Nothing
        Me.UcMultiText1.AddPropInitializeValue = Nothing
        Me.UcMultiText1.AddPropInput = False
        Me.UcMultiText1.AddPropLabelCaption = "測定値"
        Me.UcMultiText1.AddPropMustPictureVisible = False
        Me.UcMultiText1.AddPropRepeatLevel = 1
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
        Me.UcMultiText1.Location = New System.Drawing.Point(7, 68)
        Me.UcMultiText1.Name = "UcMultiText1"
        Me.UcMultiText1.RowDatas = CType(resources.GetObject("UcMultiText1.RowDatas"), System.Collections.Generic.IDictionary(Of Integer, String))
        Me.UcMultiText1.Size = New System.Drawing.Size(537, 105)
        Me.UcMultiText1.TabIndex = 5
        '
        'UcText4
        '
        Me.UcText4.AddPropControlNo = "154"
        Me.UcText4.AddPropDependentValue = Nothing
        Me.UcText4.AddPropInitializeValue = Nothing
        Me.UcText4.AddPropInput = False
        Me.UcText4.AddPropLabelCaption = "使用した統計的手法"
        Me.UcText4.AddPropLabelWidth = 246
        Me.UcText4.AddPropMustPictureVisible = False
        Me.UcText4.AddPropXMLDescription = Nothing
        Me.UcText4.AddPropXMLDoc = Nothing
        Me.UcText4.AddPropXMLGroupNo = 0
        Me.UcText4.AddPropXMLGroupTag = Nothing
        Me.UcText4.AddPropXMLTag = Nothing
        Me.UcText4.AddPropXMLTagJapanese = Nothing
        Me.UcText4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UcText4.BackColor = System.Drawing.Color.Transparent
        Me.UcText4.currentNode = Nothing
        Me.UcText4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UcText4.Location = New System.Drawing.Point(7, 44)
        Me.UcText4.Name = "UcText4"
        Me.UcText4.Size = New System.Drawing.Size(534, 25)
        Me.UcText4.TabIndex = 4
        '
        'UcComboBox6
        '
        Me.UcComboBox6.AddPropCodeList = Nothing
        Me.UcComboBox6.AddPropControlNo = "153"
        Me.UcComboBox6.AddPropDependentParentValue = Nothing
        Me.UcComboBox6.AddPropDependentValue = Nothing
        Me.UcComboBox6.AddPropDropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.UcComboBox6.AddPropInitializeValue = Nothing
        Me.UcComboBox6.AddPropInput = False
        Me.UcComboBox6.AddPropLabelCaption = "測定値の単位種類"
        Me.UcComboBox6.AddPropLabelWidth = 115
        Me.UcComboBox6.AddPropMustPictureVisible = False
        Me.UcComboBox6.AddPropXMLDescription = Nothing
        Me.UcComboBox6.AddPropXMLDoc = Nothing
        Me.UcComboBox6.AddPropXMLGroupNo = 0
        Me.UcComboBox6.AddPropXMLGroupTag = Nothing
        Me.UcComboBox6.AddPropXMLTag = Nothing
        Me.UcComboBox6.AddPropXMLTagJapanese = Nothing
        Me.UcComboBox6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UcComboBox6.BackColor = System.Drawing.Color.Transparent
        Me.UcComboBox6.currentNode = Nothing
        Me.UcComboBox6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UcComboBox6.Location = New System.Drawing.Point(358, 19)
        Me.UcComboBox6.Name = "UcComboBox6"
        Me.UcComboBox6.Size = New System.Drawing.Size(184, 21)
        Me.UcComboBox6.TabIndex = 3
        '
        'UcComboBox4
        '
        Me.UcComboBox4.AddPropCodeList = Nothing
        Me.UcComboBox4.AddPropControlNo = "152"
        Me.UcComboBox4.AddPropDependentParentValue = Nothing
        Me.UcComboBox4.AddPropDependentValue = Nothing
        Me.UcComboBox4.AddPropDropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UcComboBox4.AddPropInitializeValue = Nothing
        Me.UcComboBox4.AddPropInput = False
        Me.UcComboBox4.AddPropLabelCaption = "測定値の単位"
        Me.UcComboBox4.AddPropLabelWidth = 90
        Me.UcComboBox4.AddPropMustPictureVisible = False
        Me.UcComboBox4.AddPropXMLDescription = Nothing
        Me.UcComboBox4.AddPropXMLDoc = Nothing
        Me.UcComboBox4.AddPropXMLGroupNo = 0
        Me.UcComboBox4.AddPropXMLGroupTag = Nothing
        Me.UcComboBox4.AddPropXMLTag = Nothing
        Me.UcComboBox4.AddPropXMLTagJapanese = Nothing
        Me.UcComboBox4.BackColor = System.Drawing.Color.Transparent
        Me.UcComboBox4.currentNode = Nothing
        Me.UcComboBox4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UcComboBox4.Location = New System.Drawing.Point(6, 18)
        Me.UcComboBox4.Name = "UcComboBox4"
        Me.UcComboBox4.Size = New System.Drawing.Size(343, 21)
        Me.UcComboBox4.TabIndex = 2
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.UcSelect4)
        Me.GroupBox1.Controls.Add(Me.ucDateType)
        Me.GroupBox1.Controls.Add(Me.UcDate)
        Me.GroupBox1.Controls.Add(Me.UcText2)
        Me.GroupBox1.Controls.Add(Me.UcComboBox3)
        Me.GroupBox1.Controls.Add(Me.UcComboBox2)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 15)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(549, 161)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "適合性の結果"
        '
        'UcSelect4
        '
        Me.UcSelect4.AddPropControlNo = "147-148-149-150-151-152-155"
        Me.UcSelect4.AddPropDependentValue = Nothing
        Me.UcSelect4.AddPropInitializeValue = Nothing
        Me.UcSelect4.AddPropInput = False
        Me.UcSelect4.AddPropIsAnd = False
        Me.UcSelect4.AddPropLabelCaption = "品質評価OR"
        Me.UcSelect4.AddPropMustPictureVisible = False
        Me.UcSelect4.AddPropSelectControls = "147,148,149,150,151,152,155"
        Me.UcSelect4.AddPropXMLDescription = Nothing
        Me.UcSelect4.AddPropXMLDoc = Nothing
        Me.UcSelect4.AddPropXMLGroupNo = 0
        Me.UcSelect4.AddPropXMLGroupTag = Nothing
        Me.UcSelect4.AddPropXMLTag = Nothing
        Me.UcSelect4.AddPropXMLTagJapanese = Nothing
        Me.UcSelect4.BackColor = System.Drawing.Color.Transparent
        Me.UcSelect4.currentNode = Nothing
        Me.UcSelect4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UcSelect4.Location = New System.Drawing.Point(18, 101)
        Me.UcSelect4.Name = "UcSelect4"
        Me.UcSelect4.Size = New System.Drawing.Size(122, 17)
        Me.UcSelect4.TabIndex = 3
        Me.UcSelect4.Visible = False
        '
        'ucDateType
        '
        Me.ucDateType.AddPropCodeList = Nothing
        Me.ucDateType.AddPropControlNo = "149"
        Me.ucDateType.AddPropDependentParentValue = Nothing
        Me.ucDateType.AddPropDependentValue = Nothing
        Me.ucDateType.AddPropDropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ucDateType.AddPropInitializeValue = Nothing
        Me.ucDateType.AddPropInput = False
        Me.ucDateType.AddPropLabelCaption = "日付型"
        Me.ucDateType.AddPropLabelWidth = 1
        Me.ucDateType.AddPropMustPictureVisible = False
        Me.ucDateType.AddPropXMLDescription = Nothing
        Me.ucDateType.AddPropXMLDoc = Nothing
        Me.ucDateType.AddPropXMLGroupNo = 0
        Me.ucDateType.AddPropXMLGroupTag = Nothing
        Me.ucDateType.AddPropXMLTag = Nothing
        Me.ucDateType.AddPropXMLTagJapanese = Nothing
        Me.ucDateType.BackColor = System.Drawing.Color.Transparent
        Me.ucDateType.currentNode = Nothing
        Me.ucDateType.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ucDateType.Location = New System.Drawing.Point(445, 43)
        Me.ucDateType.Name = "ucDateType"
        Me.ucDateType.Size = New System.Drawing.Size(99, 21)
        Me.ucDateType.TabIndex = 2
        '
        'UcDate
        '
        Me.UcDate.AddPropControlNo = "148"
        Me.UcDate.AddPropDependentParentValue = Nothing
        Me.UcDate.AddPropDependentValue = Nothing
        Me.UcDate.AddPropInitializeValue = Nothing
        Me.UcDate.AddPropInput = False
        Me.UcDate.AddPropLabelCaption = "測量に使用した作業規程・製品仕様書等の日付"
        Me.UcDate.AddPropLabelWidth = 280
        Me.UcDate.AddPropMustPictureVisible = False
        Me.UcDate.AddPropXMLDescription = Nothing
        Me.UcDate.AddPropXMLDoc = Nothing
        Me.UcDate.AddPropXMLGroupNo = 0
        Me.UcDate.AddPropXMLGroupTag = Nothing
        Me.UcDate.AddPropXMLTag = Nothing
        Me.UcDate.AddPropXMLTagJapanese = Nothing
        Me.UcDate.BackColor = System.Drawing.Color.Transparent
        Me.UcDate.currentNode = Nothing
        Me.UcDate.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UcDate.Location = New System.Drawing.Point(6, 43)
        Me.UcDate.Name = "UcDate"
        Me.UcDate.Size = New System.Drawing.Size(437, 21)
        Me.UcDate.TabIndex = 1
        '
        'UcText2
        '
        Me.UcText2.AddPropControlNo = "150"
        Me.UcText2.AddPropDependentValue = Nothing
        Me.UcText2.AddPropInitializeValue = Nothing
        Me.UcText2.AddPropInput = False
        Me.UcText2.AddPropLabelCaption = "仕様への適合性評価方法の説明"
        Me.UcText2.AddPropMultiLine = True
        Me.UcText2.AddPropMustPictureVisible = False
        Me.UcText2.AddPropXMLDescription = Nothing
        Me.UcText2.AddPropXMLDoc = Nothing
        Me.UcText2.AddPropXMLGroupNo = 0
        Me.UcText2.AddPropXMLGroupTag = Nothing
        Me.UcText2.AddPropXMLTag = Nothing
        Me.UcText2.AddPropXMLTagJapanese = Nothing
        Me.UcText2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UcText2.BackColor = System.Drawing.Color.Transparent
        Me.UcText2.currentNode = Nothing
        Me.UcText2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UcText2.Location = New System.Drawing.Point(6, 70)
        Me.UcText2.Name = "UcText2"
        Me.UcText2.Size = New System.Drawing.Size(537, 59)
        Me.UcText2.TabIndex = 3
        '
        'UcComboBox3
        '
        Me.UcComboBox3.AddPropCodeList = Nothing
        Me.UcComboBox3.AddPropControlNo = "151"
        Me.UcComboBox3.AddPropDependentParentValue = Nothing
        Me.UcComboBox3.AddPropDependentValue = Nothing
        Me.UcComboBox3.AddPropDropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UcComboBox3.AddPropInitializeValue = Nothing
        Me.UcComboBox3.AddPropInput = False
        Me.UcComboBox3.AddPropLabelCaption = "適合性の結果"
        Me.UcComboBox3.AddPropMustPictureVisible = False
        Me.UcComboBox3.AddPropXMLDescription = Nothing
        Me.UcComboBox3.AddPropXMLDoc = Nothing
        Me.UcComboBox3.AddPropXMLGroupNo = 0
        Me.UcComboBox3.AddPropXMLGroupTag = Nothing
        Me.UcComboBox3.AddPropXMLTag = Nothing
        Me.UcComboBox3.AddPropXMLTagJapanese = Nothing
        Me.UcComboBox3.BackColor = System.Drawing.Color.Transparent
        Me.UcComboBox3.currentNode = Nothing
        Me.UcComboBox3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UcComboBox3.Location = New System.Drawing.Point(6, 131)
        Me.UcComboBox3.Name = "UcComboBox3"
        Me.UcComboBox3.Size = New System.Drawing.Size(357, 21)
        Me.UcComboBox3.TabIndex = 4
        '
        'UcSelect2
        '
        Me.UcSelect2.AddPropControlNo = "152-155"
        Me.UcSelect2.AddPropDependentValue = Nothing
        Me.UcSelect2.AddPropInitializeValue = Nothing
        Me.UcSelect2.AddPropInput = False
        Me.UcSelect2.AddPropIsAnd = True
        Me.UcSelect2.AddPropIsXOR = True
        Me.UcSelect2.AddPropLabelCaption = "定量的結果"
        Me.UcSelect2.AddPropSelectControls = "152,155"
        Me.UcSelect2.AddPropXMLDescription = Nothing
        Me.UcSelect2.AddPropXMLDoc = Nothing
        Me.UcSelect2.AddPropXMLGroupNo = 0
        Me.UcSelect2.AddPropXMLGroupTag = Nothing
        Me.UcSelect2.AddPropXMLTag = Nothing
        Me.UcSelect2.AddPropXMLTagJapanese = Nothing
        Me.UcSelect2.BackColor = System.Drawing.Color.Transparent
        Me.UcSelect2.currentNode = Nothing
        Me.UcSelect2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UcSelect2.Location = New System.Drawing.Point(10, 225)
        Me.UcSelect2.Name = "UcSelect2"
        Me.UcSelect2.Size = New System.Drawing.Size(15, 16)
        Me.UcSelect2.TabIndex = 6
        '
        'UcComboBox1
        '
        Me.UcComboBox1.AddPropCodeList = Nothing
        Me.UcComboBox1.AddPropControlNo = "146"
        Me.UcComboBox1.AddPropDependentParentValue = Nothing
        Me.UcComboBox1.AddPropDependentValue = Nothing
        Me.UcComboBox1.AddPropDropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UcComboBox1.AddPropInitializeValue = Nothing
        Me.UcComboBox1.AddPropInput = False
        Me.UcComboBox1.AddPropLabelCaption = "データ品質要素型"
        Me.UcComboBox1.AddPropLabelWidth = 200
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
        Me.UcComboBox1.Location = New System.Drawing.Point(3, 26)
        Me.UcComboBox1.Name = "UcComboBox1"
        Me.UcComboBox1.Size = New System.Drawing.Size(561, 21)
        Me.UcComboBox1.TabIndex = 1
        '
        'UcComboBox5
        '
        Me.UcComboBox5.AddPropCodeList = Nothing
        Me.UcComboBox5.AddPropControlNo = "145"
        Me.UcComboBox5.AddPropDependentParentValue = Nothing
        Me.UcComboBox5.AddPropDependentValue = Nothing
        Me.UcComboBox5.AddPropDropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.UcComboBox5.AddPropInitializeValue = Nothing
        Me.UcComboBox5.AddPropInput = False
        Me.UcComboBox5.AddPropLabelCaption = "評価手法に関する情報"
        Me.UcComboBox5.AddPropLabelWidth = 220
        Me.UcComboBox5.AddPropMustPictureVisible = False
        Me.UcComboBox5.AddPropXMLDescription = Nothing
        Me.UcComboBox5.AddPropXMLDoc = Nothing
        Me.UcComboBox5.AddPropXMLGroupNo = 0
        Me.UcComboBox5.AddPropXMLGroupTag = Nothing
        Me.UcComboBox5.AddPropXMLTag = Nothing
        Me.UcComboBox5.AddPropXMLTagJapanese = Nothing
        Me.UcComboBox5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UcComboBox5.BackColor = System.Drawing.Color.Transparent
        Me.UcComboBox5.currentNode = Nothing
        Me.UcComboBox5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UcComboBox5.Location = New System.Drawing.Point(3, 2)
        Me.UcComboBox5.Name = "UcComboBox5"
        Me.UcComboBox5.Size = New System.Drawing.Size(561, 22)
        Me.UcComboBox5.TabIndex = 0
        '
        'UcSelect3
        '
        Me.UcSelect3.AddPropControlNo = Nothing
        Me.UcSelect3.AddPropDependentValue = Nothing
        Me.UcSelect3.AddPropInitializeValue = Nothing
        Me.UcSelect3.AddPropInput = False
        Me.UcSelect3.AddPropIsAnd = True
        Me.UcSelect3.AddPropLabelCaption = "品質評価"
        Me.UcSelect3.AddPropSelectControls = "147-148-149-150-151,152-155,147-148-149-150-151-152-155"
        Me.UcSelect3.AddPropXMLDescription = Nothing
        Me.UcSelect3.AddPropXMLDoc = Nothing
        Me.UcSelect3.AddPropXMLGroupNo = 0
        Me.UcSelect3.AddPropXMLGroupTag = Nothing
        Me.UcSelect3.AddPropXMLTag = Nothing
        Me.UcSelect3.AddPropXMLTagJapanese = Nothing
        Me.UcSelect3.BackColor = System.Drawing.Color.Transparent
        Me.UcSelect3.currentNode = Nothing
        Me.UcSelect3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UcSelect3.Location = New System.Drawing.Point(3, 45)
        Me.UcSelect3.Name = "UcSelect3"
        Me.UcSelect3.Size = New System.Drawing.Size(16, 16)
        Me.UcSelect3.TabIndex = 8
        '
        'ucデータ品質情報_報告_パネル
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.UcSelect2)
        Me.Controls.Add(Me.UcSelect3)
        Me.Controls.Add(Me.UcComboBox5)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.UcComboBox1)
        Me.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Name = "ucデータ品質情報_報告_パネル"
        Me.Size = New System.Drawing.Size(572, 409)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents UcText4 As MetadataEditor.ucText
    Friend WithEvents UcComboBox3 As MetadataEditor.ucComboBox
    Friend WithEvents UcText2 As MetadataEditor.ucText
    Friend WithEvents UcComboBox2 As MetadataEditor.ucComboBox
    Friend WithEvents UcComboBox1 As MetadataEditor.ucComboBox
    Friend WithEvents UcComboBox4 As MetadataEditor.ucComboBox
    Friend WithEvents UcMultiText1 As MetadataEditor.ucMultiText
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents UcComboBox5 As MetadataEditor.ucComboBox
    Friend WithEvents UcComboBox6 As MetadataEditor.ucComboBox
    Friend WithEvents UcDate As MetadataEditor.ucDate
    Friend WithEvents ucDateType As MetadataEditor.ucComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents UcSelect1 As MetadataEditor.ucSelect
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents UcSelect2 As MetadataEditor.ucSelect
    Friend WithEvents UcSelect3 As MetadataEditor.ucSelect
    Friend WithEvents UcSelect4 As MetadataEditor.ucSelect

End Class
