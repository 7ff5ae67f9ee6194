''' <summary>
''' Constructor stores its title and category constants in inherited fields, numbers the panel's
''' start, end and select controls, then calls createChildControlCommonList.
''' </summary>
Public Class ucデータの整備範囲_時間要素
    Inherits MetadataEditor.ucCommon

    Public Const CNST_TITLE = "時間要素"
    Public Const CNST_BUNRUI = "データの整備範囲"

    Public Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        titleValue = CNST_TITLE
        bunruiValue = CNST_BUNRUI

        'UserControl において InitializeComponent() 呼び出しの後で初期化を追加します。
        'コントロール番号初期変換
        ucデータの整備範囲_時間要素_パネル1.ucStart.addPropControlNo = "51"
        ucデータの整備範囲_時間要素_パネル1.ucEnd.addPropControlNo = "52"
        ucデータの整備範囲_時間要素_パネル1.UcSelect1.addPropControlNo = "2009"

        ' Lists 51 and 52, the numbers just given to the start and end controls.
        ucデータの整備範囲_時間要素_パネル1.UcSelect1.addPropSelectControls = "51,52"

        createChildControlCommonList()

    End Sub

End Class
