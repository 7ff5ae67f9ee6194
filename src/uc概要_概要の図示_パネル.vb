''' <summary>
''' Panel control whose constructor only runs the designer-generated InitializeComponent.
''' </summary>
Public Class uc概要_概要の図示_パネル

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

End Class
