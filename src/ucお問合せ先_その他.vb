''' <summary>
''' A yes/no radio choice decides whether the "データのお問合せ先" panel is added. Each radio change sets
''' that entry's isAdding flag and calls RaiseAddingPanels. On refresh it defaults to No, then
''' switches to Yes when an already entered panel holds that page type.
''' </summary>
Public Class ucお問合せ先_その他

    Public Shadows Const CNST_TITLE As String = "入力有無の選択"
    Public Shadows Const CNST_BUNRUI As String = "お問合せ先"


    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        titleValue = CNST_TITLE
        BunruiValue = CNST_BUNRUI

    End Sub

    Public Overrides Sub CheckChildControlEnabeld()
        MyBase.CheckChildControlEnabeld()

        ' Reset to No first, so Yes is chosen only when the loop finds a matching panel.
        rbNo.Checked = True

        If Me.inputedPanelList.Count = 0 Then
            '何もしない。
        Else

            For Each old As AddingPanel In Me.inputedPanelList
                If TypeOf (old.page) Is ucお問合せ先_データのお問合せ先 Then
                    rbYes.Checked = True
                End If
            Next

        End If


    End Sub

    Private Sub rbYes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbYes.CheckedChanged

        ' If the key is not registered, the change is ignored and no panels are raised.
        If AddingPanelList.ContainsKey("データのお問合せ先") = True Then
            AddingPanelList("データのお問合せ先").isAdding = True
            Me.RaiseAddingPanels()
        End If

    End Sub

    Private Sub rbNo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbNo.CheckedChanged

        If AddingPanelList.ContainsKey("データのお問合せ先") = True Then
            AddingPanelList("データのお問合せ先").isAdding = False
            Me.RaiseAddingPanels()
        End If

    End Sub
End Class
