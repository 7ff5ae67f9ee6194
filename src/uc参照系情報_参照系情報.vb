''' <summary>
''' Fills this screen's coordinate-system and geodetic-category combo boxes by copying choices
''' already made on the coverage-area latitude/longitude screen. The copy button handler asks two
''' gathering functions for distinct values. Each one walks that screen's five panels and uses a
''' per-panel helper to read three combo boxes from each panel. Blank selections are skipped and
''' repeats are dropped, so each name appears once. The handler then writes the collected names, one
''' per panel, into this screen's numbered panels 1 to 5.
''' </summary>
Public Class uc参照系情報_参照系情報

    Public Const CNST_TITLE As String = "参照系情報"
    Public Const CNST_BUNRUI As String = "データの座標参照系"

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Me.titleValue = CNST_TITLE
        Me.BunruiValue = CNST_BUNRUI

        Me.createChildControlCommonList()

    End Sub

#Region "「データの整備範囲の情報からコピー」ボタン"
    Private Sub btnCopy_Click(sender As System.Object, e As System.EventArgs) Handles btnCopy.Click

        ' The source screen must already be registered in formPanels under this key, because the
        ' result is used directly.
        Dim targetcommon As ucCommon = Me.formPanels.Panels("データの整備範囲_整備範囲の緯度経度")

        ' 座標系を取得する
        Dim zahyokeiValues = getZahyokeiValueList(targetcommon)
        ' 測地系の区分を取得する
        Dim konkyohorei = getKonkyoHoreiList(targetcommon)

        Dim panelname As String = "Uc参照系情報_参照系情報_パネル"

        ' 座標系をセット
        Dim index As Integer = 0
        ' Values matches Keys here because each entry maps a name to itself. The Nth distinct name
        ' goes to panel N; for example, names A, B and C fill panels 1 to 3 and leave panels 4 and
        ' 5 unchanged.
        For Each name As String In zahyokeiValues.Values
            index = index + 1
            Dim panelcontrol As ucPanelCommon = Me.getChildControl(panelname & index.ToString())
            Dim cmb As ucComboBox = panelcontrol.getChildControl("ucZahyokei")
            cmb.cmbCombo.Text = name
            ' Stops after panel 5, so a sixth or later distinct name is not written anywhere.
            If index >= 5 Then
                Exit For
            End If
        Next

        ' 測地系の区分をセット
        index = 0
        ' Places geodetic categories the same way, starting again at panel 1 and writing each
        ' panel's ucSansyokei combo.
        For Each name As String In konkyohorei.Values
            index = index + 1
            Dim panelcontrol As ucPanelCommon = Me.getChildControl(panelname & index.ToString())
            Dim cmb As ucComboBox = panelcontrol.getChildControl("ucSansyokei")
            cmb.cmbCombo.Text = name
            If index >= 5 Then
                Exit For
            End If
        Next

    End Sub

    ''' <summary>
    ''' 測地系の区分データリスト一覧を取得する
    ''' </summary>
    ''' <param name="targetcommon">データの整備範囲の整備範囲の緯度経度画面コントロール情報</param>
    ''' <returns>測地系の区分のリストデータ</returns>
    Private Function getKonkyoHoreiList(ByRef targetcommon As ucCommon) As IDictionary(Of String, String)

        Dim panelname As String = "Ucデータの整備範囲_整備範囲の緯度経度_パネル"

        Dim konkohoreiList As IDictionary(Of String, String) = New Dictionary(Of String, String)

        ' Scans source panels 1 to 5 in order, so names from lower-numbered panels are added
        ' first. A name already taken from an earlier panel is skipped by the ContainsKey test.
        For index As Integer = 1 To 5
            Dim targetpanel As ucPanelCommon = targetcommon.getChildControl(panelname & index.ToString())
            Dim panelzahyokeiList As IDictionary(Of String, String) = getPanelKonkyoHoreiList(targetpanel)

            For Each name As String In panelzahyokeiList.Keys

                If konkohoreiList.ContainsKey(name) = False Then
                    konkohoreiList.Add(name, name)
                End If

            Next

        Next
        Return konkohoreiList

    End Function

    ''' <summary>
    ''' 座標系リスト一覧を取得する
    ''' </summary>
    ''' <param name="targetCommon">データの整備範囲の整備範囲の緯度経度画面コントロール情報</param>
    ''' <returns>座標系一覧のリスト</returns>
    Private Function getZahyokeiValueList(ByRef targetCommon As ucCommon) As IDictionary(Of String, String)

        Dim panelname As String = "Ucデータの整備範囲_整備範囲の緯度経度_パネル"

        Dim zahyokeiList As IDictionary(Of String, String) = New Dictionary(Of String, String)

        ' Uses the same merge as getKonkyoHoreiList, but over the coordinate-system combos.
        For index As Integer = 1 To 5
            Dim targetpanel As ucPanelCommon = targetCommon.getChildControl(panelname & index.ToString())
            Dim panelzahyokeiList As IDictionary(Of String, String) = getPanelZahyokeiValueList(targetpanel)

            For Each name As String In panelzahyokeiList.Keys

                If zahyokeiList.ContainsKey(name) = False Then
                    zahyokeiList.Add(name, name)
                End If

            Next

        Next
        Return zahyokeiList

    End Function

