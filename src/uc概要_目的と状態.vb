''' <summary>
''' Sets this panel's title and category from its constants after designer setup, then builds the
''' common child-control list.
''' </summary>
Public Class uc概要_目的と状態
    Public Const CNST_TITLE As String = "目的と状態"
    Public Const CNST_BUNRUI As String = "データの概要"

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

        TitleValue = uc概要_目的と状態.CNST_TITLE
        BunruiValue = uc概要_目的と状態.CNST_BUNRUI
        Call createChildControlCommonList()

    End Sub
End Class
