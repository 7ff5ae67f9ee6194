''' <summary>
''' Constructor stores its title and category constants in inherited fields, then calls
''' createChildControlCommonList, numbering no child controls.
''' </summary>
Public Class ucデータの整備範囲_記述
    Inherits MetadataEditor.ucCommon

    Public Const CNST_TITLE = "整備範囲に関する情報"
    Public Const CNST_BUNRUI = "データの整備範囲"

    Public Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        titleValue = CNST_TITLE
        bunruiValue = CNST_BUNRUI

        'UserControl において InitializeComponent() 呼び出しの後で初期化を追加します。

        createChildControlCommonList()

    End Sub
End Class
