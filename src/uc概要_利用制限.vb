''' <summary>
''' Gives the control a fixed title and category string at construction, then builds its common
''' child control list once both are set.
''' </summary>
Public Class uc概要_利用制限

    Public Const CNST_TITLE As String = "利用制限"
    Public Const CNST_BUNRUI As String = "データの概要" '大分類文字列

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()

        InitializeComponent()

        'デザイナのInitializeComponentの呼び出しの後で初期化処理を追加します。

        'タイトル文字列設定（変更不可）
        Me.titleValue = CNST_TITLE
        '属性セットを保持する配列を作成
        Me.BunruiValue = CNST_BUNRUI
        ' Runs last in the constructor, after InitializeComponent and both string assignments.
        createChildControlCommonList()
    End Sub

End Class
