''' <summary>
''' A selection panel whose three check boxes decide which extra input panels are added:
''' description, time element and vertical element. CheckChildControlEnabeld rebuilds the box states
''' from inputedPanelList. Any box change runs RaiseAddingPanelEvent, which copies all three states
''' into AddingPanelList and then notifies through RaiseAddingPanels.
''' </summary>
Public Class ucデータの整備範囲_その他
    Inherits ucCommonSelectPanel

    Public Const CNST_TITLE As String = "その他の項目の選択"
    Public Const CNST_BUNRUI As String = "データの整備範囲"


    Public Sub New()

        ' この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Me.titleValue = CNST_TITLE
        Me.BunruiValue = CNST_BUNRUI

    End Sub
    Public Overrides Sub CheckChildControlEnabeld()
        MyBase.CheckChildControlEnabeld()

        ' Clearing first means a box stays checked only if the loop finds a matching panel, and
        ' each change of Checked raises CheckedChanged, so this sync can itself run
        ' RaiseAddingPanelEvent.
        chkMokuteki.Checked = False
        chkTime.Checked = False
        chkSuichoku.Checked = False
        Dim inputedPanel As AddingPanel

        For Each inputedPanel In inputedPanelList
            If TypeOf inputedPanel.page Is ucデータの整備範囲_記述 Then
                chkMokuteki.Checked = True
            ElseIf TypeOf inputedPanel.page Is ucデータの整備範囲_時間要素 Then
                chkTime.Checked = True
            ElseIf TypeOf inputedPanel.page Is ucデータの整備範囲_垂直要素 Then
                chkSuichoku.Checked = True
            End If
        Next

    End Sub

    Private Sub CheckBoxCheck(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSuichoku.CheckedChanged, chkTime.CheckedChanged, chkMokuteki.CheckedChanged
        RaiseAddingPanelEvent()
    End Sub

    '---------------------------------------------------------------------------------------
    ' Method   : RaiseAddingPanelEvent
    ' DateTime : 2009/12/07 14:13
    ' Purpose  : 追加入力パネル追加イベント発生
    '---------------------------------------------------------------------------------------
    '
    Private Sub RaiseAddingPanelEvent()
        ' All three flags are written before notifying, so RaiseAddingPanels sees every box's
        ' current state.
        AddingPanelList("整備範囲に関する情報").isAdding = chkMokuteki.Checked
        AddingPanelList("時間要素").isAdding = chkTime.Checked
        AddingPanelList("垂直要素").isAdding = chkSuichoku.Checked
        '------------------------------------------------------------
        ' 追加パネル通知
        '------------------------------------------------------------
        RaiseAddingPanels()
    End Sub

End Class
