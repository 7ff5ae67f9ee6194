''' <summary>
''' Sets the base class's titleValue and BunruiValue from its two constants after
''' InitializeComponent, then calls createChildControlCommonList.
''' </summary>
Public Class ucデータの整備範囲_整備範囲の緯度経度

    Public Sub New()
        MyBase.New()

        ' この呼び出しはデザイナで必要です。
        InitializeComponent()
        MyBase.titleValue = ucデータの整備範囲_整備範囲の緯度経度.CNST_TITLE
        MyBase.BunruiValue = ucデータの整備範囲_整備範囲の緯度経度.CNST_BUNRUI
        MyBase.createChildControlCommonList()

    End Sub

    Public Const CNST_TITLE As String = "整備範囲の緯度経度"
    Public Const CNST_BUNRUI As String = "データの整備範囲"

End Class
