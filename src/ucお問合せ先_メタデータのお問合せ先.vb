''' <summary>
''' Sets up an embedded contact panel for the metadata contact section: it assigns the title and
''' category, hides the responsible-person and role-name fields and the reference label, and
''' tightens the layout. It then gives each input a control number, groups those numbers under two
''' select controls, and calls createChildControlCommonList last, once every number and group is in
''' place.
''' </summary>
Public Class ucお問合せ先_メタデータのお問合せ先
    Inherits ucCommon
    Public Const CNST_TITLE As String = "メタデータのお問合せ先"
    Public Const CNST_BUNRUI As String = "お問合せ先"

    Public Sub New()
        InitializeComponent()
        ' The title and category come from the public constants above, so other code can read the
        ' same values.
        titleValue = CNST_TITLE
        BunruiValue = CNST_BUNRUI

        Ucお問合せ先_メタデータのお問合せ先_パネル1.IsGroupBox1BorderPaint = False
        Ucお問合せ先_メタデータのお問合せ先_パネル1.ucSosikimei.AddPropControlNo = "62"
        Ucお問合せ先_メタデータのお問合せ先_パネル1.ucSekinisya.Visible = False
        Ucお問合せ先_メタデータのお問合せ先_パネル1.ucYakuwarimei.Visible = False
        Ucお問合せ先_メタデータのお問合せ先_パネル1.GroupBox1.Text = ""

        Ucお問合せ先_メタデータのお問合せ先_パネル1.UcSelect1.Top += 16
        Ucお問合せ先_メタデータのお問合せ先_パネル1.UcSelect1.AddPropLabelCaption = "組織名"

        ' The group box shrinks by 65 pixels and the controls below it move up by the same 65, so
        ' their spacing stays unchanged.
        Ucお問合せ先_メタデータのお問合せ先_パネル1.GroupBox1.Height -= 65

        Ucお問合せ先_メタデータのお問合せ先_パネル1.ucYakuwari.Top -= 65
        Ucお問合せ先_メタデータのお問合せ先_パネル1.Panel1.Height -= 65
        Ucお問合せ先_メタデータのお問合せ先_パネル1.chkHissugai.Top -= 65
        Ucお問合せ先_メタデータのお問合せ先_パネル1.pnlHissugai.Top -= 65

        Ucお問合せ先_メタデータのお問合せ先_パネル1.lblSansyo.Visible = False
        Ucお問合せ先_メタデータのお問合せ先_パネル1.ucYakuwari.AddPropControlNo = "64"
        Ucお問合せ先_メタデータのお問合せ先_パネル1.UcTel.AddPropControlNo = "65"
        Ucお問合せ先_メタデータのお問合せ先_パネル1.ucFax.AddPropControlNo = "66"
        Ucお問合せ先_メタデータのお問合せ先_パネル1.ucAddress.AddPropControlNo = "67"
        Ucお問合せ先_メタデータのお問合せ先_パネル1.ucCity.AddPropControlNo = "68"
        Ucお問合せ先_メタデータのお問合せ先_パネル1.ucPref.AddPropControlNo = "69"
        Ucお問合せ先_メタデータのお問合せ先_パネル1.ucZip.AddPropControlNo = "70"
        Ucお問合せ先_メタデータのお問合せ先_パネル1.ucCountry.AddPropControlNo = "71"
        Ucお問合せ先_メタデータのお問合せ先_パネル1.ucMail.AddPropControlNo = "72"
        Ucお問合せ先_メタデータのお問合せ先_パネル1.ucURL.AddPropControlNo = "73"
        Ucお問合せ先_メタデータのお問合せ先_パネル1.ucURLDescription.AddPropControlNo = "74"
        Ucお問合せ先_メタデータのお問合せ先_パネル1.ucAnnai.AddPropControlNo = "75"
        Ucお問合せ先_メタデータのお問合せ先_パネル1.ucTebiki.AddPropControlNo = "76"

        Ucお問合せ先_メタデータのお問合せ先_パネル1.UcSelect1.AddPropControlNo = "2010"
        Ucお問合せ先_メタデータのお問合せ先_パネル1.UcSelect1.AddPropSelectControls = "61,62,63"
        Ucお問合せ先_メタデータのお問合せ先_パネル1.UcSelect2.AddPropControlNo = "2017"
        ' This list skips 64 (ucYakuwari) and 71 (ucCountry), so those two inputs are outside the
        ' second group.
        Ucお問合せ先_メタデータのお問合せ先_パネル1.UcSelect2.AddPropSelectControls = "65,66,67,68,69,70,72,73,74,75,76"
        createChildControlCommonList()
    End Sub
End Class
