''' <summary>
''' Sets this data quality panel's title and category from its constants, then calls
''' createChildControlCommonList once both are assigned.
''' </summary>
Public Class ucデータ品質情報_レベル
    Inherits MetadataEditor.ucCommon

    Public Const CNST_TITLE As String = "レベル"
    Public Const CNST_BUNRUI As String = "データの品質情報"

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Me.titleValue = CNST_TITLE
        Me.BunruiValue = CNST_BUNRUI

        Me.createChildControlCommonList()

    End Sub

End Class
