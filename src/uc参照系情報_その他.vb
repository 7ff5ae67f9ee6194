''' <summary>
''' Selection panel with Yes/No radio buttons that decide whether a 参照系情報 panel is added. The base
''' class supplies the panel list and the refresh call that both handlers use.
''' </summary>
Public Class uc参照系情報_その他
    Inherits ucCommonSelectPanel


    Public Const CNST_TITLE As String = "入力有無の選択"
    Public Const CNST_BUNRUI As String = "データの座標参照系"

    Public Sub New()

        ' この呼び出しはデザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        titleValue = CNST_TITLE
        BunruiValue = CNST_BUNRUI

    End Sub

    Public Overrides Sub CheckChildControlEnabeld()
        MyBase.CheckChildControlEnabeld()

        ' Defaults to No, then switches to Yes if any already inputted panel is a uc参照系情報_参照系情報.
        ' These assignments fire the handlers below when the checked state changes.
        Me.rbNo.Checked = True

        If Me.inputedPanelList.Count <> 0 Then
            For Each ucP As AddingPanel In Me.inputedPanelList
                If TypeOf ucP.page Is uc参照系情報_参照系情報 Then
                    Me.rbYes.Checked = True
                End If
            Next
        End If

    End Sub

    Private Sub rbYes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbYes.CheckedChanged
        ' Acts only when a panel is registered under this key; otherwise choosing Yes or No
        ' changes nothing.
        If MyBase.AddingPanelList.ContainsKey("参照系情報") Then
            MyBase.AddingPanelList("参照系情報").isAdding = True
            MyBase.RaiseAddingPanels()
        End If
    End Sub

    Private Sub rbNo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbNo.CheckedChanged
        If MyBase.AddingPanelList.ContainsKey("参照系情報") Then
            MyBase.AddingPanelList("参照系情報").isAdding = False
            MyBase.RaiseAddingPanels()
        End If
    End Sub

End Class
