''' <summary>
''' 各パネル定義クラス
''' </summary>
Partial Public Class clsFormPanels
    'メンバー
    Private Const CNST_TOTAL_PANEL As String = "34"             '全てのパネルの数
    ''' <summary>
    ''' Holds every registered panel by string key. Before InitializeAdvanced runs it holds only
    ''' what Initialize adds, so DefaultPanel and the three loops below see just that panel. Panels
    ''' returns this same dictionary object, not a copy, so a caller that changes it changes what
    ''' this class iterates.
    ''' </summary>
    Private _currentControls As IDictionary(Of String, ucCommon) = New Dictionary(Of String, ucCommon)
    Private _frm As frm1
    ''' <summary>
    ''' Only the CurrentPanel setter changes this; no code in this class assigns it on its own.
    ''' </summary>
    Private _currentPanel As ucCommon       '現在のパネル表示
    Private Const CNST_DEFAULTPANEL_NAME As String = "簡易モード"
    Private _initializer As clsInitializer
    Private _isAdcancedLoaded As Boolean = False

    ''' <summary>
    ''' These four panels are kept in fields because the coordinate-system handlers reach into their
    ''' child combos after construction. They stay Nothing until InitializeAdvanced assigns them,
    ''' which is also the only place the handlers are attached.
    ''' </summary>
    Private _uc概要_基本情報 As uc概要_基本情報
    Private _ucデータの整備範囲_整備範囲の緯度経度 As ucデータの整備範囲_整備範囲の緯度経度
    Private _uc参照系情報_参照系情報 As uc参照系情報_参照系情報
    Private _ucデータ品質情報_整備範囲の緯度経度 As ucデータ品質情報_整備範囲の緯度経度

    ''' <summary>
    ''' Only simple mode is built here. The detailed panels wait for InitializeAdvanced.
    ''' </summary>
    Public Sub New(ByRef pfrm As frm1, ByRef xmlDoc As clsXmlDocment, ByRef pRecord As clsRecord, ByRef initializer As clsInitializer)
        ' 初期化時
        _initializer = initializer
        _frm = pfrm
        ' Builds simple mode alone, as page 0.
        Initialize(xmlDoc, pRecord)
    End Sub

    Public ReadOnly Property isAdvancedInitialized As Boolean
        Get
            Return _isAdcancedLoaded
        End Get
    End Property

    ''' <summary>
    ''' The handlers below DirectCast this value to uc簡易. If the panel under that key has another
    ''' type, they throw InvalidCastException.
    ''' </summary>
    Public ReadOnly Property DefaultPanel() As ucCommon
        Get
            ' Throws KeyNotFoundException if no panel is registered under CNST_DEFAULTPANEL_NAME.
            Return _currentControls.Item(CNST_DEFAULTPANEL_NAME)
        End Get
    End Property

    Public ReadOnly Property Panels() As IDictionary(Of String, ucCommon)
        Get
            Return _currentControls
        End Get
    End Property

    Public Property CurrentPanel() As ucCommon
        Get
            Return _currentPanel
        End Get
        Set(ByVal Value As ucCommon)
            _currentPanel = Value
        End Set
    End Property
    ''' <summary>
    ''' Before InitializeAdvanced runs, this covers only the simple panel. The same holds for the
    ''' two loops below.
    ''' </summary>
    Public Sub setXmlDoc(ByRef xmlDoc As clsXmlDocment)
        Dim pCommon As ucCommon
        ' A Dictionary does not define the order in which it yields its values, so none of these
        ' per-panel calls may depend on running before or after another panel.
        For Each pCommon In _currentControls.Values()
            pCommon.SetXmlNode(xmlDoc)
        Next
    End Sub
    ''' <summary>
    ''' Only panels that are ucCommonSelectPanel receive the call. All other panels are passed over
    ''' without error.
    ''' </summary>
    Public Sub CheckChildControlEnabeld()
        Dim pCommon As ucCommon
        For Each pCommon In _currentControls.Values()
            If TypeOf pCommon Is ucCommonSelectPanel Then
                DirectCast(pCommon, ucCommonSelectPanel).CheckChildControlEnabeld()
            End If
        Next
    End Sub
    ''' <summary>
    ''' Calls initializeChildValue on each panel currently registered, whether only the simple panel
    ''' or all of them.
    ''' </summary>
    Public Sub InitializeChildControlValue()
        Dim pCommon As ucCommon
        For Each pCommon In _currentControls.Values()
            pCommon.initializeChildValue()
        Next
    End Sub
    ''' <summary>
    ''' Registers pages 1 to 34. A group with sub-pages builds its container first and hands it as
    ''' the fifth argument to each child. The container itself is registered last through the
    ''' five-argument overload, under the group's parent name. Children get an empty parent name
    ''' because the container places them.
    ''' </summary>
    Public Sub InitializeAdvanced(ByRef xmlDoc As clsXmlDocment, ByRef pRecord As clsRecord)
        '詳細モードの初期化
        Dim pPanel As ucCommonSelectPanel
        '簡易
        AddNewPanel(New ucStart, xmlDoc, pRecord, "", 1)
        '概要
        _uc概要_基本情報 = New uc概要_基本情報
        AddNewPanel(_uc概要_基本情報, xmlDoc, pRecord, "データの概要", 2)
        AddNewPanel(New uc概要_主題分類, xmlDoc, pRecord, "データの概要", 3)
        ' pPanel is reused for every group, so each group must finish before the next reassigns
        ' it. For example, this container is added after its children, yet it takes page 4, just
        ' ahead of their pages 5 to 9.
        pPanel = New uc概要_その他
        AddNewPanel(New uc概要_目的と状態, xmlDoc, pRecord, "", pPanel, 5)
        AddNewPanel(New uc概要_概要の図示, xmlDoc, pRecord, "", pPanel, 6)
        AddNewPanel(New uc概要_記述的キーワード, xmlDoc, pRecord, "", pPanel, 7)
        AddNewPanel(New uc概要_利用制限, xmlDoc, pRecord, "", pPanel, 8)
        AddNewPanel(New uc概要_空間解像度, xmlDoc, pRecord, "", pPanel, 9)
        AddNewPanel(pPanel, xmlDoc, pRecord, "データの概要", 4)

        'データの整備範囲
        _ucデータの整備範囲_整備範囲の緯度経度 = New ucデータの整備範囲_整備範囲の緯度経度
        AddNewPanel(_ucデータの整備範囲_整備範囲の緯度経度, xmlDoc, pRecord, "データの整備範囲", 10)
        pPanel = New ucデータの整備範囲_その他
        AddNewPanel(New ucデータの整備範囲_記述, xmlDoc, pRecord, "", pPanel, 12)
        AddNewPanel(New ucデータの整備範囲_時間要素, xmlDoc, pRecord, "", pPanel, 13)
        AddNewPanel(New ucデータの整備範囲_垂直要素, xmlDoc, pRecord, "", pPanel, 14)

        ' The coverage container takes page 11, ahead of its children on pages 12 to 14.
        AddNewPanel(pPanel, xmlDoc, pRecord, "データの整備範囲", 11)

        'お問合せ先
        AddNewPanel(New ucお問合せ先_メタデータのお問合せ先, xmlDoc, pRecord, "お問合せ先", 15)
        pPanel = New ucお問合せ先_その他
        AddNewPanel(New ucお問合せ先_データのお問合せ先, xmlDoc, pRecord, "", pPanel, 17)
        AddNewPanel(pPanel, xmlDoc, pRecord, "お問合せ先", 16)

        'データの座標参照系
        pPanel = New uc参照系情報_その他
        ' Here the container exists before the stored panel is created, and the stored panel
        ' becomes its first child on page 19.
        _uc参照系情報_参照系情報 = New uc参照系情報_参照系情報()
        AddNewPanel(_uc参照系情報_参照系情報, xmlDoc, pRecord, "", pPanel, 19)
        AddNewPanel(pPanel, xmlDoc, pRecord, "データの座標参照系", 18)

        'データの配布情報
        pPanel = New uc配布情報_その他
        AddNewPanel(New uc配布情報_書式, xmlDoc, pRecord, "", pPanel, 21)
        AddNewPanel(New uc配布情報_オンライン配布, xmlDoc, pRecord, "", pPanel, 22)
        AddNewPanel(New uc配布情報_オフライン配布, xmlDoc, pRecord, "", pPanel, 23)
        AddNewPanel(pPanel, xmlDoc, pRecord, "データの配布情報", 20)

        'データの品質情報
        pPanel = New ucデータ品質情報_その他
        ' The quality group follows the same pattern: container 24, children 25 to 31, including
        ' the stored latitude/longitude panel on 26.
        AddNewPanel(New ucデータ品質情報_レベル, xmlDoc, pRecord, "", pPanel, 25)

        _ucデータ品質情報_整備範囲の緯度経度 = New ucデータ品質情報_整備範囲の緯度経度
        AddNewPanel(_ucデータ品質情報_整備範囲の緯度経度, xmlDoc, pRecord, "", pPanel, 26)
        AddNewPanel(New ucデータ品質情報_記述, xmlDoc, pRecord, "", pPanel, 27)
        AddNewPanel(New ucデータ品質情報_時間要素, xmlDoc, pRecord, "", pPanel, 28)
        AddNewPanel(New ucデータ品質情報_垂直要素, xmlDoc, pRecord, "", pPanel, 29)
        AddNewPanel(New ucデータ品質情報_報告, xmlDoc, pRecord, "", pPanel, 30)
        AddNewPanel(New ucデータ品質情報_系譜, xmlDoc, pRecord, "", pPanel, 31)
        AddNewPanel(pPanel, xmlDoc, pRecord, "データの品質情報", 24)

        'メタデータの情報
        AddNewPanel(New ucメタデータの情報_メタデータ規格, xmlDoc, pRecord, "メタデータの情報", 32)
        AddNewPanel(New ucメタデータの情報_その他情報, xmlDoc, pRecord, "メタデータの情報", 33)

        '終了
        AddNewPanel(New ucEnd, xmlDoc, pRecord, "", 34)

        '参照系情報の緯度経度に関するグループ化
        AddHandler _ucデータの整備範囲_整備範囲の緯度経度.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.UcZahyokei1.cmbCombo.TextChanged, AddressOf zahyokeiComboEventHandler
        AddHandler _ucデータの整備範囲_整備範囲の緯度経度.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.UcZahyokei2.cmbCombo.TextChanged, AddressOf zahyokeiComboEventHandler
        AddHandler _ucデータの整備範囲_整備範囲の緯度経度.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.UcZahyokei3.cmbCombo.TextChanged, AddressOf zahyokeiComboEventHandler
        AddHandler _uc参照系情報_参照系情報.Uc参照系情報_参照系情報_パネル1.ucZahyokei.cmbCombo.TextChanged, AddressOf zahyokeiComboEventHandler
        AddHandler _uc参照系情報_参照系情報.Uc参照系情報_参照系情報_パネル2.ucZahyokei.cmbCombo.TextChanged, AddressOf zahyokeiComboEventHandler
        AddHandler _uc参照系情報_参照系情報.Uc参照系情報_参照系情報_パネル3.ucZahyokei.cmbCombo.TextChanged, AddressOf zahyokeiComboEventHandler
        AddHandler _uc参照系情報_参照系情報.Uc参照系情報_参照系情報_パネル4.ucZahyokei.cmbCombo.TextChanged, AddressOf zahyokeiComboEventHandler
        AddHandler _uc参照系情報_参照系情報.Uc参照系情報_参照系情報_パネル5.ucZahyokei.cmbCombo.TextChanged, AddressOf zahyokeiComboEventHandler
        AddHandler _ucデータ品質情報_整備範囲の緯度経度.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.UcZahyokei1.cmbCombo.TextChanged, AddressOf zahyokeiComboEventHandler
        AddHandler _ucデータ品質情報_整備範囲の緯度経度.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.UcZahyokei2.cmbCombo.TextChanged, AddressOf zahyokeiComboEventHandler
        AddHandler _ucデータ品質情報_整備範囲の緯度経度.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.UcZahyokei3.cmbCombo.TextChanged, AddressOf zahyokeiComboEventHandler

        '追加対象の予約語 簡易モードと連動
        _uc概要_基本情報.cmbAddYoyaku.cmbCombo.SelectedIndex = DirectCast(DefaultPanel, uc簡易).cmbAddYoyaku.cmbCombo.SelectedIndex
        ' The two handlers copy the index in opposite directions. The echo stops because the
        ' second assignment finds the same index already set.
        AddHandler DirectCast(DefaultPanel, uc簡易).cmbAddYoyaku.cmbCombo.SelectedIndexChanged, AddressOf AddYoyakuEventHandler
        AddHandler _uc概要_基本情報.cmbAddYoyaku.cmbCombo.SelectedIndexChanged, AddressOf AddYoyakuEventHandler2
        ' Set last, so isAdvancedInitialized is true only after every panel and handler is in
        ' place.
        _isAdcancedLoaded = True

    End Sub
    ''' <summary>
    ''' The simple panel is page 0, below every page that InitializeAdvanced adds.
    ''' </summary>
    Private Sub Initialize(ByRef xmlDoc As clsXmlDocment, ByRef pRecord As clsRecord)
        '簡易モードの初期化
        AddNewPanel(New uc簡易, xmlDoc, pRecord, "", 0)

        Exit Sub

    End Sub
    ''' <summary>
    ''' Passes Nothing as the container, so the panel is not placed inside another panel.
    ''' </summary>
    Private Sub AddNewPanel(ByRef pCommon As ucCommon, ByVal xmldoc As clsXmlDocment, ByVal pRecord As clsRecord, ByRef parentNodeName As String, ByVal pageNo As Integer)
        AddNewPanel(pCommon, xmldoc, pRecord, parentNodeName, Nothing, pageNo)
        Exit Sub

    End Sub
    ''' <summary>
    ''' Fires on a text change in any of the eleven coordinate-system combos and re-checks all of
    ''' them. The test is a case-insensitive prefix match, so "jgd2011 ..." counts. It then
    ''' overwrites any manual choice in the reserved-word combo of the basic-information panel,
    ''' which AddYoyakuEventHandler2 copies on to the simple panel.
    ''' </summary>
    Private Sub zahyokeiComboEventHandler(ByVal sender As Object, ByVal e As EventArgs)
        'いずれかの座標系がJGD2011系であれば概要の追加対象の予約語を切り替える
        If _ucデータの整備範囲_整備範囲の緯度経度.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.UcZahyokei1.cmbCombo.Text.ToUpper.StartsWith("JGD2011") OrElse _
        _ucデータの整備範囲_整備範囲の緯度経度.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.UcZahyokei2.cmbCombo.Text.ToUpper.StartsWith("JGD2011") OrElse _
        _ucデータの整備範囲_整備範囲の緯度経度.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.UcZahyokei3.cmbCombo.Text.ToUpper.StartsWith("JGD2011") OrElse _
        _uc参照系情報_参照系情報.Uc参照系情報_参照系情報_パネル1.ucZahyokei.cmbCombo.Text.ToUpper.StartsWith("JGD2011") OrElse _
        _uc参照系情報_参照系情報.Uc参照系情報_参照系情報_パネル2.ucZahyokei.cmbCombo.Text.ToUpper.StartsWith("JGD2011") OrElse _
        _uc参照系情報_参照系情報.Uc参照系情報_参照系情報_パネル3.ucZahyokei.cmbCombo.Text.ToUpper.StartsWith("JGD2011") OrElse _
        _uc参照系情報_参照系情報.Uc参照系情報_参照系情報_パネル4.ucZahyokei.cmbCombo.Text.ToUpper.StartsWith("JGD2011") OrElse _
        _uc参照系情報_参照系情報.Uc参照系情報_参照系情報_パネル5.ucZahyokei.cmbCombo.Text.ToUpper.StartsWith("JGD2011") OrElse _
        _ucデータ品質情報_整備範囲の緯度経度.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.UcZahyokei1.cmbCombo.Text.ToUpper.StartsWith("JGD2011") OrElse _
        _ucデータ品質情報_整備範囲の緯度経度.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.UcZahyokei2.cmbCombo.Text.ToUpper.StartsWith("JGD2011") OrElse _
        _ucデータ品質情報_整備範囲の緯度経度.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.UcZahyokei3.cmbCombo.Text.ToUpper.StartsWith("JGD2011") Then
            ' Index 1 is chosen when any combo starts with JGD2011, and index 0 otherwise.
            _uc概要_基本情報.cmbAddYoyaku.cmbCombo.SelectedIndex = 1
        Else
            ' Worked case: if every combo is empty or reads "JGD2000", the result is index 0. A
            ' text such as " JGD2011" with a leading space also gives 0, because StartsWith
            ' compares from the first character. Either assignment then raises
            ' SelectedIndexChanged on the basic-information combo, which passes the value on to
            ' the simple panel.
            _uc概要_基本情報.cmbAddYoyaku.cmbCombo.SelectedIndex = 0
        End If
    End Sub
    Private Sub AddYoyakuEventHandler(ByVal sender As Object, ByVal e As EventArgs)
        ' Copies from the simple panel to the basic-information panel. If the user picks index 1
        ' in simple mode, this sets 1 here, and AddYoyakuEventHandler2 then writes 1 back to a
        ' combo that already holds it.
        _uc概要_基本情報.cmbAddYoyaku.cmbCombo.SelectedIndex = DirectCast(DefaultPanel, uc簡易).cmbAddYoyaku.cmbCombo.SelectedIndex
    End Sub
    Private Sub AddYoyakuEventHandler2(ByVal sender As Object, ByVal e As EventArgs)
        ' The reverse direction. A change made on the basic-information panel, by the user or by
        ' zahyokeiComboEventHandler, is copied to the simple panel.
        DirectCast(DefaultPanel, uc簡易).cmbAddYoyaku.cmbCombo.SelectedIndex = _uc概要_基本情報.cmbAddYoyaku.cmbCombo.SelectedIndex
    End Sub

End Class
