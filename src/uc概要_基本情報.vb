Partial Public Class uc概要_基本情報

    Public Const CNST_TITLE As String = "概要"
    Public Const CNST_BUNRUI As String = "データの概要"

    ''' <summary>
    ''' Adds a blank entry before the standard sentence so that no sentence can be chosen.
    ''' </summary>
    Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        cmbAddYoyaku.cmbCombo.Items.Add("")
        cmbAddYoyaku.cmbCombo.Items.Add("座標参照系の測地原子はJGD2011を指定する。JGD2011は、平成23年10月21日時点の測量法施行令（昭和24年政令第322号）第2条及び第3条を典拠とする。")
        Me.titleValue = CNST_TITLE
        Me.BunruiValue = CNST_BUNRUI
        'Initialize用実行
        createChildControlCommonList()
    End Sub

End Class
