''' <summary>
''' One tab's fields; the parent sets AddPropXMLGroupNo to the tab number.
''' </summary>
Public Class uc配布情報_書式_パネル
    Inherits ucPanelCommon

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()

        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub
End Class
