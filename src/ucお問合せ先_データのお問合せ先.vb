''' <summary>
''' Builds a contact-information control made of five identical contact panels. The constructor
''' first sets the title and help category from the class constants. It then stamps every input
''' control in each panel with a fixed number string and gives each panel's two selector controls a
''' comma-separated list of those numbers. Only after all five panels are numbered does it call
''' createChildControlCommonList. The copy button takes the first panel of another entry registered
''' in formPanels.Panels and copies its values into this control's first panel only.
''' </summary>
Public Class ucお問合せ先_データのお問合せ先

    ''' <summary>コントロールタイトル</summary>
    Public Const CNST_TITLE As String = "データのお問合せ先"
    ''' <summary>タブ選択時にヘルプに表示する文字列</summary>
    Public Const CNST_BUNRUI As String = "お問合せ先"

    ''' <summary>
    ''' InitializeComponent has to run before anything else, because the designer creates the five
    ''' panel fields there; touching a panel property before that call would dereference Nothing.
    ''' </summary>
    Public Sub New()

        ' この呼び出しは、Windows Form デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        titleValue = CNST_TITLE
        BunruiValue = CNST_BUNRUI

        ' Panel 1's sixteen inputs get the strings "77" through "92" in declaration order. Panels
        ' 2 to 5 reuse exactly the same numbers, so a number identifies a field's position within
        ' a panel rather than one unique control across the whole control.
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル1.ucSekinisya.AddPropControlNo = "77"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル1.ucSosikimei.AddPropControlNo = "78"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル1.ucYakuwarimei.AddPropControlNo = "79"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル1.ucYakuwari.AddPropControlNo = "80"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル1.UcTel.AddPropControlNo = "81"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル1.ucFax.AddPropControlNo = "82"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル1.ucAddress.AddPropControlNo = "83"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル1.ucCity.AddPropControlNo = "84"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル1.ucPref.AddPropControlNo = "85"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル1.ucZip.AddPropControlNo = "86"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル1.ucCountry.AddPropControlNo = "87"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル1.ucMail.AddPropControlNo = "88"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル1.ucURL.AddPropControlNo = "89"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル1.ucURLDescription.AddPropControlNo = "90"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル1.ucAnnai.AddPropControlNo = "91"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル1.ucTebiki.AddPropControlNo = "92"

        ' Each selector gets its own number and a list of the field numbers it refers to.
        ' UcSelect1 ("2011") covers 77 to 79. UcSelect2 ("2018") covers 81 to 92 except 87. Number
        ' 80 appears in neither list. The list strings must match numbers assigned above.
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル1.UcSelect1.AddPropControlNo = "2011"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル1.UcSelect1.AddPropSelectControls = "77,78,79"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル1.UcSelect2.AddPropControlNo = "2018"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル1.UcSelect2.AddPropSelectControls = "81,82,83,84,85,86,88,89,90,91,92"

        ' Panel 2 repeats panel 1's assignments line for line. Any change to a number or a
        ' selector list has to be copied into all five blocks, or the panels will be numbered
        ' differently from one another.
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル2.ucSekinisya.AddPropControlNo = "77"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル2.ucSosikimei.AddPropControlNo = "78"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル2.ucYakuwarimei.AddPropControlNo = "79"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル2.ucYakuwari.AddPropControlNo = "80"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル2.UcTel.AddPropControlNo = "81"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル2.ucFax.AddPropControlNo = "82"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル2.ucAddress.AddPropControlNo = "83"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル2.ucCity.AddPropControlNo = "84"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル2.ucPref.AddPropControlNo = "85"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル2.ucZip.AddPropControlNo = "86"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル2.ucCountry.AddPropControlNo = "87"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル2.ucMail.AddPropControlNo = "88"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル2.ucURL.AddPropControlNo = "89"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル2.ucURLDescription.AddPropControlNo = "90"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル2.ucAnnai.AddPropControlNo = "91"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル2.ucTebiki.AddPropControlNo = "92"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル2.UcSelect1.AddPropControlNo = "2011"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル2.UcSelect1.AddPropSelectControls = "77,78,79"

        Me.Ucお問合せ先_メタデータのお問合せ先_パネル2.UcSelect2.AddPropControlNo = "2018"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル2.UcSelect2.AddPropSelectControls = "81,82,83,84,85,86,88,89,90,91,92"

        ' Panel 3 uses the same numbering and the same two selector lists as panels 1 and 2.
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル3.ucSekinisya.AddPropControlNo = "77"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル3.ucSosikimei.AddPropControlNo = "78"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル3.ucYakuwarimei.AddPropControlNo = "79"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル3.ucYakuwari.AddPropControlNo = "80"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル3.UcTel.AddPropControlNo = "81"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル3.ucFax.AddPropControlNo = "82"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル3.ucAddress.AddPropControlNo = "83"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル3.ucCity.AddPropControlNo = "84"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル3.ucPref.AddPropControlNo = "85"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル3.ucZip.AddPropControlNo = "86"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル3.ucCountry.AddPropControlNo = "87"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル3.ucMail.AddPropControlNo = "88"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル3.ucURL.AddPropControlNo = "89"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル3.ucURLDescription.AddPropControlNo = "90"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル3.ucAnnai.AddPropControlNo = "91"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル3.ucTebiki.AddPropControlNo = "92"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル3.UcSelect1.AddPropControlNo = "2011"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル3.UcSelect1.AddPropSelectControls = "77,78,79"

        Me.Ucお問合せ先_メタデータのお問合せ先_パネル3.UcSelect2.AddPropControlNo = "2018"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル3.UcSelect2.AddPropSelectControls = "81,82,83,84,85,86,88,89,90,91,92"

        ' Panel 4 uses the same numbering and the same two selector lists as the earlier panels.
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル4.ucSekinisya.AddPropControlNo = "77"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル4.ucSosikimei.AddPropControlNo = "78"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル4.ucYakuwarimei.AddPropControlNo = "79"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル4.ucYakuwari.AddPropControlNo = "80"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル4.UcTel.AddPropControlNo = "81"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル4.ucFax.AddPropControlNo = "82"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル4.ucAddress.AddPropControlNo = "83"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル4.ucCity.AddPropControlNo = "84"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル4.ucPref.AddPropControlNo = "85"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル4.ucZip.AddPropControlNo = "86"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル4.ucCountry.AddPropControlNo = "87"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル4.ucMail.AddPropControlNo = "88"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル4.ucURL.AddPropControlNo = "89"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル4.ucURLDescription.AddPropControlNo = "90"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル4.ucAnnai.AddPropControlNo = "91"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル4.ucTebiki.AddPropControlNo = "92"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル4.UcSelect1.AddPropControlNo = "2011"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル4.UcSelect1.AddPropSelectControls = "77,78,79"

        Me.Ucお問合せ先_メタデータのお問合せ先_パネル4.UcSelect2.AddPropControlNo = "2018"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル4.UcSelect2.AddPropSelectControls = "81,82,83,84,85,86,88,89,90,91,92"

        ' Panel 5 is the last block. Its values match the other four, so every panel carries an
        ' identical set of numbers when the common list is built.
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル5.ucSekinisya.AddPropControlNo = "77"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル5.ucSosikimei.AddPropControlNo = "78"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル5.ucYakuwarimei.AddPropControlNo = "79"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル5.ucYakuwari.AddPropControlNo = "80"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル5.UcTel.AddPropControlNo = "81"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル5.ucFax.AddPropControlNo = "82"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル5.ucAddress.AddPropControlNo = "83"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル5.ucCity.AddPropControlNo = "84"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル5.ucPref.AddPropControlNo = "85"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル5.ucZip.AddPropControlNo = "86"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル5.ucCountry.AddPropControlNo = "87"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル5.ucMail.AddPropControlNo = "88"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル5.ucURL.AddPropControlNo = "89"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル5.ucURLDescription.AddPropControlNo = "90"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル5.ucAnnai.AddPropControlNo = "91"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル5.ucTebiki.AddPropControlNo = "92"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル5.UcSelect1.AddPropControlNo = "2011"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル5.UcSelect1.AddPropSelectControls = "77,78,79"

        Me.Ucお問合せ先_メタデータのお問合せ先_パネル5.UcSelect2.AddPropControlNo = "2018"
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル5.UcSelect2.AddPropSelectControls = "81,82,83,84,85,86,88,89,90,91,92"

        ' This call comes last so that it runs after every child in all five panels has its number
        ' and selector list. Moving it above the assignments would make it see controls with those
        ' properties not yet set.
        createChildControlCommonList()
    End Sub

    ''' <summary>
    ''' Copies contact values from another registered panel into this control. Only the first panel
    ''' is filled; panels 2 to 5 are left as they are.
    ''' </summary>
    Private Sub btnCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopy.Click
        ' The source is looked up by a fixed key in formPanels.Panels. Its child named
        ' "Ucお問合せ先_メタデータのお問合せ先_パネル1" is cast with DirectCast. That cast throws
        ' InvalidCastException if the child is not a ucPanelCommon, and yields Nothing if
        ' getChildControl returns Nothing.
        Dim メタデータ作成元パネル As ucCommon = formPanels.Panels("お問合せ先_メタデータのお問合せ先")
        Dim コピー元 As ucPanelCommon = DirectCast( _
            メタデータ作成元パネル.getChildControl("Ucお問合せ先_メタデータのお問合せ先_パネル1"), ucPanelCommon)

        ' copyValue is called on this control's own first panel, with the other control's first
        ' panel as the source.
        Me.Ucお問合せ先_メタデータのお問合せ先_パネル1.copyValue(コピー元)
    End Sub
End Class
