''' <summary>
''' Sets the inherited title and category values from this class's constants, then calls
''' createChildControlCommonList after the designer controls are initialized.
''' </summary>
Public Class uc配布情報_書式
    Inherits ucCommon
    Public Const CNST_TITLE As String = "書式"
    Public Const CNST_BUNRUI As String = "データの配布情報"
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化タスクを追加します。

        titleValue = CNST_TITLE
        BunruiValue = CNST_BUNRUI

        createChildControlCommonList()
    End Sub
End Class
