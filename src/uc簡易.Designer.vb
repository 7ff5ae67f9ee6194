<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uc簡易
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(uc簡易))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.cmbAddYoyaku = New MetadataEditor.ucComboBox
        Me.UcComboBox1 = New MetadataEditor.ucComboBox
        Me.ucDate = New MetadataEditor.ucDate
        Me.ucRole = New MetadataEditor.ucComboBox
        Me.UcTEL = New MetadataEditor.ucTel
        Me.UcSelect2 = New MetadataEditor.ucSelect
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btnLink = New System.Windows.Forms.Button
        Me.UcCity1 = New MetadataEditor.ucCity
        Me.UcHeimenChokkakuZahyo = New MetadataEditor.ucComboBox
        Me.UcIkeidoZahyo = New MetadataEditor.ucComboBox
        Me.UcSelectHeimenChokkaku = New MetadataEditor.ucSelect
        Me.ucWest = New MetadataEditor.ucNumberText
        Me.UcSelectIdoKeido = New MetadataEditor.ucSelect
        Me.UcYMax = New MetadataEditor.ucNumberText
        Me.UcYMin = New MetadataEditor.ucNumberText
        Me.ucXMax = New MetadataEditor.ucNumberText
        Me.ucXMin = New MetadataEditor.ucNumberText
        Me.ucNorth = New MetadataEditor.ucNumberText
        Me.ucSouth = New MetadataEditor.ucNumberText
        Me.ucEast = New MetadataEditor.ucNumberText
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.ucMetaDataName = New MetadataEditor.ucText
        Me.ucSosikimei = New MetadataEditor.ucText
        Me.UcClbDataBunrui = New MetadataEditor.ucCheckedListBox
        Me.ucTxtTitle = New MetadataEditor.ucText
        Me.ucTxtYoyaku = New MetadataEditor.ucText
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.cmbAddYoyaku)
        Me.Panel1.Controls.Add(Me.UcComboBox1)
        Me.Panel1.Controls.Add(Me.ucDate)
        Me.Panel1.Controls.Add(Me.ucRole)
        Me.Panel1.Controls.Add(Me.UcTEL)
        Me.Panel1.Controls.Add(Me.UcSelect2)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.ucMetaDataName)
        Me.Panel1.Controls.Add(Me.ucSosikimei)
        Me.Panel1.Controls.Add(Me.UcClbDataBunrui)
        Me.Panel1.Controls.Add(Me.ucTxtTitle)
        Me.Panel1.Controls.Add(Me.ucTxtYoyaku)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Panel1.Location = New System.Drawing.Point(0, 51)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(990, 399)
        Me.Panel1.TabIndex = 3
        '
        'cmbAddYoyaku
        '
        Me.cmbAddYoyaku.AddPropCodeList = Nothing
        Me.cmbAddYoyaku.AddPropControlNo = Nothing
        Me.cmbAddYoyaku.AddPropDependentParentValue = Nothing
        Me.cmbAddYoyaku.AddPropDependentValue = Nothing
        Me.cmbAddYoyaku.AddPropDropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAddYoyaku.AddPropInitializeValue = Nothing
        Me.cmbAddYoyaku.AddPropInput = False
        Me.cmbAddYoyaku.AddPropLabelCaption = " "
        Me.cmbAddYoyaku.AddPropLabelWidth = 137
        Me.cmbAddYoyaku.AddPropMustPictureVisible = False
        Me.cmbAddYoyaku.AddPropXMLDescription = Nothing
        Me.cmbAddYoyaku.AddPropXMLDoc = Nothing
        Me.cmbAddYoyaku.AddPropXMLGroupNo = 0
        Me.cmbAddYoyaku.AddPropXMLGroupTag = Nothing
        Me.cmbAddYoyaku.AddPropXMLTag = Nothing
        Me.cmbAddYoyaku.AddPropXMLTagJapanese = Nothing
        Me.cmbAddYoyaku.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbAddYoyaku.BackColor = System.Drawing.Color.Transparent
        Me.cmbAddYoyaku.currentNode = Nothing
        Me.cmbAddYoyaku.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbAddYoyaku.Location = New System.Drawing.Point(27, 70)
        Me.cmbAddYoyaku.Name = "cmbAddYoyaku"
        Me.cmbAddYoyaku.Size = New System.Drawing.Size(949, 23)
        Me.cmbAddYoyaku.TabIndex = 1
        '
        'UcComboBox1
        '
        Me.UcComboBox1.AddPropCodeList = Nothing
        Me.UcComboBox1.AddPropControlNo = "1005"
        Me.UcComboBox1.AddPropDependentParentValue = Nothing
        Me.UcComboBox1.AddPropDependentValue = Nothing
        Me.UcComboBox1.AddPropDropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UcComboBox1.AddPropInitializeValue = Nothing
        Me.UcComboBox1.AddPropInput = False
        Me.UcComboBox1.AddPropLabelCaption = "日付を示すコード"
        Me.UcComboBox1.AddPropLabelWidth = 117
        Me.UcComboBox1.AddPropXMLDescription = Nothing
        Me.UcComboBox1.AddPropXMLDoc = Nothing
        Me.UcComboBox1.AddPropXMLGroupNo = 0
        Me.UcComboBox1.AddPropXMLGroupTag = Nothing
        Me.UcComboBox1.AddPropXMLTag = Nothing
        Me.UcComboBox1.AddPropXMLTagJapanese = Nothing
        Me.UcComboBox1.BackColor = System.Drawing.Color.Transparent
        Me.UcComboBox1.currentNode = Nothing
        Me.UcComboBox1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UcComboBox1.Location = New System.Drawing.Point(41, 403)
        Me.UcComboBox1.Name = "UcComboBox1"
        Me.UcComboBox1.Size = New System.Drawing.Size(272, 25)
        Me.UcComboBox1.TabIndex = 4
        Me.UcComboBox1.Visible = False
        '
        'ucDate
        '
        Me.ucDate.AddPropControlNo = "1004"
        Me.ucDate.AddPropDependentParentValue = Nothing
        Me.ucDate.AddPropDependentValue = Nothing
        Me.ucDate.AddPropInitializeValue = Nothing
        Me.ucDate.AddPropInput = False
        Me.ucDate.AddPropLabelCaption = "納品日"
        Me.ucDate.AddPropLabelWidth = 117
        Me.ucDate.AddPropXMLDescription = Nothing
        Me.ucDate.AddPropXMLDoc = Nothing
        Me.ucDate.AddPropXMLGroupNo = 0
        Me.ucDate.AddPropXMLGroupTag = Nothing
        Me.ucDate.AddPropXMLTag = Nothing
        Me.ucDate.AddPropXMLTagJapanese = Nothing
        Me.ucDate.BackColor = System.Drawing.Color.Transparent
        Me.ucDate.currentNode = Nothing
        Me.ucDate.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ucDate.Location = New System.Drawing.Point(27, 143)
        Me.ucDate.Name = "ucDate"
        Me.ucDate.Size = New System.Drawing.Size(273, 25)
        Me.ucDate.TabIndex = 4
        '
        'ucRole
        '
        Me.ucRole.AddPropCodeList = Nothing
        Me.ucRole.AddPropControlNo = "1064"
        Me.ucRole.AddPropDependentParentValue = Nothing
        Me.ucRole.AddPropDependentValue = Nothing
        Me.ucRole.AddPropDropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ucRole.AddPropInitializeValue = Nothing
        Me.ucRole.AddPropInput = False
        Me.ucRole.AddPropLabelCaption = "役割"
        Me.ucRole.AddPropLabelWidth = 117
        Me.ucRole.AddPropXMLDescription = Nothing
        Me.ucRole.AddPropXMLDoc = Nothing
        Me.ucRole.AddPropXMLGroupNo = 0
        Me.ucRole.AddPropXMLGroupTag = Nothing
        Me.ucRole.AddPropXMLTag = Nothing
        Me.ucRole.AddPropXMLTagJapanese = Nothing
        Me.ucRole.BackColor = System.Drawing.Color.Transparent
        Me.ucRole.currentNode = Nothing
        Me.ucRole.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ucRole.Location = New System.Drawing.Point(371, 363)
        Me.ucRole.Name = "ucRole"
        Me.ucRole.Size = New System.Drawing.Size(292, 22)
        Me.ucRole.TabIndex = 8
        Me.ucRole.Visible = False
        '
        'UcTEL
        '
        Me.UcTEL.AddPropControlNo = "1065"
        Me.UcTEL.AddPropDependentValue = Nothing
        Me.UcTEL.AddPropInitializeValue = Nothing
        Me.UcTEL.AddPropInput = False
        Me.UcTEL.AddPropLabelCaption = "電話番号"
        Me.UcTEL.AddPropLabelWidth = 117
        Me.UcTEL.AddPropXMLDescription = Nothing
        Me.UcTEL.AddPropXMLDoc = Nothing
        Me.UcTEL.AddPropXMLGroupNo = 0
        Me.UcTEL.AddPropXMLGroupTag = Nothing
        Me.UcTEL.AddPropXMLTag = Nothing
        Me.UcTEL.AddPropXMLTagJapanese = Nothing
        Me.UcTEL.BackColor = System.Drawing.Color.Transparent
        Me.UcTEL.currentNode = Nothing
        Me.UcTEL.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UcTEL.Location = New System.Drawing.Point(27, 362)
        Me.UcTEL.Name = "UcTEL"
        Me.UcTEL.Size = New System.Drawing.Size(262, 23)
        Me.UcTEL.TabIndex = 9
        '
        'UcSelect2
        '
        Me.UcSelect2.AddPropControlNo = "2003"
        Me.UcSelect2.AddPropDependentValue = Nothing
        Me.UcSelect2.AddPropEnabeld = False
        Me.UcSelect2.AddPropInitializeValue = Nothing
        Me.UcSelect2.AddPropInput = False
        Me.UcSelect2.AddPropIsAnd = False
        Me.UcSelect2.AddPropLabelCaption = "データ範囲"
        Me.UcSelect2.AddPropSelectControls = "1048,2001,2002"
        Me.UcSelect2.AddPropXMLDescription = "データ範囲"
        Me.UcSelect2.AddPropXMLDoc = Nothing
        Me.UcSelect2.AddPropXMLGroupNo = 0
        Me.UcSelect2.AddPropXMLGroupTag = Nothing
        Me.UcSelect2.AddPropXMLTag = Nothing
        Me.UcSelect2.AddPropXMLTagJapanese = "データ範囲"
        Me.UcSelect2.BackColor = System.Drawing.Color.Transparent
        Me.UcSelect2.currentNode = Nothing
        Me.UcSelect2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UcSelect2.Location = New System.Drawing.Point(13, 169)
        Me.UcSelect2.Name = "UcSelect2"
        Me.UcSelect2.Size = New System.Drawing.Size(18, 16)
        Me.UcSelect2.TabIndex = 43
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GroupBox1.Controls.Add(Me.btnLink)
        Me.GroupBox1.Controls.Add(Me.UcCity1)
        Me.GroupBox1.Controls.Add(Me.UcHeimenChokkakuZahyo)
        Me.GroupBox1.Controls.Add(Me.UcIkeidoZahyo)
        Me.GroupBox1.Controls.Add(Me.UcSelectHeimenChokkaku)
        Me.GroupBox1.Controls.Add(Me.ucWest)
        Me.GroupBox1.Controls.Add(Me.UcSelectIdoKeido)
        Me.GroupBox1.Controls.Add(Me.UcYMax)
        Me.GroupBox1.Controls.Add(Me.UcYMin)
        Me.GroupBox1.Controls.Add(Me.ucXMax)
        Me.GroupBox1.Controls.Add(Me.ucXMin)
        Me.GroupBox1.Controls.Add(Me.ucNorth)
        Me.GroupBox1.Controls.Add(Me.ucSouth)
        Me.GroupBox1.Controls.Add(Me.ucEast)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(25, 169)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(951, 159)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "データ範囲　「緯度経度」と「平面直角」と「市町村名」のいずれか最低１つを入力ま" & _
            "たは選択して下さい。"
        '
        'btnLink
        '
        Me.btnLink.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLink.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnLink.Location = New System.Drawing.Point(707, 15)
        Me.btnLink.Name = "btnLink"
        Me.btnLink.Size = New System.Drawing.Size(238, 25)
        Me.btnLink.TabIndex = 4
        Me.btnLink.Text = "測量成果電子納品境界座標入力支援サービスへ"
        Me.btnLink.UseVisualStyleBackColor = True
        '
        'UcCity1
        '
        Me.UcCity1.AddPropCodeList = Nothing
        Me.UcCity1.AddPropControlNo = "1048"
        Me.UcCity1.AddPropDependentValue = Nothing
        Me.UcCity1.AddPropInitializeValue = Nothing
        Me.UcCity1.AddPropInput = False
        Me.UcCity1.AddPropLabelCaption = "市町村名"
        Me.UcCity1.AddPropLabelWidth = 124
        Me.UcCity1.AddPropMustPictureVisible = False
        Me.UcCity1.AddPropXMLDescription = Nothing
        Me.UcCity1.AddPropXMLDoc = Nothing
        Me.UcCity1.AddPropXMLGroupNo = 1
        Me.UcCity1.AddPropXMLGroupTag = Nothing
        Me.UcCity1.AddPropXMLTag = Nothing
        Me.UcCity1.AddPropXMLTagJapanese = Nothing
        Me.UcCity1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UcCity1.BackColor = System.Drawing.Color.Transparent
        Me.UcCity1.currentNode = Nothing
        Me.UcCity1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UcCity1.Location = New System.Drawing.Point(14, 129)
        Me.UcCity1.Name = "UcCity1"
        Me.UcCity1.Size = New System.Drawing.Size(898, 24)
        Me.UcCity1.TabIndex = 44
        '
        'UcHeimenChokkakuZahyo
        '
        Me.UcHeimenChokkakuZahyo.AddPropCodeList = Nothing
        Me.UcHeimenChokkakuZahyo.AddPropControlNo = "1043"
        Me.UcHeimenChokkakuZahyo.AddPropDependentParentValue = Nothing
        Me.UcHeimenChokkakuZahyo.AddPropDependentValue = Nothing
        Me.UcHeimenChokkakuZahyo.AddPropDropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.UcHeimenChokkakuZahyo.AddPropInitializeValue = Nothing
        Me.UcHeimenChokkakuZahyo.AddPropInput = False
        Me.UcHeimenChokkakuZahyo.AddPropLabelCaption = "座標系"
        Me.UcHeimenChokkakuZahyo.AddPropLabelWidth = 50
        Me.UcHeimenChokkakuZahyo.AddPropMustPictureVisible = False
        Me.UcHeimenChokkakuZahyo.AddPropXMLDescription = Nothing
        Me.UcHeimenChokkakuZahyo.AddPropXMLDoc = Nothing
        Me.UcHeimenChokkakuZahyo.AddPropXMLGroupNo = 1
        Me.UcHeimenChokkakuZahyo.AddPropXMLGroupTag = Nothing
        Me.UcHeimenChokkakuZahyo.AddPropXMLTag = Nothing
        Me.UcHeimenChokkakuZahyo.AddPropXMLTagJapanese = Nothing
        Me.UcHeimenChokkakuZahyo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UcHeimenChokkakuZahyo.BackColor = System.Drawing.Color.Transparent
        Me.UcHeimenChokkakuZahyo.currentNode = Nothing
        Me.UcHeimenChokkakuZahyo.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UcHeimenChokkakuZahyo.Location = New System.Drawing.Point(88, 99)
        Me.UcHeimenChokkakuZahyo.Name = "UcHeimenChokkakuZahyo"
        Me.UcHeimenChokkakuZahyo.Size = New System.Drawing.Size(824, 23)
        Me.UcHeimenChokkakuZahyo.TabIndex = 9
        '
        'UcIkeidoZahyo
        '
        Me.UcIkeidoZahyo.AddPropCodeList = Nothing
        Me.UcIkeidoZahyo.AddPropControlNo = "1034"
        Me.UcIkeidoZahyo.AddPropDependentParentValue = Nothing
        Me.UcIkeidoZahyo.AddPropDependentValue = Nothing
        Me.UcIkeidoZahyo.AddPropDropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.UcIkeidoZahyo.AddPropInitializeValue = Nothing
        Me.UcIkeidoZahyo.AddPropInput = False
        Me.UcIkeidoZahyo.AddPropLabelCaption = "座標系"
        Me.UcIkeidoZahyo.AddPropLabelWidth = 50
        Me.UcIkeidoZahyo.AddPropMustPictureVisible = False
        Me.UcIkeidoZahyo.AddPropXMLDescription = Nothing
        Me.UcIkeidoZahyo.AddPropXMLDoc = Nothing
        Me.UcIkeidoZahyo.AddPropXMLGroupNo = 1
        Me.UcIkeidoZahyo.AddPropXMLGroupTag = Nothing
        Me.UcIkeidoZahyo.AddPropXMLTag = Nothing
        Me.UcIkeidoZahyo.AddPropXMLTagJapanese = Nothing
        Me.UcIkeidoZahyo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UcIkeidoZahyo.BackColor = System.Drawing.Color.Transparent
        Me.UcIkeidoZahyo.currentNode = Nothing
        Me.UcIkeidoZahyo.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UcIkeidoZahyo.Location = New System.Drawing.Point(88, 41)
        Me.UcIkeidoZahyo.Name = "UcIkeidoZahyo"
        Me.UcIkeidoZahyo.Size = New System.Drawing.Size(823, 23)
        Me.UcIkeidoZahyo.TabIndex = 4
        '
        'UcSelectHeimenChokkaku
        '
        Me.UcSelectHeimenChokkaku.AddPropControlNo = "2002"
        Me.UcSelectHeimenChokkaku.AddPropDependentValue = Nothing
        Me.UcSelectHeimenChokkaku.AddPropEnabeld = False
        Me.UcSelectHeimenChokkaku.AddPropInitializeValue = Nothing
        Me.UcSelectHeimenChokkaku.AddPropInput = False
        Me.UcSelectHeimenChokkaku.AddPropIsAnd = True
        Me.UcSelectHeimenChokkaku.AddPropLabelCaption = ""
        Me.UcSelectHeimenChokkaku.AddPropSelectControls = "1036,1037,1038,1039,1043"
        Me.UcSelectHeimenChokkaku.AddPropXMLDescription = Nothing
        Me.UcSelectHeimenChokkaku.AddPropXMLDoc = Nothing
        Me.UcSelectHeimenChokkaku.AddPropXMLGroupNo = 0
        Me.UcSelectHeimenChokkaku.AddPropXMLGroupTag = Nothing
        Me.UcSelectHeimenChokkaku.AddPropXMLTag = Nothing
        Me.UcSelectHeimenChokkaku.AddPropXMLTagJapanese = Nothing
        Me.UcSelectHeimenChokkaku.BackColor = System.Drawing.Color.Transparent
        Me.UcSelectHeimenChokkaku.currentNode = Nothing
        Me.UcSelectHeimenChokkaku.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UcSelectHeimenChokkaku.Location = New System.Drawing.Point(675, 101)
        Me.UcSelectHeimenChokkaku.Name = "UcSelectHeimenChokkaku"
        Me.UcSelectHeimenChokkaku.Size = New System.Drawing.Size(33, 21)
        Me.UcSelectHeimenChokkaku.TabIndex = 44
        Me.UcSelectHeimenChokkaku.Visible = False
        '
        'ucWest
        '
        Me.ucWest.AddPropControlNo = "1027"
        Me.ucWest.AddPropDependentValue = Nothing
        Me.ucWest.AddPropInitializeValue = Nothing
        Me.ucWest.AddPropInput = False
        Me.ucWest.AddPropLabelCaption = "西側境界"
        Me.ucWest.AddPropLabelWidth = 60
        Me.ucWest.AddPropMaxValue = 180.0!
        Me.ucWest.AddPropMinValue = -180.0!
        Me.ucWest.AddPropMustPictureVisible = False
        Me.ucWest.AddPropValueType = MetadataEditor.enmNumberTextValueType.nmDouble
        Me.ucWest.AddPropXMLDescription = Nothing
        Me.ucWest.AddPropXMLDoc = Nothing
        Me.ucWest.AddPropXMLGroupNo = 1
        Me.ucWest.AddPropXMLGroupTag = Nothing
        Me.ucWest.AddPropXMLTag = "identificationInfo/MD_DataIdentification/extent/geographicElement/EX_GeographicBound" & _
            "ingBox/westBoundLongitude"
        Me.ucWest.AddPropXMLTagJapanese = Nothing
        Me.ucWest.BackColor = System.Drawing.Color.Transparent
        Me.ucWest.currentNode = Nothing
        Me.ucWest.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ucWest.Location = New System.Drawing.Point(78, 18)
        Me.ucWest.Name = "ucWest"
        Me.ucWest.Size = New System.Drawing.Size(150, 20)
        Me.ucWest.TabIndex = 0
        '
        'UcSelectIdoKeido
        '
        Me.UcSelectIdoKeido.AddPropControlNo = "2001"
        Me.UcSelectIdoKeido.AddPropDependentValue = Nothing
        Me.UcSelectIdoKeido.AddPropEnabeld = False
        Me.UcSelectIdoKeido.AddPropInitializeValue = Nothing
        Me.UcSelectIdoKeido.AddPropInput = False
        Me.UcSelectIdoKeido.AddPropIsAnd = True
        Me.UcSelectIdoKeido.AddPropLabelCaption = Nothing
        Me.UcSelectIdoKeido.AddPropLabelWidth = 1
        Me.UcSelectIdoKeido.AddPropSelectControls = "1027,1028,1029,1030,1034"
        Me.UcSelectIdoKeido.AddPropXMLDescription = Nothing
        Me.UcSelectIdoKeido.AddPropXMLDoc = Nothing
        Me.UcSelectIdoKeido.AddPropXMLGroupNo = 0
        Me.UcSelectIdoKeido.AddPropXMLGroupTag = Nothing
        Me.UcSelectIdoKeido.AddPropXMLTag = Nothing
        Me.UcSelectIdoKeido.AddPropXMLTagJapanese = Nothing
        Me.UcSelectIdoKeido.BackColor = System.Drawing.Color.Transparent
        Me.UcSelectIdoKeido.currentNode = Nothing
        Me.UcSelectIdoKeido.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UcSelectIdoKeido.Location = New System.Drawing.Point(675, 41)
        Me.UcSelectIdoKeido.Name = "UcSelectIdoKeido"
        Me.UcSelectIdoKeido.Size = New System.Drawing.Size(33, 17)
        Me.UcSelectIdoKeido.TabIndex = 43
        Me.UcSelectIdoKeido.Visible = False
        '
        'UcYMax
        '
        Me.UcYMax.AddPropControlNo = "1039"
        Me.UcYMax.AddPropDependentValue = Nothing
        Me.UcYMax.AddPropInitializeValue = Nothing
        Me.UcYMax.AddPropInput = False
        Me.UcYMax.AddPropLabelCaption = "北側境界"
        Me.UcYMax.AddPropLabelWidth = 60
        Me.UcYMax.AddPropMaxValue = CType(2147483647, Long)
        Me.UcYMax.AddPropMinValue = CType(-2147483648, Long)
        Me.UcYMax.AddPropMustPictureVisible = False
        Me.UcYMax.AddPropValueType = MetadataEditor.enmNumberTextValueType.nmDouble
        Me.UcYMax.AddPropXMLDescription = Nothing
        Me.UcYMax.AddPropXMLDoc = Nothing
        Me.UcYMax.AddPropXMLGroupNo = 1
        Me.UcYMax.AddPropXMLGroupTag = Nothing
        Me.UcYMax.AddPropXMLTag = "identificationInfo/MD_DataIdentification/extent/geographicElement/EX_CoordinateBound" & _
            "ingBox/northBoundCoordinate"
        Me.UcYMax.AddPropXMLTagJapanese = Nothing
        Me.UcYMax.BackColor = System.Drawing.Color.Transparent
        Me.UcYMax.currentNode = Nothing
        Me.UcYMax.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UcYMax.Location = New System.Drawing.Point(546, 75)
        Me.UcYMax.Name = "UcYMax"
        Me.UcYMax.Size = New System.Drawing.Size(150, 20)
        Me.UcYMax.TabIndex = 8
        '
        'UcYMin
        '
        Me.UcYMin.AddPropControlNo = "1038"
        Me.UcYMin.AddPropDependentValue = Nothing
        Me.UcYMin.AddPropInitializeValue = Nothing
        Me.UcYMin.AddPropInput = False
        Me.UcYMin.AddPropLabelCaption = "南側境界"
        Me.UcYMin.AddPropLabelWidth = 60
        Me.UcYMin.AddPropMaxValue = CType(2147483647, Long)
        Me.UcYMin.AddPropMinValue = CType(-2147483648, Long)
        Me.UcYMin.AddPropMustPictureVisible = False
        Me.UcYMin.AddPropValueType = MetadataEditor.enmNumberTextValueType.nmDouble
        Me.UcYMin.AddPropXMLDescription = Nothing
        Me.UcYMin.AddPropXMLDoc = Nothing
        Me.UcYMin.AddPropXMLGroupNo = 1
        Me.UcYMin.AddPropXMLGroupTag = Nothing
        Me.UcYMin.AddPropXMLTag = "identificationInfo/MD_DataIdentification/extent/geographicElement/EX_CoordinateBound" & _
            "ingBox/southBoundCoordinate"
        Me.UcYMin.AddPropXMLTagJapanese = Nothing
        Me.UcYMin.BackColor = System.Drawing.Color.Transparent
        Me.UcYMin.currentNode = Nothing
        Me.UcYMin.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UcYMin.Location = New System.Drawing.Point(390, 75)
        Me.UcYMin.Name = "UcYMin"
        Me.UcYMin.Size = New System.Drawing.Size(150, 20)
        Me.UcYMin.TabIndex = 7
        '
        'ucXMax
        '
        Me.ucXMax.AddPropControlNo = "1037"
        Me.ucXMax.AddPropDependentValue = Nothing
        Me.ucXMax.AddPropInitializeValue = Nothing
        Me.ucXMax.AddPropInput = False
        Me.ucXMax.AddPropLabelCaption = "東側境界"
        Me.ucXMax.AddPropLabelWidth = 60
        Me.ucXMax.AddPropMaxValue = CType(2147483647, Long)
        Me.ucXMax.AddPropMinValue = CType(-2147483648, Long)
        Me.ucXMax.AddPropMustPictureVisible = False
        Me.ucXMax.AddPropValueType = MetadataEditor.enmNumberTextValueType.nmDouble
        Me.ucXMax.AddPropXMLDescription = Nothing
        Me.ucXMax.AddPropXMLDoc = Nothing
        Me.ucXMax.AddPropXMLGroupNo = 1
        Me.ucXMax.AddPropXMLGroupTag = Nothing
        Me.ucXMax.AddPropXMLTag = "identificationInfo/MD_DataIdentification/extent/geographicElement/EX_CoordinateBound" & _
            "ingBox/eastBoundCoordinate"
        Me.ucXMax.AddPropXMLTagJapanese = Nothing
        Me.ucXMax.BackColor = System.Drawing.Color.Transparent
        Me.ucXMax.currentNode = Nothing
        Me.ucXMax.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ucXMax.Location = New System.Drawing.Point(234, 75)
        Me.ucXMax.Name = "ucXMax"
        Me.ucXMax.Size = New System.Drawing.Size(150, 20)
        Me.ucXMax.TabIndex = 6
        '
        'ucXMin
        '
        Me.ucXMin.AddPropControlNo = "1036"
        Me.ucXMin.AddPropDependentValue = Nothing
        Me.ucXMin.AddPropInitializeValue = Nothing
        Me.ucXMin.AddPropInput = False
        Me.ucXMin.AddPropLabelCaption = "西側境界"
        Me.ucXMin.AddPropLabelWidth = 60
        Me.ucXMin.AddPropMaxValue = CType(2147483647, Long)
        Me.ucXMin.AddPropMinValue = CType(-2147483648, Long)
        Me.ucXMin.AddPropMustPictureVisible = False
        Me.ucXMin.AddPropValueType = MetadataEditor.enmNumberTextValueType.nmDouble
        Me.ucXMin.AddPropXMLDescription = Nothing
        Me.ucXMin.AddPropXMLDoc = Nothing
        Me.ucXMin.AddPropXMLGroupNo = 1
        Me.ucXMin.AddPropXMLGroupTag = Nothing
        Me.ucXMin.AddPropXMLTag = ""
        Me.ucXMin.AddPropXMLTagJapanese = Nothing
        Me.ucXMin.BackColor = System.Drawing.Color.Transparent
        Me.ucXMin.currentNode = Nothing
        Me.ucXMin.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ucXMin.Location = New System.Drawing.Point(78, 75)
        Me.ucXMin.Name = "ucXMin"
        Me.ucXMin.Size = New System.Drawing.Size(150, 20)
        Me.ucXMin.TabIndex = 5
        '
        'ucNorth
        '
        Me.ucNorth.AddPropControlNo = "1030"
        Me.ucNorth.AddPropDependentValue = Nothing
        Me.ucNorth.AddPropInitializeValue = Nothing
        Me.ucNorth.AddPropInput = False
        Me.ucNorth.AddPropLabelCaption = "北側境界"
        Me.ucNorth.AddPropLabelWidth = 60
        Me.ucNorth.AddPropMaxValue = 90.0!
        Me.ucNorth.AddPropMinValue = -90.0!
        Me.ucNorth.AddPropMustPictureVisible = False
        Me.ucNorth.AddPropValueType = MetadataEditor.enmNumberTextValueType.nmDouble
        Me.ucNorth.AddPropXMLDescription = Nothing
        Me.ucNorth.AddPropXMLDoc = Nothing
        Me.ucNorth.AddPropXMLGroupNo = 1
        Me.ucNorth.AddPropXMLGroupTag = Nothing
        Me.ucNorth.AddPropXMLTag = "identificationInfo/MD_DataIdentification/extent/geographicElement/EX_GeographicBound" & _
            "ingBox/northBoundLatitude"
        Me.ucNorth.AddPropXMLTagJapanese = Nothing
        Me.ucNorth.AutoSize = True
        Me.ucNorth.BackColor = System.Drawing.Color.Transparent
        Me.ucNorth.currentNode = Nothing
        Me.ucNorth.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ucNorth.Location = New System.Drawing.Point(546, 18)
        Me.ucNorth.Name = "ucNorth"
        Me.ucNorth.Size = New System.Drawing.Size(150, 25)
        Me.ucNorth.TabIndex = 3
        '
        'ucSouth
        '
        Me.ucSouth.AddPropControlNo = "1029"
        Me.ucSouth.AddPropDependentValue = Nothing
        Me.ucSouth.AddPropInitializeValue = Nothing
        Me.ucSouth.AddPropInput = False
        Me.ucSouth.AddPropLabelCaption = "南側境界"
        Me.ucSouth.AddPropLabelWidth = 60
        Me.ucSouth.AddPropMaxValue = 90.0!
        Me.ucSouth.AddPropMinValue = -90.0!
        Me.ucSouth.AddPropMustPictureVisible = False
        Me.ucSouth.AddPropValueType = MetadataEditor.enmNumberTextValueType.nmDouble
        Me.ucSouth.AddPropXMLDescription = Nothing
        Me.ucSouth.AddPropXMLDoc = Nothing
        Me.ucSouth.AddPropXMLGroupNo = 1
        Me.ucSouth.AddPropXMLGroupTag = Nothing
        Me.ucSouth.AddPropXMLTag = "identificationInfo/MD_DataIdentification/extent/geographicElement/EX_GeographicBound" & _
            "ingBox/southBoundLatitude"
        Me.ucSouth.AddPropXMLTagJapanese = Nothing
        Me.ucSouth.AutoSize = True
        Me.ucSouth.BackColor = System.Drawing.Color.Transparent
        Me.ucSouth.currentNode = Nothing
        Me.ucSouth.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ucSouth.Location = New System.Drawing.Point(390, 18)
        Me.ucSouth.Name = "ucSouth"
        Me.ucSouth.Size = New System.Drawing.Size(150, 25)
        Me.ucSouth.TabIndex = 2
        '
        'ucEast
        '
        Me.ucEast.AddPropControlNo = "1028"
        Me.ucEast.AddPropDependentValue = Nothing
        Me.ucEast.AddPropInitializeValue = Nothing
        Me.ucEast.AddPropInput = False
        Me.ucEast.AddPropLabelCaption = "東側境界"
        Me.ucEast.AddPropLabelWidth = 60
        Me.ucEast.AddPropMaxValue = 180.0!
        Me.ucEast.AddPropMinValue = -180.0!
        Me.ucEast.AddPropMustPictureVisible = False
        Me.ucEast.AddPropValueType = MetadataEditor.enmNumberTextValueType.nmDouble
        Me.ucEast.AddPropXMLDescription = Nothing
        Me.ucEast.AddPropXMLDoc = Nothing
        Me.ucEast.AddPropXMLGroupNo = 1
        Me.ucEast.AddPropXMLGroupTag = Nothing
        Me.ucEast.AddPropXMLTag = "identificationInfo/MD_DataIdentification/extent/geographicElement/EX_GeographicBound" & _
            "ingBox/eastBoundLongitude"
        Me.ucEast.AddPropXMLTagJapanese = Nothing
        Me.ucEast.AutoSize = True
        Me.ucEast.BackColor = System.Drawing.Color.Transparent
        Me.ucEast.currentNode = Nothing
        Me.ucEast.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ucEast.Location = New System.Drawing.Point(234, 18)
        Me.ucEast.Name = "ucEast"
        Me.ucEast.Size = New System.Drawing.Size(150, 25)
        Me.ucEast.TabIndex = 1
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(13, 31)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(59, 13)
        Me.Label14.TabIndex = 43
        Me.Label14.Text = "緯度経度"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.Location = New System.Drawing.Point(13, 89)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(59, 13)
        Me.Label15.TabIndex = 44
        Me.Label15.Text = "平面直角"
        '
        'ucMetaDataName
        '
        Me.ucMetaDataName.AddPropControlNo = "1157"
        Me.ucMetaDataName.AddPropDependentValue = Nothing
        Me.ucMetaDataName.AddPropInitializeValue = Nothing
        Me.ucMetaDataName.AddPropInput = False
        Me.ucMetaDataName.AddPropLabelCaption = "助言番号"
        Me.ucMetaDataName.AddPropLabelWidth = 117
        Me.ucMetaDataName.AddPropXMLDescription = Nothing
        Me.ucMetaDataName.AddPropXMLDoc = Nothing
        Me.ucMetaDataName.AddPropXMLGroupNo = 0
        Me.ucMetaDataName.AddPropXMLGroupTag = Nothing
        Me.ucMetaDataName.AddPropXMLTag = "fileIdentifier"
        Me.ucMetaDataName.AddPropXMLTagJapanese = "メタデータ名"
        Me.ucMetaDataName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ucMetaDataName.BackColor = System.Drawing.Color.Transparent
        Me.ucMetaDataName.currentNode = Nothing
        Me.ucMetaDataName.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ucMetaDataName.Location = New System.Drawing.Point(27, 117)
        Me.ucMetaDataName.Name = "ucMetaDataName"
        Me.ucMetaDataName.Size = New System.Drawing.Size(949, 20)
        Me.ucMetaDataName.TabIndex = 3
        '
        'ucSosikimei
        '
        Me.ucSosikimei.AddPropControlNo = "1062"
        Me.ucSosikimei.AddPropDependentValue = Nothing
        Me.ucSosikimei.AddPropInitializeValue = Nothing
        Me.ucSosikimei.AddPropInput = False
        Me.ucSosikimei.AddPropLabelCaption = "計画機関名"
        Me.ucSosikimei.AddPropLabelWidth = 117
        Me.ucSosikimei.AddPropXMLDescription = Nothing
        Me.ucSosikimei.AddPropXMLDoc = Nothing
        Me.ucSosikimei.AddPropXMLGroupNo = 0
        Me.ucSosikimei.AddPropXMLGroupTag = Nothing
        Me.ucSosikimei.AddPropXMLTag = "contact/organisationName"
        Me.ucSosikimei.AddPropXMLTagJapanese = Nothing
        Me.ucSosikimei.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ucSosikimei.BackColor = System.Drawing.Color.Transparent
        Me.ucSosikimei.currentNode = Nothing
        Me.ucSosikimei.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ucSosikimei.Location = New System.Drawing.Point(27, 336)
        Me.ucSosikimei.Name = "ucSosikimei"
        Me.ucSosikimei.Size = New System.Drawing.Size(934, 20)
        Me.ucSosikimei.TabIndex = 7
        '
        'UcClbDataBunrui
        '
        Me.UcClbDataBunrui.AddPropCodeList = Nothing
        Me.UcClbDataBunrui.AddPropControlNo = "1007"
        Me.UcClbDataBunrui.AddPropDependentValue = Nothing
        Me.UcClbDataBunrui.AddPropFixValueList = CType(resources.GetObject("UcClbDataBunrui.AddPropFixValueList"), System.Collections.Generic.IList(Of String))
        Me.UcClbDataBunrui.AddPropInitializeValue = Nothing
        Me.UcClbDataBunrui.AddPropInput = False
        Me.UcClbDataBunrui.AddPropLabelCaption = "データ分類"
        Me.UcClbDataBunrui.AddPropLabelWidth = 80
        Me.UcClbDataBunrui.AddPropXMLDescription = "データ集合の一つ以上の主題"
        Me.UcClbDataBunrui.AddPropXMLDoc = Nothing
        Me.UcClbDataBunrui.AddPropXMLGroupNo = 0
        Me.UcClbDataBunrui.AddPropXMLGroupTag = Nothing
        Me.UcClbDataBunrui.AddPropXMLTag = "identificationInfo/MD_DataIdentification/topicCategory"
        Me.UcClbDataBunrui.AddPropXMLTagJapanese = "主題分類"
        Me.UcClbDataBunrui.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UcClbDataBunrui.BackColor = System.Drawing.Color.Transparent
        Me.UcClbDataBunrui.currentNode = Nothing
        Me.UcClbDataBunrui.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UcClbDataBunrui.Location = New System.Drawing.Point(371, 391)
        Me.UcClbDataBunrui.Name = "UcClbDataBunrui"
        Me.UcClbDataBunrui.Size = New System.Drawing.Size(526, 74)
        Me.UcClbDataBunrui.TabIndex = 5
        Me.UcClbDataBunrui.Visible = False
        '
        'ucTxtTitle
        '
        Me.ucTxtTitle.AddPropControlNo = "1003"
        Me.ucTxtTitle.AddPropDependentValue = Nothing
        Me.ucTxtTitle.AddPropInitializeValue = Nothing
        Me.ucTxtTitle.AddPropInput = False
        Me.ucTxtTitle.AddPropLabelCaption = "作業名"
        Me.ucTxtTitle.AddPropLabelWidth = 117
        Me.ucTxtTitle.AddPropXMLDescription = "引用された情報資源を示す名称"
        Me.ucTxtTitle.AddPropXMLDoc = Nothing
        Me.ucTxtTitle.AddPropXMLGroupNo = 0
        Me.ucTxtTitle.AddPropXMLGroupTag = Nothing
        Me.ucTxtTitle.AddPropXMLTag = "identificationInfo/MD_DataIdentification/citation/title"
        Me.ucTxtTitle.AddPropXMLTagJapanese = "引用/タイトル"
        Me.ucTxtTitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ucTxtTitle.BackColor = System.Drawing.Color.Transparent
        Me.ucTxtTitle.currentNode = Nothing
        Me.ucTxtTitle.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ucTxtTitle.Location = New System.Drawing.Point(27, 94)
        Me.ucTxtTitle.Name = "ucTxtTitle"
        Me.ucTxtTitle.Size = New System.Drawing.Size(949, 20)
        Me.ucTxtTitle.TabIndex = 2
        '
        'ucTxtYoyaku
        '
        Me.ucTxtYoyaku.AddPropControlNo = "1001"
        Me.ucTxtYoyaku.AddPropDependentValue = Nothing
        Me.ucTxtYoyaku.AddPropInitializeValue = Nothing
        Me.ucTxtYoyaku.AddPropInput = False
        Me.ucTxtYoyaku.AddPropLabelCaption = "データの要約"
        Me.ucTxtYoyaku.AddPropLabelWidth = 117
        Me.ucTxtYoyaku.AddPropMultiLine = True
        Me.ucTxtYoyaku.AddPropXMLDescription = "一つ以上の情報資源の内容の簡潔な目的"
        Me.ucTxtYoyaku.AddPropXMLDoc = Nothing
        Me.ucTxtYoyaku.AddPropXMLGroupNo = 0
        Me.ucTxtYoyaku.AddPropXMLGroupTag = ""
        Me.ucTxtYoyaku.AddPropXMLTag = "identificationInfo/MD_DataIdentification/abstract"
        Me.ucTxtYoyaku.AddPropXMLTagJapanese = "要約"
        Me.ucTxtYoyaku.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ucTxtYoyaku.BackColor = System.Drawing.Color.Transparent
        Me.ucTxtYoyaku.currentNode = Nothing
        Me.ucTxtYoyaku.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ucTxtYoyaku.Location = New System.Drawing.Point(27, 6)
        Me.ucTxtYoyaku.Name = "ucTxtYoyaku"
        Me.ucTxtYoyaku.Size = New System.Drawing.Size(949, 61)
        Me.ucTxtYoyaku.TabIndex = 0
        '
        'uc簡易
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.Panel1)
        Me.MinimumSize = New System.Drawing.Size(590, 450)
        Me.Name = "uc簡易"
        Me.Size = New System.Drawing.Size(990, 450)
        Me.Controls.SetChildIndex(Me.Panel1, 0)
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ucTxtYoyaku As MetadataEditor.ucText
    Friend WithEvents ucTxtTitle As MetadataEditor.ucText
    Friend WithEvents ucSosikimei As MetadataEditor.ucText
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents ucMetaDataName As MetadataEditor.ucText
    Friend WithEvents UcClbDataBunrui As MetadataEditor.ucCheckedListBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents UcMultiText1 As MetadataEditor.ucMultiText
    Friend WithEvents ucWest As MetadataEditor.ucNumberText
    Friend WithEvents ucSouth As MetadataEditor.ucNumberText
    Friend WithEvents ucEast As MetadataEditor.ucNumberText
    Friend WithEvents UcYMin As MetadataEditor.ucNumberText
    Friend WithEvents ucXMax As MetadataEditor.ucNumberText
    Friend WithEvents ucXMin As MetadataEditor.ucNumberText
    Friend WithEvents ucNorth As MetadataEditor.ucNumberText
    Friend WithEvents UcYMax As MetadataEditor.ucNumberText
    Friend WithEvents UcSelectIdoKeido As MetadataEditor.ucSelect
    Friend WithEvents UcSelectHeimenChokkaku As MetadataEditor.ucSelect
    Friend WithEvents UcSelect2 As MetadataEditor.ucSelect
    Friend WithEvents UcTEL As MetadataEditor.ucTel
    Friend WithEvents UcHeimenChokkakuZahyo As MetadataEditor.ucComboBox
    Friend WithEvents UcIkeidoZahyo As MetadataEditor.ucComboBox
    Friend WithEvents ucRole As MetadataEditor.ucComboBox
    Friend WithEvents UcComboBox1 As MetadataEditor.ucComboBox
    Friend WithEvents ucDate As MetadataEditor.ucDate
    Friend WithEvents UcCity1 As MetadataEditor.ucCity
    Friend WithEvents btnLink As System.Windows.Forms.Button
    Friend WithEvents cmbAddYoyaku As MetadataEditor.ucComboBox

End Class