#End Region

    ''' <summary>
    ''' 指定されたパネルから測地系の区分一覧をリスト形式で取得する
    ''' </summary>
    ''' <param name="panelCommon">パネル</param>
    ''' <returns>測地系の区分一覧のリスト</returns>
    Private Function getPanelKonkyoHoreiList(ByRef panelCommon As ucPanelCommon) As IDictionary(Of String, String)

        Dim zahyokeiName As String = "ucTitle"
        Dim panelzahyokeiList As IDictionary(Of String, String) = New Dictionary(Of String, String)
        Dim zahyokeiValue As String

        ' Reads combos ucTitle1 to ucTitle3; each must exist and be a ucComboBox, or the CType
        ' cast fails.
        For index As Integer = 1 To 3
            zahyokeiValue = CType(panelCommon.getChildControl(zahyokeiName & index.ToString()), ucComboBox).cmbCombo.Text
            ' This parses as (value = "") = False, so only non-blank selections are kept. The
            ' inner test drops a name chosen twice in the same panel.
            If zahyokeiValue = "" = False Then
                If panelzahyokeiList.ContainsKey(zahyokeiValue) = False Then
                    panelzahyokeiList.Add(zahyokeiValue, zahyokeiValue)
                End If
            End If
        Next
        Return panelzahyokeiList

    End Function

    ''' <summary>
    ''' 指定されたパネルから座標系一覧をリスト形式で取得する
    ''' </summary>
    ''' <param name="panelCommon">パネル</param>
    ''' <returns>座標系一覧のリスト</returns>
    Private Function getPanelZahyokeiValueList(ByRef panelCommon As ucPanelCommon) As IDictionary(Of String, String)

        Dim zahyokeiName As String = "UcZahyokei"
        Dim panelzahyokeiList As IDictionary(Of String, String) = New Dictionary(Of String, String)
        Dim zahyokeiValue As String

        ' Reads UcZahyokei1 to UcZahyokei3 with the same blank and duplicate filtering as
        ' getPanelKonkyoHoreiList.
        For index As Integer = 1 To 3
            zahyokeiValue = CType(panelCommon.getChildControl(zahyokeiName & index.ToString()), ucComboBox).cmbCombo.Text
            If zahyokeiValue = "" = False Then
                If panelzahyokeiList.ContainsKey(zahyokeiValue) = False Then
                    panelzahyokeiList.Add(zahyokeiValue, zahyokeiValue)
                End If
            End If
        Next
        Return panelzahyokeiList

    End Function

End Class
