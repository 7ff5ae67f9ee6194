''' <summary>
''' Switches among four stacked input panels, one per tool strip button, so that exactly one button
''' is checked and only its panel is visible. The Load handler docks every panel to fill the same
''' area and checks tsb緯度経度; that raises CheckedChanged, and the handler then shows pnl緯度経度. Focus
''' on any of the four coordinate boxes opens frmDoFunByoInput with all four boxes. setValidateGroup
''' registers one validate group per panel in validateGroupList and wires each group's EntryChange
''' to OnEntryChange.
''' </summary>
Public Class ucデータの整備範囲_整備範囲の緯度経度_パネル
    Inherits ucPanelCommon

    ''' <summary>
    ''' Acts as a reentrancy guard: while it holds a button, the CheckedChanged events raised by
    ''' this handler's own CheckState changes are ignored.
    ''' </summary>
    Private _clickedButton As System.Windows.Forms.ToolStripButton

    ''' <summary>
    ''' 複数のToolStripButtonを同時にチェックできない方式
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベント</param>
    Private Sub ToolStripButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsb緯度経度.CheckedChanged, tsb平面直角.CheckedChanged, tsb市町村.CheckedChanged, tsb境界ポリゴン.CheckedChanged

        If _clickedButton Is Nothing Then

            _clickedButton = DirectCast(sender, ToolStripButton)

            ' Unchecks every button, including the sender; the nested events this raises return
            ' early because _clickedButton is set.
            For Each item As ToolStripItem In ToolStrip1.Items
                If TypeOf item Is ToolStripButton Then
                    DirectCast(item, ToolStripButton).CheckState = CheckState.Unchecked

                End If

            Next

            ' Re-checks the sender, so it ends up checked even when its event came from being
            ' unchecked.
            _clickedButton.CheckState = CheckState.Checked

            If _clickedButton Is tsb緯度経度 Then
                pnl緯度経度.Visible = True
                pnl平面直角.Visible = False
                pnl市町村.Visible = False
                pnl境界ポリゴン.Visible = False

            ElseIf _clickedButton Is tsb平面直角 Then
                pnl緯度経度.Visible = False
                pnl平面直角.Visible = True
                pnl市町村.Visible = False
                pnl境界ポリゴン.Visible = False

            ElseIf _clickedButton Is tsb市町村 Then
                pnl緯度経度.Visible = False
                pnl平面直角.Visible = False
                pnl市町村.Visible = True
                pnl境界ポリゴン.Visible = False

            ElseIf _clickedButton Is tsb境界ポリゴン Then
                pnl緯度経度.Visible = False
                pnl平面直角.Visible = False
                pnl市町村.Visible = False
                pnl境界ポリゴン.Visible = True

            End If

            ' Clearing the guard lets the next user click be handled.
            _clickedButton = Nothing

        End If

    End Sub

    Private Sub ucデータの整備範囲_整備範囲の緯度経度_パネル_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Because all four panels fill the same space, only their Visible flags decide which one
        ' is seen.
        pnl緯度経度.Dock = DockStyle.Fill
        pnl平面直角.Dock = DockStyle.Fill
        pnl市町村.Dock = DockStyle.Fill
        pnl境界ポリゴン.Dock = DockStyle.Fill
        tsb緯度経度.CheckState = CheckState.Checked
    End Sub

    '緯度経度を度分秒形式で入力する
    Private Sub DoFunByoInput(ByVal sender As Object, ByVal e As System.EventArgs) Handles ucWest.GotFocusTextBox, ucEast.GotFocusTextBox, ucNorth.GotFocusTextBox, ucSouth.GotFocusTextBox
        ' The same call runs whichever box took focus, always with all four boxes.
        frmDoFunByoInput.Input(Me, ucEast, ucWest, ucNorth, ucSouth)
    End Sub

    Private Sub btnLink_Click(sender As Object, e As EventArgs) Handles btnLink.Click
        System.Diagnostics.Process.Start(CNST_LINK_URL)
    End Sub

    Private Sub btnLink2_Click(sender As Object, e As EventArgs) Handles btnLink2.Click
        ' Opens the same URL as btnLink.
        System.Diagnostics.Process.Start(CNST_LINK_URL)
    End Sub

    ''' <summary>
    ''' Called to build one validate group per panel, in this fixed order.
    ''' </summary>
    Public Overrides Sub setValidateGroup()
        setPanelValidateGroup(pnl緯度経度)
        setPanelValidateGroup(pnl平面直角)
        setPanelValidateGroup(pnl市町村)
        setPanelValidateGroup(pnl境界ポリゴン)
    End Sub

    Private Sub setPanelValidateGroup(ByRef targetPanel As System.Windows.Forms.Panel)
        Dim panelValidateGroup As validateGroup = getValidateGroup(targetPanel.Controls)
        ' Turns off isForceValidate on each panel's group.
        panelValidateGroup.isForceValidate = False
        If Not panelValidateGroup Is Nothing Then
            AddHandler panelValidateGroup.EntryChange, AddressOf OnEntryChange
        End If

        validateGroupList.Add(panelValidateGroup)
    End Sub

End Class
