''' <summary>
''' Constructs a control that stores fixed title and category strings, then builds its common
''' child-control list.
''' </summary>
Public Class uc配布情報_オンライン配布

    Public Const CNST_TITLE As String = "オンライン配布"
    Public Const CNST_BUNRUI As String = "データの配布情報"

    Public Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        Me.titleValue = CNST_TITLE
        Me.BunruiValue = CNST_BUNRUI
        Me.createChildControlCommonList()

    End Sub

End Class
