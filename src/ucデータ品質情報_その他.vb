''' <summary>
''' A selection panel whose seven checkboxes choose which data-quality input panels are added. A
''' user change to any box first forces the level box on when another box is checked, then copies
''' every box state into the keyed AddingPanelList entries and raises the panel refresh.
''' CheckChildControlEnabeld rebuilds the boxes from the panels already in inputedPanelList, matched
''' by page type. The _changing flag is shared so that the handler ignores checkbox changes made by
''' changingCheck itself.
''' </summary>
Public Class ucデータ品質情報_その他
    Inherits ucCommonSelectPanel

#Region "コンストラクタ"

    Public Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        titleValue = CNST_TITLE
        BunruiValue = CNST_BUNRUI
    End Sub

#End Region

#Region "定数の定義"

    Public Const CNST_TITLE As String = "項目の選択"
    Public Const CNST_BUNRUI As String = "データの品質情報"

#End Region

#Region "イベントハンドラ"

    ''' <summary>
    ''' チェックボックスのチェックが変わったときに発生するイベントです。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub CheckBoxCheck(ByVal sender As Object, ByVal e As EventArgs) _
        Handles chkTekiyoHani.CheckedChanged, chkKijyutu.CheckedChanged, chkTime.CheckedChanged, chkSuichoku.CheckedChanged, chkHoukoku.CheckedChanged, chkKeifu.CheckedChanged, chkLevel.CheckedChanged

        ' _changing is true only while changingCheck assigns chkLevel, so the nested
        ' CheckedChanged raised by that assignment is skipped and the outer call syncs the list
        ' once.
        If _changing = False Then
            changingCheck()
            RaiseAddingPanelEvent()
        End If

    End Sub

#End Region

    Dim _changing As Boolean = False

    ''' <summary>
    ''' Clears all seven boxes, then checks the box whose page type matches each entry in
    ''' inputedPanelList; for example, a list holding only a 系譜 page leaves only chkKeifu checked.
    ''' </summary>
    Public Overrides Sub CheckChildControlEnabeld()
        MyBase.CheckChildControlEnabeld()

        chkTekiyoHani.Checked = False
        chkKijyutu.Checked = False
        chkTime.Checked = False
        chkSuichoku.Checked = False
        chkHoukoku.Checked = False
        chkKeifu.Checked = False
        chkLevel.Checked = False

        For Each tmp As AddingPanel In inputedPanelList
            If TypeOf tmp.page Is ucデータ品質情報_レベル Then
                chkLevel.Checked = True
            ElseIf TypeOf tmp.page Is ucデータ品質情報_整備範囲の緯度経度 Then
                chkTekiyoHani.Checked = True
            ElseIf TypeOf tmp.page Is ucデータ品質情報_記述 Then
                chkKijyutu.Checked = True
            ElseIf TypeOf tmp.page Is ucデータ品質情報_時間要素 Then
                chkTime.Checked = True
            ElseIf TypeOf tmp.page Is ucデータ品質情報_垂直要素 Then
                chkSuichoku.Checked = True
            ElseIf TypeOf tmp.page Is ucデータ品質情報_報告 Then
                chkHoukoku.Checked = True
            ElseIf TypeOf tmp.page Is ucデータ品質情報_系譜 Then
                chkKeifu.Checked = True
            End If
        Next
    End Sub

    ''' <summary>
    ''' AddingPanelListのisAddingプロパティにチェック状態に応じた値を設定する。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub RaiseAddingPanelEvent()
        ' The checkbox pairs tie the 整備範囲の緯度経度 page to the key 適用範囲 and the 記述 page to 適用範囲に関する情報.
        AddingPanelList.Item("レベル").isAdding = chkLevel.Checked
        AddingPanelList.Item("適用範囲").isAdding = chkTekiyoHani.Checked
        AddingPanelList.Item("適用範囲に関する情報").isAdding = chkKijyutu.Checked
        AddingPanelList.Item("時間要素").isAdding = chkTime.Checked
        AddingPanelList.Item("垂直要素").isAdding = chkSuichoku.Checked
        AddingPanelList.Item("報告").isAdding = chkHoukoku.Checked
        AddingPanelList.Item("系譜").isAdding = chkKeifu.Checked

        '入力パネルリストを更新するイベントを発生
        RaiseAddingPanels()
    End Sub

    Private Sub changingCheck()
        _changing = True
        ' The level box is only ever turned on here, never off: checking chkTime also checks
        ' chkLevel, but unchecking every other box leaves chkLevel as it was.
        If (chkTekiyoHani.Checked = True Or _
            chkKijyutu.Checked = True Or _
            chkTime.Checked = True Or _
            chkSuichoku.Checked = True Or _
            chkHoukoku.Checked = True Or _
            chkKeifu.Checked = True) Then
            chkLevel.Checked = True
        End If
        _changing = False
    End Sub

End Class
