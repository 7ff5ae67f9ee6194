''' <summary>
''' Panel for the offline distribution entry in the data distribution category; the constructor sets
''' its title and category, then builds the common child control list.
''' </summary>
Public Class uc配布情報_オフライン配布
    Inherits ucCommon
    ''' <summary>
    ''' パネルのタイトル(複数あり)
    ''' </summary>
    Public Const CNST_TITLE As String = "オフライン配布"

    ''' <summary>
    ''' パネルの分類
    ''' </summary>
    Public Const CNST_BUNRUI As String = "データの配布情報"

    ''' <summary>
    ''' コンストラクター
    ''' </summary>
    Public Sub New()

        InitializeComponent()

        Me.titleValue = CNST_TITLE
        Me.BunruiValue = CNST_BUNRUI
        Me.createChildControlCommonList()

    End Sub

End Class
