''' <summary>
''' Derives from ucCommon; the constructor builds the designer components, then fills the title and
''' category from the two constants.
''' </summary>
Public Class uc概要_記述的キーワード
    Inherits ucCommon

    Public Const CNST_TITLE As String = "記述的キーワード"
    Public Const CNST_BUNRUI As String = "データの概要"


    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    Public Sub New()
        '' この呼び出しはデザイナーで必要です。
        InitializeComponent()
        '' InitializeComponent() 呼び出しの後で初期化を追加します。
        titleValue = uc概要_記述的キーワード.CNST_TITLE
        BunruiValue = uc概要_記述的キーワード.CNST_BUNRUI
        ' Called last, after both values are assigned.
        createChildControlCommonList()
    End Sub

End Class
