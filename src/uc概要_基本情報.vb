' Seeds the combo with a blank entry and one text item, sets title and category from constants,
' then runs shared child-control setup.
Partial Public Class uc概要_基本情報

    Public Const CNST_TITLE As String = "概要"
    Public Const CNST_BUNRUI As String = "データの概要"

    Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        cmbAddYoyaku.cmbCombo.Items.Add("")
        ' Added after the blank item, so the blank entry stays first.
        cmbAddYoyaku.cmbCombo.Items.Add(CNST_TENKYO_ADDTEXT)
        Me.titleValue = CNST_TITLE
        Me.BunruiValue = CNST_BUNRUI
        'Initialize用実行
        createChildControlCommonList()
    End Sub

End Class
