''' <summary>
''' Vertical-element panel that sets its title and category after designer setup, then calls
''' createChildControlCommonList.
''' </summary>
Public Class ucデータの整備範囲_垂直要素

    Public Const CNST_TITLE As String = "垂直要素"
    Public Const CNST_BUNRUI As String = "データの整備範囲"

    Public Sub New()

        ' この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Me.titleValue = CNST_TITLE
        Me.BunruiValue = CNST_BUNRUI

        createChildControlCommonList()

    End Sub
End Class
