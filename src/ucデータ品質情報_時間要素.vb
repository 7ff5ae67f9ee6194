''' <summary>
''' Sets up the 時間要素 screen of the データの品質情報 category. Start and end get numbers 135 and 136, and a
''' selector that lists them gets 2017. The copy button pulls values from the matching time-element
''' panel.
''' </summary>
Public Class ucデータ品質情報_時間要素
    Inherits ucCommon
    Public Const CNST_TITLE As String = "時間要素"
    Public Const CNST_BUNRUI As String = "データの品質情報"

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        Me.titleValue = CNST_TITLE
        Me.BunruiValue = CNST_BUNRUI

        Me.Ucデータの整備範囲_時間要素_パネル1.ucStart.AddPropControlNo = "135"
        Me.Ucデータの整備範囲_時間要素_パネル1.ucEnd.AddPropControlNo = "136"
        ' The selector holds its own number, 2017, apart from the 135 and 136 it selects.
        Me.Ucデータの整備範囲_時間要素_パネル1.UcSelect1.AddPropControlNo = "2017"
        Me.Ucデータの整備範囲_時間要素_パネル1.UcSelect1.AddPropSelectControls = "135,136"
        Me.createChildControlCommonList()


    End Sub

    Private Sub btnCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopy.Click
        Dim srcPanel As ucPanelCommon = MyBase.formPanels.Panels("データの整備範囲_時間要素").getChildControl("Ucデータの整備範囲_時間要素_パネル1")
        Ucデータの整備範囲_時間要素_パネル1.copyValue(srcPanel)

    End Sub
End Class
