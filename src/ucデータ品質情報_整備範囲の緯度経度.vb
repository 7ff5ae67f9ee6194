''' <summary>
''' Sets up the 適用範囲 screen of the データの品質情報 category. The constructor gives each child control of
''' the embedded panel a control number from 105 to 133, with no gaps. It also gives each selector a
''' comma-separated list of the numbers it controls. Only after that does it build the common
''' child-control list. The copy button takes the panel of the same name from the form panel keyed
''' "データの整備範囲_整備範囲の緯度経度" in the inherited formPanels and copies its values onto this panel.
''' </summary>
Public Class ucデータ品質情報_整備範囲の緯度経度
    Inherits ucCommon
    Public Const CNST_TITLE As String = "適用範囲"
    Public Const CNST_BUNRUI As String = "データの品質情報"
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        Me.titleValue = CNST_TITLE
        Me.BunruiValue = CNST_BUNRUI

        ' The polygon control takes 105, the first number of the run.
        Me.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.UcPolygon.AddPropControlNo = "105"

        Me.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.ucTitle1.AddPropControlNo = "106"
        Me.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.ucDate1.AddPropControlNo = "107"
        Me.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.ucDateType1.AddPropControlNo = "108"
        Me.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.UcZahyokei1.AddPropControlNo = "109"
        Me.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.ucHaninai1.AddPropControlNo = "110"

        ' This selector lists 106 to 108, the first title, date and date-type controls. The
        ' coordinate-system and range controls 109 and 110 are left out of its list.
        Me.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.UcSelectHorei3.AddPropSelectControls = "106,107,108"
        Me.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.ucWest.AddPropControlNo = "111"
        Me.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.ucEast.AddPropControlNo = "112"
        Me.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.ucSouth.AddPropControlNo = "113"
        Me.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.ucNorth.AddPropControlNo = "114"

        Me.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.ucTitle2.AddPropControlNo = "115"
        Me.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.ucDate2.AddPropControlNo = "116"
        Me.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.ucDateType2.AddPropControlNo = "117"
        Me.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.UcZahyokei2.AddPropControlNo = "118"
        Me.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.ucHaninai2.AddPropControlNo = "119"

        ' The two coordinate selectors list their four bounds in the order they were numbered:
        ' west, east, south, north (111 to 114) and X min, X max, Y min, Y max (120 to 123).
        Me.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.ucSelectZahyo.AddPropSelectControls = "111,112,113,114"
        Me.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.UcSelectHorei1.AddPropSelectControls = "115,116,117"

        Me.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.ucXMin.AddPropControlNo = "120"
        Me.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.ucXMax.AddPropControlNo = "121"
        Me.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.ucYMin.AddPropControlNo = "122"
        Me.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.ucYMax.AddPropControlNo = "123"

        Me.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.ucTitle3.AddPropControlNo = "124"
        Me.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.ucDate3.AddPropControlNo = "125"
        Me.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.ucDateType3.AddPropControlNo = "126"
        Me.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.UcZahyokei3.AddPropControlNo = "127"
        Me.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.ucHaninai3.AddPropControlNo = "128"
        Me.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.UcSelectZahyo2.AddPropSelectControls = "120,121,122,123"
        Me.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.UcSelectHorei2.AddPropSelectControls = "124,125,126"
        Me.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.UcTitle4.AddPropControlNo = "129"
        Me.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.UcDate4.AddPropControlNo = "130"
        Me.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.ucDateType4.AddPropControlNo = "131"
        ' The place-name selector covers title, date and date type 129 to 131. City 132 and range
        ' 133 stay outside every selector list.
        Me.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.UcChiriMeiSelect.AddPropSelectControls = "129,130,131"

        Me.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.UcCity1.AddPropControlNo = "132"
        Me.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.ucHaninai4.AddPropControlNo = "133"

        ' Runs last, after every number and selector list above is already set on the children.
        Me.createChildControlCommonList()


    End Sub

    Private Sub btnCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopy.Click
        ' The source panel is found by form-panel key plus child name, and copyValue then writes
        ' its values onto this screen's own panel.
        Dim srcPanel As ucPanelCommon = MyBase.formPanels.Panels("データの整備範囲_整備範囲の緯度経度").getChildControl("Ucデータの整備範囲_整備範囲の緯度経度_パネル1")
        Ucデータの整備範囲_整備範囲の緯度経度_パネル1.copyValue(srcPanel)

    End Sub

    Private Sub Ucデータの整備範囲_整備範囲の緯度経度_パネル1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ucデータの整備範囲_整備範囲の緯度経度_パネル1.Load

    End Sub
End Class
