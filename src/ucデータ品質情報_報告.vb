''' <summary>
''' A ucCommon-based control that assigns its title and category from the two constants before
''' building the common child controls.
''' </summary>
Public Class ucデータ品質情報_報告
    Inherits ucCommon

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        titleValue = CNST_TITLE
        BunruiValue = CNST_BUNRUI
        createChildControlCommonList()
    End Sub
    Public Const CNST_TITLE As String = "報告"
    Public Const CNST_BUNRUI As String = "データの品質情報"
End Class
