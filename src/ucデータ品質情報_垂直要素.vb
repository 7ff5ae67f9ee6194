''' <summary>
''' Sets up the data quality vertical-element panel. The constructor sets its title and category,
''' numbers the embedded panel's child controls, groups three of them and then builds the common
''' child list. The copy button fills the embedded panel from the same-named panel held under the
''' "データの整備範囲_垂直要素" entry of formPanels.
''' </summary>
Public Class ucデータ品質情報_垂直要素
    Inherits MetadataEditor.ucCommon

    Public Const CNST_TITLE As String = "垂直要素"
    Public Const CNST_BUNRUI As String = "データの品質情報"

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
 
        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Me.titleValue = CNST_TITLE
        Me.BunruiValue = CNST_BUNRUI

        ' Each child control of the embedded panel gets a consecutive number string, 137 through
        ' 144, through AddPropControlNo.
        Me.Ucデータの整備範囲_垂直要素_パネル1.ucSaitei.AddPropControlNo = "137"
        Me.Ucデータの整備範囲_垂直要素_パネル1.ucSaiko.AddPropControlNo = "138"
        Me.Ucデータの整備範囲_垂直要素_パネル1.ucKeisokuTani.AddPropControlNo = "139"
        Me.Ucデータの整備範囲_垂直要素_パネル1.ucTanisyurui.AddPropControlNo = "140"
        Me.Ucデータの整備範囲_垂直要素_パネル1.ucTitle.AddPropControlNo = "141"
        Me.Ucデータの整備範囲_垂直要素_パネル1.UcDate1.AddPropControlNo = "142"
        Me.Ucデータの整備範囲_垂直要素_パネル1.ucDateType.AddPropControlNo = "143"
        Me.Ucデータの整備範囲_垂直要素_パネル1.ucTakasa.AddPropControlNo = "144"

        ' The list 141,142,143 matches the numbers given above to ucTitle, UcDate1 and ucDateType,
        ' so it names those three controls.
        Me.Ucデータの整備範囲_垂直要素_パネル1.UcSelect1.AddPropSelectControls = "141,142,143"

        Me.createChildControlCommonList()

    End Sub

    Private Sub btnCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopy.Click

        Dim copyPanel As ucPanelCommon
        ' The source panel is looked up by the same control name, so both panels must keep that
        ' name for the copy to find it.
        With formPanels.Panels("データの整備範囲_垂直要素")
            copyPanel = .getChildControl("Ucデータの整備範囲_垂直要素_パネル1")
        End With
        Me.Ucデータの整備範囲_垂直要素_パネル1.copyValue(copyPanel)
    End Sub

End Class
