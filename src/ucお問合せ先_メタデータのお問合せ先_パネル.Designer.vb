<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucお問合せ先_メタデータのお問合せ先_パネル
    Inherits MetadataEditor.ucPanelCommon

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.chkHissugai = New System.Windows.Forms.CheckBox
        Me.pnlHissugai = New System.Windows.Forms.Panel
        Me.UcSelect2 = New MetadataEditor.ucSelect
        Me.ucURLDescription = New MetadataEditor.ucText
        Me.ucTebiki = New MetadataEditor.ucText
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.ucCity = New MetadataEditor.ucComboBox
        Me.ucMail = New MetadataEditor.ucText
        Me.ucAddress = New MetadataEditor.ucText
        Me.ucZip = New MetadataEditor.ucText
        Me.ucCountry = New MetadataEditor.ucComboBox
        Me.ucPref = New MetadataEditor.ucComboBox
        Me.ucAnnai = New MetadataEditor.ucText
        Me.ucFax = New MetadataEditor.ucTel
        Me.ucURL = New MetadataEditor.ucText
        Me.UcTel = New MetadataEditor.ucTel
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblSansyo = New System.Windows.Forms.Label
        Me.ucYakuwarimei = New MetadataEditor.ucText
        Me.ucSosikimei = New MetadataEditor.ucText
        Me.ucSekinisya = New MetadataEditor.ucText
        Me.ucYakuwari = New MetadataEditor.ucComboBox
        Me.UcSelect1 = New MetadataEditor.ucSelect
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.pnlHissugai.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'chkHissugai
        '
        Me.chkHissugai.AutoSize = True
        Me.chkHissugai.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkHissugai.Location = New System.Drawing.Point(7, 146)
        Me.chkHissugai.Name = "chkHissugai"
        Me.chkHissugai.Size = New System.Drawing.Size(159, 17)
        Me.chkHissugai.TabIndex = 3
        Me.chkHissugai.Text = "必須外項目を入力する。"
        Me.chkHissugai.UseVisualStyleBackColor = True
        '
        'pnlHissugai
        '
        Me.pnlHissugai.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlHissugai.Controls.Add(Me.UcSelect2)
        Me.pnlHissugai.Controls.Add(Me.ucURLDescription)
        Me.pnlHissugai.Controls.Add(Me.ucTebiki)
        Me.pnlHissugai.Controls.Add(Me.GroupBox3)
        Me.pnlHissugai.Controls.Add(Me.ucAnnai)
        Me.pnlHissugai.Controls.Add(Me.ucFax)
        Me.pnlHissugai.Controls.Add(Me.ucURL)
        Me.pnlHissugai.Controls.Add(Me.UcTel)
        Me.pnlHissugai.Location = New System.Drawing.Point(1, 163)
        Me.pnlHissugai.Name = "pnlHissugai"
        Me.pnlHissugai.Size = New System.Drawing.Size(564, 243)
        Me.pnlHissugai.TabIndex = 4
        Me.pnlHissugai.Visible = False
        '
        'UcSelect2
        '
        Me.UcSelect2.AddPropControlNo = "2017"
        Me.UcSelect2.AddPropDependentValue = Nothing
        Me.UcSelect2.AddPropEnabeld = False
        Me.UcSelect2.AddPropInitializeValue = Nothing
        Me.UcSelect2.AddPropInput = False
        Me.UcSelect2.AddPropIsAnd = False
        Me.UcSelect2.AddPropLabelCaption = "必須外"
        Me.UcSelect2.AddPropMustPictureVisible = False
        Me.UcSelect2.AddPropSelectControls = Nothing
        Me.UcSelect2.AddPropXMLDescription = Nothing
        Me.UcSelect2.AddPropXMLDoc = Nothing
        Me.UcSelect2.AddPropXMLGroupNo = 0
        Me.UcSelect2.AddPropXMLGroupTag = Nothing
        Me.UcSelect2.AddPropXMLTag = Nothing
        Me.UcSelect2.AddPropXMLTagJapanese = Nothing
        Me.UcSelect2.BackColor = System.Drawing.Color.Transparent
        Me.UcSelect2.currentNode = Nothing
        Me.UcSelect2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UcSelect2.Location = New System.Drawing.Point(261, 9)
        Me.UcSelect2.Name = "UcSelect2"
        Me.UcSelect2.Size = New System.Drawing.Size(37, 17)
        Me.UcSelect2.TabIndex = 7
        Me.UcSelect2.Visible = False
        '
        'ucURLDescription
        '
        Me.ucURLDescription.AddPropControlNo = Nothing
        Me.ucURLDescription.AddPropDependentValue = Nothing
        Me.ucURLDescription.AddPropInitializeValue = Nothing
        Me.ucURLDescription.AddPropInput = False
        Me.ucURLDescription.AddPropLabelCaption = "URLの内容"
        Me.ucURLDescription.AddPropLabelWidth = 100
        Me.ucURLDescription.AddPropMustPictureVisible = False
        Me.ucURLDescription.AddPropXMLDescription = Nothing
        Me.ucURLDescription.AddPropXMLDoc = Nothing
        Me.ucURLDescription.AddPropXMLGroupNo = 0
        Me.ucURLDescription.AddPropXMLGroupTag = Nothing
        Me.ucURLDescription.AddPropXMLTag = Nothing
        Me.ucURLDescription.AddPropXMLTagJapanese = Nothing
        Me.ucURLDescription.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ucURLDescription.BackColor = System.Drawing.Color.Transparent
        Me.ucURLDescription.currentNode = Nothing
        Me.ucURLDescription.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ucURLDescription.Location = New System.Drawing.Point(9, 217)
        Me.ucURLDescription.Name = "ucURLDescription"
        Me.ucURLDescription.Size = New System.Drawing.Size(542, 23)
        Me.ucURLDescription.TabIndex = 6
        '
        'ucTebiki
        '
        Me.ucTebiki.AddPropControlNo = Nothing
        Me.ucTebiki.AddPropDependentValue = Nothing
        Me.ucTebiki.AddPropInitializeValue = Nothing
        Me.ucTebiki.AddPropInput = False
        Me.ucTebiki.AddPropLabelCaption = "問合せのための手引き"
        Me.ucTebiki.AddPropLabelWidth = 160
        Me.ucTebiki.AddPropMustPictureVisible = False
        Me.ucTebiki.AddPropXMLDescription = Nothing
        Me.ucTebiki.AddPropXMLDoc = Nothing
        Me.ucTebiki.AddPropXMLGroupNo = 0
        Me.ucTebiki.AddPropXMLGroupTag = Nothing
        Me.ucTebiki.AddPropXMLTag = Nothing
        Me.ucTebiki.AddPropXMLTagJapanese = Nothing
        Me.ucTebiki.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ucTebiki.BackColor = System.Drawing.Color.Transparent
        Me.ucTebiki.currentNode = Nothing
        Me.ucTebiki.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ucTebiki.Location = New System.Drawing.Point(9, 169)
        Me.ucTebiki.Name = "ucTebiki"
        Me.ucTebiki.Size = New System.Drawing.Size(542, 23)
        Me.ucTebiki.TabIndex = 4
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.ucCity)
        Me.GroupBox3.Controls.Add(Me.ucMail)
        Me.GroupBox3.Controls.Add(Me.ucAddress)
        Me.GroupBox3.Controls.Add(Me.ucZip)
        Me.GroupBox3.Controls.Add(Me.ucCountry)
        Me.GroupBox3.Controls.Add(Me.ucPref)
        Me.GroupBox3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(3, 23)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(553, 117)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "住所"
        '
        'ucCity
        '
        Me.ucCity.AddPropCodeList = Nothing
        Me.ucCity.AddPropControlNo = Nothing
        Me.ucCity.AddPropDependentParentValue = Nothing
        Me.ucCity.AddPropDependentValue = Nothing
        Me.ucCity.AddPropDropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.ucCity.AddPropInitializeValue = Nothing
        Me.ucCity.AddPropInput = False
        Me.ucCity.AddPropLabelCaption = "市区町村"
        Me.ucCity.AddPropLabelWidth = 60
        Me.ucCity.AddPropMustPictureVisible = False
        Me.ucCity.AddPropXMLDescription = Nothing
        Me.ucCity.AddPropXMLDoc = Nothing
        Me.ucCity.AddPropXMLGroupNo = 0
        Me.ucCity.AddPropXMLGroupTag = Nothing
        Me.ucCity.AddPropXMLTag = Nothing
        Me.ucCity.AddPropXMLTagJapanese = Nothing
        Me.ucCity.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ucCity.BackColor = System.Drawing.Color.Transparent
        Me.ucCity.currentNode = Nothing
        Me.ucCity.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ucCity.Location = New System.Drawing.Point(210, 39)
        Me.ucCity.Name = "ucCity"
        Me.ucCity.Size = New System.Drawing.Size(335, 21)
        Me.ucCity.TabIndex = 3
        '
        'ucMail
        '
        Me.ucMail.AddPropControlNo = Nothing
        Me.ucMail.AddPropDependentValue = Nothing
        Me.ucMail.AddPropInitializeValue = Nothing
        Me.ucMail.AddPropInput = False
        Me.ucMail.AddPropLabelCaption = "電子メールアドレス"
        Me.ucMail.AddPropLabelWidth = 120
        Me.ucMail.AddPropMustPictureVisible = False
        Me.ucMail.AddPropXMLDescription = Nothing
        Me.ucMail.AddPropXMLDoc = Nothing
        Me.ucMail.AddPropXMLGroupNo = 0
        Me.ucMail.AddPropXMLGroupTag = Nothing
        Me.ucMail.AddPropXMLTag = Nothing
        Me.ucMail.AddPropXMLTagJapanese = Nothing
        Me.ucMail.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ucMail.BackColor = System.Drawing.Color.Transparent
        Me.ucMail.currentNode = Nothing
        Me.ucMail.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ucMail.Location = New System.Drawing.Point(9, 90)
        Me.ucMail.Name = "ucMail"
        Me.ucMail.Size = New System.Drawing.Size(536, 23)
        Me.ucMail.TabIndex = 5
        '
        'ucAddress
        '
        Me.ucAddress.AddPropControlNo = Nothing
        Me.ucAddress.AddPropDependentValue = Nothing
        Me.ucAddress.AddPropInitializeValue = Nothing
        Me.ucAddress.AddPropInput = False
        Me.ucAddress.AddPropLabelCaption = "住所詳細"
        Me.ucAddress.AddPropLabelWidth = 75
        Me.ucAddress.AddPropMustPictureVisible = False
        Me.ucAddress.AddPropXMLDescription = Nothing
        Me.ucAddress.AddPropXMLDoc = Nothing
        Me.ucAddress.AddPropXMLGroupNo = 0
        Me.ucAddress.AddPropXMLGroupTag = Nothing
        Me.ucAddress.AddPropXMLTag = Nothing
        Me.ucAddress.AddPropXMLTagJapanese = Nothing
        Me.ucAddress.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ucAddress.BackColor = System.Drawing.Color.Transparent
        Me.ucAddress.currentNode = Nothing
        Me.ucAddress.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ucAddress.Location = New System.Drawing.Point(9, 65)
        Me.ucAddress.Name = "ucAddress"
        Me.ucAddress.Size = New System.Drawing.Size(536, 23)
        Me.ucAddress.TabIndex = 4
        '
        'ucZip
        '
        Me.ucZip.AddPropControlNo = Nothing
        Me.ucZip.AddPropDependentValue = Nothing
        Me.ucZip.AddPropInitializeValue = Nothing
        Me.ucZip.AddPropInput = False
        Me.ucZip.AddPropLabelCaption = "郵便番号"
        Me.ucZip.AddPropLabelWidth = 60
        Me.ucZip.AddPropMustPictureVisible = False
        Me.ucZip.AddPropXMLDescription = Nothing
        Me.ucZip.AddPropXMLDoc = Nothing
        Me.ucZip.AddPropXMLGroupNo = 0
        Me.ucZip.AddPropXMLGroupTag = Nothing
        Me.ucZip.AddPropXMLTag = Nothing
        Me.ucZip.AddPropXMLTagJapanese = Nothing
        Me.ucZip.BackColor = System.Drawing.Color.Transparent
        Me.ucZip.currentNode = Nothing
        Me.ucZip.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ucZip.Location = New System.Drawing.Point(210, 15)
        Me.ucZip.Name = "ucZip"
        Me.ucZip.Size = New System.Drawing.Size(130, 23)
        Me.ucZip.TabIndex = 1
        '
        'ucCountry
        '
        Me.ucCountry.AddPropCodeList = Nothing
        Me.ucCountry.AddPropControlNo = Nothing
        Me.ucCountry.AddPropDependentParentValue = Nothing
        Me.ucCountry.AddPropDependentValue = Nothing
        Me.ucCountry.AddPropDropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ucCountry.AddPropInitializeValue = Nothing
        Me.ucCountry.AddPropInput = False
        Me.ucCountry.AddPropLabelCaption = "国"
        Me.ucCountry.AddPropLabelWidth = 75
        Me.ucCountry.AddPropMustPictureVisible = False
        Me.ucCountry.AddPropXMLDescription = Nothing
        Me.ucCountry.AddPropXMLDoc = Nothing
        Me.ucCountry.AddPropXMLGroupNo = 0
        Me.ucCountry.AddPropXMLGroupTag = Nothing
        Me.ucCountry.AddPropXMLTag = Nothing
        Me.ucCountry.AddPropXMLTagJapanese = Nothing
        Me.ucCountry.BackColor = System.Drawing.Color.Transparent
        Me.ucCountry.currentNode = Nothing
        Me.ucCountry.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ucCountry.Location = New System.Drawing.Point(9, 14)
        Me.ucCountry.Name = "ucCountry"
        Me.ucCountry.Size = New System.Drawing.Size(195, 21)
        Me.ucCountry.TabIndex = 0
        '
        'ucPref
        '
        Me.ucPref.AddPropCodeList = Nothing
        Me.ucPref.AddPropControlNo = Nothing
        Me.ucPref.AddPropDependentParentValue = Nothing
        Me.ucPref.AddPropDependentValue = Nothing
        Me.ucPref.AddPropDropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.ucPref.AddPropInitializeValue = Nothing
        Me.ucPref.AddPropInput = False
        Me.ucPref.AddPropLabelCaption = "都道府県名"
        Me.ucPref.AddPropLabelWidth = 75
        Me.ucPref.AddPropMustPictureVisible = False
        Me.ucPref.AddPropXMLDescription = Nothing
        Me.ucPref.AddPropXMLDoc = Nothing
        Me.ucPref.AddPropXMLGroupNo = 0
        Me.ucPref.AddPropXMLGroupTag = Nothing
        Me.ucPref.AddPropXMLTag = Nothing
        Me.ucPref.AddPropXMLTagJapanese = Nothing
        Me.ucPref.BackColor = System.Drawing.Color.Transparent
        Me.ucPref.currentNode = Nothing
        Me.ucPref.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ucPref.Location = New System.Drawing.Point(9, 39)
        Me.ucPref.Name = "ucPref"
        Me.ucPref.Size = New System.Drawing.Size(195, 21)
        Me.ucPref.TabIndex = 2
        '
        'ucAnnai
        '
        Me.ucAnnai.AddPropControlNo = Nothing
        Me.ucAnnai.AddPropDependentValue = Nothing
        Me.ucAnnai.AddPropInitializeValue = Nothing
        Me.ucAnnai.AddPropInput = False
        Me.ucAnnai.AddPropLabelCaption = "案内時間"
        Me.ucAnnai.AddPropLabelWidth = 160
        Me.ucAnnai.AddPropMustPictureVisible = False
        Me.ucAnnai.AddPropXMLDescription = Nothing
        Me.ucAnnai.AddPropXMLDoc = Nothing
        Me.ucAnnai.AddPropXMLGroupNo = 0
        Me.ucAnnai.AddPropXMLGroupTag = Nothing
        Me.ucAnnai.AddPropXMLTag = Nothing
        Me.ucAnnai.AddPropXMLTagJapanese = Nothing
        Me.ucAnnai.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ucAnnai.BackColor = System.Drawing.Color.Transparent
        Me.ucAnnai.currentNode = Nothing
        Me.ucAnnai.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ucAnnai.Location = New System.Drawing.Point(9, 145)
        Me.ucAnnai.Name = "ucAnnai"
        Me.ucAnnai.Size = New System.Drawing.Size(302, 23)
        Me.ucAnnai.TabIndex = 3
        '
        'ucFax
        '
        Me.ucFax.AddPropControlNo = Nothing
        Me.ucFax.AddPropDependentValue = Nothing
        Me.ucFax.AddPropInitializeValue = Nothing
        Me.ucFax.AddPropInput = False
        Me.ucFax.AddPropLabelCaption = "ファクシミリ番号"
        Me.ucFax.AddPropLabelWidth = 100
        Me.ucFax.AddPropMustPictureVisible = False
        Me.ucFax.AddPropXMLDescription = Nothing
        Me.ucFax.AddPropXMLDoc = Nothing
        Me.ucFax.AddPropXMLGroupNo = 0
        Me.ucFax.AddPropXMLGroupTag = Nothing
        Me.ucFax.AddPropXMLTag = Nothing
        Me.ucFax.AddPropXMLTagJapanese = Nothing
        Me.ucFax.BackColor = System.Drawing.Color.Transparent
        Me.ucFax.currentNode = Nothing
        Me.ucFax.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ucFax.Location = New System.Drawing.Point(295, 3)
        Me.ucFax.Name = "ucFax"
        Me.ucFax.Size = New System.Drawing.Size(253, 23)
        Me.ucFax.TabIndex = 1
        '
        'ucURL
        '
        Me.ucURL.AddPropControlNo = Nothing
        Me.ucURL.AddPropDependentValue = Nothing
        Me.ucURL.AddPropInitializeValue = Nothing
        Me.ucURL.AddPropInput = False
        Me.ucURL.AddPropLabelCaption = "URL"
        Me.ucURL.AddPropLabelWidth = 100
        Me.ucURL.AddPropMustPictureVisible = False
        Me.ucURL.AddPropXMLDescription = Nothing
        Me.ucURL.AddPropXMLDoc = Nothing
        Me.ucURL.AddPropXMLGroupNo = 0
        Me.ucURL.AddPropXMLGroupTag = Nothing
        Me.ucURL.AddPropXMLTag = Nothing
        Me.ucURL.AddPropXMLTagJapanese = Nothing
        Me.ucURL.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ucURL.BackColor = System.Drawing.Color.Transparent
        Me.ucURL.currentNode = Nothing
        Me.ucURL.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ucURL.Location = New System.Drawing.Point(9, 193)
        Me.ucURL.Name = "ucURL"
        Me.ucURL.Size = New System.Drawing.Size(542, 23)
        Me.ucURL.TabIndex = 5
        '
        'UcTel
        '
        Me.UcTel.AddPropControlNo = Nothing
        Me.UcTel.AddPropDependentValue = Nothing
        Me.UcTel.AddPropInitializeValue = Nothing
        Me.UcTel.AddPropInput = False
        Me.UcTel.AddPropLabelCaption = "電話番号"
        Me.UcTel.AddPropLabelWidth = 100
        Me.UcTel.AddPropMustPictureVisible = False
        Me.UcTel.AddPropXMLDescription = Nothing
        Me.UcTel.AddPropXMLDoc = Nothing
        Me.UcTel.AddPropXMLGroupNo = 0
        Me.UcTel.AddPropXMLGroupTag = Nothing
        Me.UcTel.AddPropXMLTag = Nothing
        Me.UcTel.AddPropXMLTagJapanese = Nothing
        Me.UcTel.BackColor = System.Drawing.Color.Transparent
        Me.UcTel.currentNode = Nothing
        Me.UcTel.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UcTel.Location = New System.Drawing.Point(6, 3)
        Me.UcTel.Name = "UcTel"
        Me.UcTel.Size = New System.Drawing.Size(249, 23)
        Me.UcTel.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.lblSansyo)
        Me.GroupBox1.Controls.Add(Me.ucYakuwarimei)
        Me.GroupBox1.Controls.Add(Me.ucSosikimei)
        Me.GroupBox1.Controls.Add(Me.ucSekinisya)
        Me.GroupBox1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(16, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(535, 104)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "いずれか一つは入力してください。公共測量の場合は、組織名（計画機関名）の入力を推奨します。"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(52, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 13)
        Me.Label1.TabIndex = 50
        Me.Label1.Text = "(計画機関名)"
        '
        'lblSansyo
        '
        Me.lblSansyo.AutoSize = True
        Me.lblSansyo.Location = New System.Drawing.Point(11, 37)
        Me.lblSansyo.Name = "lblSansyo"
        Me.lblSansyo.Size = New System.Drawing.Size(121, 13)
        Me.lblSansyo.TabIndex = 3
        Me.lblSansyo.Text = "※公開中のもの参照"
        '
        'ucYakuwarimei
        '
        Me.ucYakuwarimei.AddPropControlNo = Nothing
        Me.ucYakuwarimei.AddPropDependentValue = Nothing
        Me.ucYakuwarimei.AddPropInitializeValue = Nothing
        Me.ucYakuwarimei.AddPropInput = False
        Me.ucYakuwarimei.AddPropLabelCaption = "役職名"
        Me.ucYakuwarimei.AddPropLabelWidth = 130
        Me.ucYakuwarimei.AddPropMustPictureVisible = False
        Me.ucYakuwarimei.AddPropXMLDescription = Nothing
        Me.ucYakuwarimei.AddPropXMLDoc = Nothing
        Me.ucYakuwarimei.AddPropXMLGroupNo = 0
        Me.ucYakuwarimei.AddPropXMLGroupTag = Nothing
        Me.ucYakuwarimei.AddPropXMLTag = Nothing
        Me.ucYakuwarimei.AddPropXMLTagJapanese = Nothing
        Me.ucYakuwarimei.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ucYakuwarimei.BackColor = System.Drawing.Color.Transparent
        Me.ucYakuwarimei.currentNode = Nothing
        Me.ucYakuwarimei.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ucYakuwarimei.Location = New System.Drawing.Point(6, 56)
        Me.ucYakuwarimei.Name = "ucYakuwarimei"
        Me.ucYakuwarimei.Size = New System.Drawing.Size(501, 23)
        Me.ucYakuwarimei.TabIndex = 1
        '
        'ucSosikimei
        '
        Me.ucSosikimei.AddPropControlNo = Nothing
        Me.ucSosikimei.AddPropDependentValue = Nothing
        Me.ucSosikimei.AddPropInitializeValue = Nothing
        Me.ucSosikimei.AddPropInput = False
        Me.ucSosikimei.AddPropLabelCaption = "組織名"
        Me.ucSosikimei.AddPropLabelWidth = 130
        Me.ucSosikimei.AddPropMustPictureVisible = False
        Me.ucSosikimei.AddPropXMLDescription = Nothing
        Me.ucSosikimei.AddPropXMLDoc = Nothing
        Me.ucSosikimei.AddPropXMLGroupNo = 0
        Me.ucSosikimei.AddPropXMLGroupTag = Nothing
        Me.ucSosikimei.AddPropXMLTag = Nothing
        Me.ucSosikimei.AddPropXMLTagJapanese = Nothing
        Me.ucSosikimei.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ucSosikimei.BackColor = System.Drawing.Color.Transparent
        Me.ucSosikimei.currentNode = Nothing
        Me.ucSosikimei.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ucSosikimei.Location = New System.Drawing.Point(6, 16)
        Me.ucSosikimei.Name = "ucSosikimei"
        Me.ucSosikimei.Size = New System.Drawing.Size(501, 23)
        Me.ucSosikimei.TabIndex = 0
        '
        'ucSekinisya
        '
        Me.ucSekinisya.AddPropControlNo = Nothing
        Me.ucSekinisya.AddPropDependentValue = Nothing
        Me.ucSekinisya.AddPropInitializeValue = Nothing
        Me.ucSekinisya.AddPropInput = False
        Me.ucSekinisya.AddPropLabelCaption = "責任者名"
        Me.ucSekinisya.AddPropLabelWidth = 130
        Me.ucSekinisya.AddPropMustPictureVisible = False
        Me.ucSekinisya.AddPropXMLDescription = Nothing
        Me.ucSekinisya.AddPropXMLDoc = Nothing
        Me.ucSekinisya.AddPropXMLGroupNo = 0
        Me.ucSekinisya.AddPropXMLGroupTag = Nothing
        Me.ucSekinisya.AddPropXMLTag = Nothing
        Me.ucSekinisya.AddPropXMLTagJapanese = Nothing
        Me.ucSekinisya.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ucSekinisya.BackColor = System.Drawing.Color.Transparent
        Me.ucSekinisya.currentNode = Nothing
        Me.ucSekinisya.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ucSekinisya.Location = New System.Drawing.Point(6, 79)
        Me.ucSekinisya.Name = "ucSekinisya"
        Me.ucSekinisya.Size = New System.Drawing.Size(501, 23)
        Me.ucSekinisya.TabIndex = 2
        '
        'ucYakuwari
        '
        Me.ucYakuwari.AddPropCodeList = Nothing
        Me.ucYakuwari.AddPropControlNo = Nothing
        Me.ucYakuwari.AddPropDependentParentValue = Nothing
        Me.ucYakuwari.AddPropDependentValue = Nothing
        Me.ucYakuwari.AddPropDropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ucYakuwari.AddPropInitializeValue = Nothing
        Me.ucYakuwari.AddPropInput = False
        Me.ucYakuwari.AddPropLabelCaption = "役割"
        Me.ucYakuwari.AddPropLabelWidth = 100
        Me.ucYakuwari.AddPropXMLDescription = Nothing
        Me.ucYakuwari.AddPropXMLDoc = Nothing
        Me.ucYakuwari.AddPropXMLGroupNo = 0
        Me.ucYakuwari.AddPropXMLGroupTag = Nothing
        Me.ucYakuwari.AddPropXMLTag = Nothing
        Me.ucYakuwari.AddPropXMLTagJapanese = Nothing
        Me.ucYakuwari.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ucYakuwari.BackColor = System.Drawing.Color.Transparent
        Me.ucYakuwari.currentNode = Nothing
        Me.ucYakuwari.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ucYakuwari.Location = New System.Drawing.Point(4, 112)
        Me.ucYakuwari.Name = "ucYakuwari"
        Me.ucYakuwari.Size = New System.Drawing.Size(542, 21)
        Me.ucYakuwari.TabIndex = 1
        '
        'UcSelect1
        '
        Me.UcSelect1.AddPropControlNo = "2010"
        Me.UcSelect1.AddPropDependentValue = Nothing
        Me.UcSelect1.AddPropEnabeld = False
        Me.UcSelect1.AddPropInitializeValue = Nothing
        Me.UcSelect1.AddPropInput = False
        Me.UcSelect1.AddPropIsAnd = False
        Me.UcSelect1.AddPropLabelCaption = "責任者名または組織名または役割名"
        Me.UcSelect1.AddPropSelectControls = "ucSekinisya,ucSosikimei,ucYakuwarimei"
        Me.UcSelect1.AddPropXMLDescription = Nothing
        Me.UcSelect1.AddPropXMLDoc = Nothing
        Me.UcSelect1.AddPropXMLGroupNo = 0
        Me.UcSelect1.AddPropXMLGroupTag = Nothing
        Me.UcSelect1.AddPropXMLTag = Nothing
        Me.UcSelect1.AddPropXMLTagJapanese = Nothing
        Me.UcSelect1.BackColor = System.Drawing.Color.Transparent
        Me.UcSelect1.currentNode = Nothing
        Me.UcSelect1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UcSelect1.Location = New System.Drawing.Point(4, 1)
        Me.UcSelect1.Name = "UcSelect1"
        Me.UcSelect1.Size = New System.Drawing.Size(19, 20)
        Me.UcSelect1.TabIndex = 47
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.Controls.Add(Me.ucYakuwari)
        Me.Panel1.Controls.Add(Me.UcSelect1)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Location = New System.Drawing.Point(1, 2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(564, 138)
        Me.Panel1.TabIndex = 0
        '
        'ucお問合せ先_メタデータのお問合せ先_パネル
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.pnlHissugai)
        Me.Controls.Add(Me.chkHissugai)
        Me.Name = "ucお問合せ先_メタデータのお問合せ先_パネル"
        Me.Size = New System.Drawing.Size(571, 415)
        Me.pnlHissugai.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ucYakuwarimei As ucText
    Friend WithEvents ucSosikimei As ucText
    Friend WithEvents ucSekinisya As ucText
    Friend WithEvents ucYakuwari As ucComboBox
    Friend WithEvents chkHissugai As System.Windows.Forms.CheckBox
    Friend WithEvents pnlHissugai As System.Windows.Forms.Panel
    Friend WithEvents ucAddress As ucText
    Friend WithEvents ucPref As ucComboBox
    Friend WithEvents ucZip As ucText
    Friend WithEvents ucCountry As ucComboBox
    Friend WithEvents ucTebiki As ucText
    Friend WithEvents ucAnnai As ucText
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents ucMail As ucText
    Friend WithEvents UcSelect1 As ucSelect
    Friend WithEvents UcTel As ucTel
    Friend WithEvents ucFax As ucTel
    Friend WithEvents ucCity As ucComboBox
    Friend WithEvents ucURL As ucText
    Friend WithEvents ucURLDescription As ucText
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents UcSelect2 As ucSelect
    Friend WithEvents lblSansyo As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
