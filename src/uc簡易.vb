' Simple-mode user control that sets its name, title and category, registers its XML-path controls
' through the base routine, and keeps a note combo in step with two coordinate-system combos.
' Whenever either coordinate combo's text changes, the note combo is set to its second entry or to
' blank.
Imports System.Xml.XPath
Public Class uc簡易

    Inherits MetadataEditor.ucCommon
    Public Sub New()
        InitializeComponent()
        ' Order matters: index 0 is the blank entry and index 1 the added text, and
        ' zahyokeiComboEventHandler selects them by index.
        cmbAddYoyaku.cmbCombo.Items.Add("")
        cmbAddYoyaku.cmbCombo.Items.Add(CNST_TENKYO_ADDTEXT)
        ' The handlers are attached here already, so AddZahyoComboEventHandler should only follow
        ' RemoveZahyoComboEventHandler; otherwise the handler runs once per extra attach.
        AddHandler UcIkeidoZahyo.cmbCombo.TextChanged, AddressOf Me.zahyokeiComboEventHandler
        AddHandler UcHeimenChokkakuZahyo.cmbCombo.TextChanged, AddressOf Me.zahyokeiComboEventHandler
        myName = CNST_NAME
        titleValue = CNST_TITLE
        BunruiValue = CNST_BUNRUI
        VisibleCountLabel = False
        VisibleLabelCpation2 = False
        'XMLパスを持つコントロールをリストに格納
        createChildControlCommonList()

    End Sub
    Public Const CNST_NAME As String = "簡易モード"
    Public Const CNST_TITLE As String = ""
    Public Const CNST_BUNRUI As String = "基本項目入力"
    '座標系の共通処理の初期化
    Public Sub AddZahyoComboEventHandler()
        AddHandler UcIkeidoZahyo.cmbCombo.TextChanged, AddressOf Me.zahyokeiComboEventHandler
        AddHandler UcHeimenChokkakuZahyo.cmbCombo.TextChanged, AddressOf Me.zahyokeiComboEventHandler
    End Sub

    '座標系の共通処理の解除
    Public Sub RemoveZahyoComboEventHandler()
        ' While detached, coordinate text changes leave the note selection as it is.
        RemoveHandler UcIkeidoZahyo.cmbCombo.TextChanged, AddressOf Me.zahyokeiComboEventHandler
        RemoveHandler UcHeimenChokkakuZahyo.cmbCombo.TextChanged, AddressOf Me.zahyokeiComboEventHandler
    End Sub

    Private Sub btnLink_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLink.Click
        System.Diagnostics.Process.Start(CNST_LINK_URL)
    End Sub

    '緯度経度を度分秒形式で入力する
    Private Sub DoFunByoInput(ByVal sender As Object, ByVal e As System.EventArgs) Handles ucWest.GotFocusTextBox, ucEast.GotFocusTextBox, ucNorth.GotFocusTextBox, ucSouth.GotFocusTextBox
        ' Focusing any of the four boundary boxes opens the input form with all four.
        frmDoFunByoInput.Input(Me, ucEast, ucWest, ucNorth, ucSouth)
    End Sub

    Private Sub uc簡易_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    '座標系のunknownの注釈をセットします。
    Private Sub zahyokeiComboEventHandler(ByVal sender As Object, ByVal e As System.EventArgs)

        ' This is a case-insensitive prefix test, so "jgd2011..." matches. A match in either combo
        ' selects index 1; otherwise index 0 is selected, replacing any manual choice.
        If UcIkeidoZahyo.cmbCombo.Text.ToUpper.StartsWith("JGD2011") OrElse UcHeimenChokkakuZahyo.cmbCombo.Text.ToUpper.StartsWith("JGD2011") Then
            Me.cmbAddYoyaku.cmbCombo.SelectedIndex = 1

        Else
            Me.cmbAddYoyaku.cmbCombo.SelectedIndex = 0
        End If
    End Sub


End Class
