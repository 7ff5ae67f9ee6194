''' <summary>
''' Lets the user choose which of five further summary-data pages to add, with one checkbox per
''' page. CheckChildControlEnabeld sets the checkboxes from the pages already entered. Any checkbox
''' change writes all five states into AddingPanelList and then calls RaiseAddingPanels.
''' </summary>
Public Class uc概要_その他
    Inherits ucCommonSelectPanel

    Public Const CNST_TITLE As String = "その他の項目の選択"
    Public Const CNST_BUNRUI As String = "データの概要"

    Public Sub New()

        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        titleValue = CNST_TITLE
        BunruiValue = CNST_BUNRUI
    End Sub

    ''' <summary>
    '''  子パネルがチェックされているかをチェックする
    ''' </summary>
    Public Overrides Sub CheckChildControlEnabeld()
        MyBase.CheckChildControlEnabeld()

        ' Clearing all five first means any page missing from inputedPanelList ends up unchecked,
        ' and in WinForms each change made here also fires CheckBoxCheck.
        chkMokuteki.Checked = False
        chkGaiyo.Checked = False
        chkKijyutu.Checked = False
        chkRiyo.Checked = False
        chkKuukann.Checked = False

        Dim panel As AddingPanel
        ' Matching is by page type, so several entries of one type just leave its box checked.
        For Each panel In inputedPanelList
            If TypeOf panel.page Is uc概要_目的と状態 Then
                chkMokuteki.Checked = True
            ElseIf TypeOf panel.page Is uc概要_概要の図示 Then
                chkGaiyo.Checked = True
            ElseIf TypeOf panel.page Is uc概要_記述的キーワード Then
                chkKijyutu.Checked = True
            ElseIf TypeOf panel.page Is uc概要_利用制限 Then
                chkRiyo.Checked = True
            ElseIf TypeOf panel.page Is uc概要_空間解像度 Then
                chkKuukann.Checked = True
            End If
        Next

    End Sub

    Private Sub CheckBoxCheck(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkMokuteki.CheckedChanged, chkGaiyo.CheckedChanged, chkKijyutu.CheckedChanged, chkRiyo.CheckedChanged, chkKuukann.CheckedChanged
        RaiseAddingPanelEvent()
    End Sub

    Private Sub RaiseAddingPanelEvent()
        ' Every state is rewritten on each change, not only the changed box, so the keyed entries
        ' always mirror the checkboxes.
        AddingPanelList("目的と状態").isAdding = chkMokuteki.Checked
        AddingPanelList("概要の図示").isAdding = chkGaiyo.Checked
        AddingPanelList("記述的キーワード").isAdding = chkKijyutu.Checked
        AddingPanelList("利用制限").isAdding = chkRiyo.Checked
        AddingPanelList("空間解像度").isAdding = chkKuukann.Checked
        RaiseAddingPanels()
    End Sub

End Class
