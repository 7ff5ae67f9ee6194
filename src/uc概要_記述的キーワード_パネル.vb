''' <summary>
''' A designer-backed control whose constructor only builds its layout through InitializeComponent.
''' </summary>
Public Class uc概要_記述的キーワード_パネル

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        '' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

End Class
