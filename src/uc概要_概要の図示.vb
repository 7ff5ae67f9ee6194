''' <summary>
''' Sets up a ucCommon control for the diagram of the data overview: the constructor builds the
''' designer controls, then stores the title and classification constants in titleValue and
''' BunruiValue, and only after that calls createChildControlCommonList.
''' </summary>
Public Class uc概要_概要の図示
    Inherits ucCommon

    ''' <summary>
    ''' 画面上に表示されるウインドウタイトル
    ''' </summary>
    Public Const CNST_TITLE As String = "概要の図示"


    ''' <summary>この項目の分類名</summary>
    ''' <remarks>(プロジェクト)メタデータ入力システム(データ記述)XMLファイル生成時に大項目のタグとして使用するコードです。</remarks>
    Public Const CNST_BUNRUI As String = "データの概要"

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    Public Sub New()

        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()

        '画面上に表示されるウインドウタイトル設定
        Me.titleValue = CNST_TITLE

        '分類名設定
        Me.BunruiValue = CNST_BUNRUI

        '初期処理
        Call Me.createChildControlCommonList()
    End Sub

End Class
