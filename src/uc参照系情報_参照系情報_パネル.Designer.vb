<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uc参照系情報_参照系情報_パネル
    Inherits MetadataEditor.ucPanelCommon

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
        Me.ucZahyokei = New MetadataEditor.ucComboBox()
        Me.ucSansyokei = New MetadataEditor.ucComboBox()
        Me.UcDateOnly1 = New MetadataEditor.ucDate()
        Me.UcComboBox1 = New MetadataEditor.ucComboBox()
        Me.SuspendLayout()
        '
        'ucZahyokei
        '
        Me.ucZahyokei.AddPropCodeList = Nothing
        Me.ucZahyokei.AddPropControlNo = "96"
        Me.ucZahyokei.AddPropDependentParentValue = Nothing
        Me.ucZahyokei.AddPropDependentValue = Nothing
        Me.ucZahyokei.AddPropDropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.ucZahyokei.AddPropInitializeValue = Nothing
        Me.ucZahyokei.AddPropInput = False
        Me.ucZahyokei.AddPropLabelCaption = "データの座標系"
        Me.ucZahyokei.AddPropXMLDescription = Nothing
        Me.ucZahyokei.AddPropXMLDoc = Nothing
        Me.ucZahyokei.AddPropXMLGroupNo = 0
        Me.ucZahyokei.AddPropXMLGroupTag = Nothing
        Me.ucZahyokei.AddPropXMLTag = Nothing
        Me.ucZahyokei.AddPropXMLTagJapanese = Nothing
        Me.ucZahyokei.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ucZahyokei.BackColor = System.Drawing.Color.Transparent
        Me.ucZahyokei.currentNode = Nothing
        Me.ucZahyokei.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ucZahyokei.Location = New System.Drawing.Point(3, 5)
        Me.ucZahyokei.Name = "ucZahyokei"
        Me.ucZahyokei.Size = New System.Drawing.Size(569, 25)
        Me.ucZahyokei.TabIndex = 0
        '
        'ucSansyokei
        '
        Me.ucSansyokei.AddPropCodeList = Nothing
        Me.ucSansyokei.AddPropControlNo = "93"
        Me.ucSansyokei.AddPropDependentParentValue = Nothing
        Me.ucSansyokei.AddPropDependentValue = Nothing
        Me.ucSansyokei.AddPropDropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.ucSansyokei.AddPropInitializeValue = Nothing
        Me.ucSansyokei.AddPropInput = False
        Me.ucSansyokei.AddPropLabelCaption = "座標系の根拠法令"
        Me.ucSansyokei.AddPropXMLDescription = Nothing
        Me.ucSansyokei.AddPropXMLDoc = Nothing
        Me.ucSansyokei.AddPropXMLGroupNo = 0
        Me.ucSansyokei.AddPropXMLGroupTag = Nothing
        Me.ucSansyokei.AddPropXMLTag = Nothing
        Me.ucSansyokei.AddPropXMLTagJapanese = Nothing
        Me.ucSansyokei.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ucSansyokei.BackColor = System.Drawing.Color.Transparent
        Me.ucSansyokei.currentNode = Nothing
        Me.ucSansyokei.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ucSansyokei.Location = New System.Drawing.Point(3, 36)
        Me.ucSansyokei.Name = "ucSansyokei"
        Me.ucSansyokei.Size = New System.Drawing.Size(569, 23)
        Me.ucSansyokei.TabIndex = 1
        '
        'UcDateOnly1
        '
        Me.UcDateOnly1.AddPropControlNo = "94"
        Me.UcDateOnly1.AddPropDependentParentValue = Nothing
        Me.UcDateOnly1.AddPropDependentValue = Nothing
        Me.UcDateOnly1.AddPropInitializeValue = Nothing
        Me.UcDateOnly1.AddPropInput = False
        Me.UcDateOnly1.AddPropLabelCaption = "法令の制定日"
        Me.UcDateOnly1.AddPropXMLDescription = Nothing
        Me.UcDateOnly1.AddPropXMLDoc = Nothing
        Me.UcDateOnly1.AddPropXMLGroupNo = 0
        Me.UcDateOnly1.AddPropXMLGroupTag = Nothing
        Me.UcDateOnly1.AddPropXMLTag = Nothing
        Me.UcDateOnly1.AddPropXMLTagJapanese = Nothing
        Me.UcDateOnly1.BackColor = System.Drawing.Color.Transparent
        Me.UcDateOnly1.currentNode = Nothing
        Me.UcDateOnly1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UcDateOnly1.Location = New System.Drawing.Point(3, 65)
        Me.UcDateOnly1.Name = "UcDateOnly1"
        Me.UcDateOnly1.Size = New System.Drawing.Size(386, 25)
        Me.UcDateOnly1.TabIndex = 2
        '
        'UcComboBox1
        '
        Me.UcComboBox1.AddPropCodeList = Nothing
        Me.UcComboBox1.AddPropControlNo = "95"
        Me.UcComboBox1.AddPropDependentParentValue = Nothing
        Me.UcComboBox1.AddPropDependentValue = Nothing
        Me.UcComboBox1.AddPropDropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UcComboBox1.AddPropInitializeValue = Nothing
        Me.UcComboBox1.AddPropInput = False
        Me.UcComboBox1.AddPropLabelCaption = "日付を示すコード"
        Me.UcComboBox1.AddPropLabelWidth = 1
        Me.UcComboBox1.AddPropXMLDescription = Nothing
        Me.UcComboBox1.AddPropXMLDoc = Nothing
        Me.UcComboBox1.AddPropXMLGroupNo = 0
        Me.UcComboBox1.AddPropXMLGroupTag = Nothing
        Me.UcComboBox1.AddPropXMLTag = Nothing
        Me.UcComboBox1.AddPropXMLTagJapanese = Nothing
        Me.UcComboBox1.BackColor = System.Drawing.Color.Transparent
        Me.UcComboBox1.currentNode = Nothing
        Me.UcComboBox1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UcComboBox1.Location = New System.Drawing.Point(395, 65)
        Me.UcComboBox1.Name = "UcComboBox1"
        Me.UcComboBox1.Size = New System.Drawing.Size(150, 22)
        Me.UcComboBox1.TabIndex = 3
        '
        'uc参照系情報_参照系情報_パネル
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.UcComboBox1)
        Me.Controls.Add(Me.UcDateOnly1)
        Me.Controls.Add(Me.ucSansyokei)
        Me.Controls.Add(Me.ucZahyokei)
        Me.Name = "uc参照系情報_参照系情報_パネル"
        Me.Size = New System.Drawing.Size(600, 182)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ucZahyokei As MetadataEditor.ucComboBox
    Friend WithEvents ucSansyokei As MetadataEditor.ucComboBox
    Friend WithEvents UcDateOnly1 As MetadataEditor.ucDate
    Friend WithEvents UcComboBox1 As MetadataEditor.ucComboBox

End Class
