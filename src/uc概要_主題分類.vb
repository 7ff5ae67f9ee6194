''' <summary>
''' Subject-classification input page under the summary-data category, whose Load handler adds the
''' classification control's initial value to that control's fixed-value list.
''' </summary>
Public Class uc概要_主題分類
    Inherits ucCommon

    Public Const CNST_TITLE As String = "主題分類"
    Public Const CNST_BUNRUI As String = "データの概要"

    Public Sub New()

        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        titleValue = CNST_TITLE
        BunruiValue = CNST_BUNRUI
        Me.createChildControlCommonList()
    End Sub

    Private Sub uc概要_主題分類_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' 固定入力欄に、データ分類の初期値を入力
        UcClbDataBunrui.AddPropFixValueList.Add(UcClbDataBunrui.AddPropInitializeValue)
    End Sub

End Class
