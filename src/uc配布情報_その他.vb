''' <summary>
''' Selection panel for the data distribution category whose three checkboxes decide which child
''' panels (format, online distribution, offline distribution) are added. A checkbox change first
''' turns format on when either distribution box is on, then writes every box state into
''' AddingPanelList and calls RaiseAddingPanels. On initial display the boxes are cleared and
''' re-ticked from the page types in inputedPanelList. The _changing flag stops the handler from
''' re-running while changingCheck sets the format box.
''' </summary>
Public Class uc配布情報_その他
    Inherits ucCommonSelectPanel
    Public Const CNST_TITLE As String = "項目の選択"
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
    ''' <summary>
    ''' チェックボックスにチェックされたときに、項目の追加・削除の必要を判別するイベント
    ''' </summary>
    Private Sub CheckBoxCheck(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
chkSyosiki.CheckedChanged, chkOffLine.CheckedChanged, chkOnline.CheckedChanged

        ' Returns when the event comes from changingCheck setting the format box, so the outer
        ' call publishes the final states only once.
        If _changing Then Exit Sub

        ''// 「オンライン配布」「オフライン配布」に連動して「書式」を変更する処理
        Call changingCheck()

        ''// 「書式」パネルの追加・削除をコントロールに伝える
        Call RaiseAddingPanelEvent()

    End Sub
    ''' <summary>
    ''' 初期表示時に、既に入力されていたら、チェックを入れるイベント
    ''' </summary>
    Public Overrides Sub CheckChildControlEnabeld()
        MyBase.CheckChildControlEnabeld()
        ''// 初期化
        chkOnline.Checked = False
        chkOffLine.Checked = False
        chkSyosiki.Checked = False

        For Each panel As AddingPanel In inputedPanelList
            If TypeOf panel.page Is uc配布情報_書式 Then
                chkSyosiki.Checked = True
            ElseIf TypeOf panel.page Is uc配布情報_オンライン配布 Then
                chkOnline.Checked = True
            ElseIf TypeOf panel.page Is uc配布情報_オフライン配布 Then
                chkOffLine.Checked = True
            End If
        Next

    End Sub
    ''' <summary>
    ''' 「書式」のための、追加・削除をコントロールに伝えるメソッド
    ''' </summary>
    Private Sub RaiseAddingPanelEvent()

        Me.AddingPanelList("書式").isAdding = chkSyosiki.Checked
        Me.AddingPanelList("オンライン配布").isAdding = chkOnline.Checked
        Me.AddingPanelList("オフライン配布").isAdding = chkOffLine.Checked

        ''// 子供に伝える
        RaiseAddingPanels()
    End Sub
    ''' <summary>
    ''' チェックボックスにチェックされたときに、３種類（「書式」「オフライン配布」「オンライン配布」）の子パネルの連動制御を行う。
    ''' </summary>
    Dim _changing As Boolean = False
    Private Sub changingCheck()
        _changing = True
        ' Example: ticking online while format is off turns format on; unticking a distribution
        ' box never turns format off.
        If chkOnline.Checked = True Or chkOffLine.Checked Then
            chkSyosiki.Checked = True
        End If

        _changing = False
    End Sub
End Class
