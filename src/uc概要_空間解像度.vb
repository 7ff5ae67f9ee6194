''' <summary>
''' Keeps the spatial resolution and the scale denominator mutually exclusive. Entering a resolution
''' restores the cached unit and type values and clears the denominator. Entering a denominator
''' clears the resolution, unit and type. Each entry change first refreshes the cached unit and type
''' initial values.
''' </summary>
Public Class uc概要_空間解像度
    Public Const CNST_TITLE As String = "空間解像度"
    Public Const CNST_BUNRUI As String = "データの概要"

    ''' <summary>
    ''' Holds the last non-empty initial unit value, so a later empty value from the control does
    ''' not lose it.
    ''' </summary>
    Private _TaniInitValue As String
    Private _SyuruiInitValue As String

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。


        TitleValue = uc概要_空間解像度.CNST_TITLE
        BunruiValue = uc概要_空間解像度.CNST_BUNRUI
        Call createChildControlCommonList()

    End Sub

    Private Sub ucKaizodo_EntryChange(ByVal sender As Object, ByVal e As MetadataEditor.entryEventArgs) Handles ucKaizodo.EntryChange
        ' Refresh the cache first so the restore below uses the latest non-empty initial values.
        Call getInitailzeValue()

        If Me.ucKaizodo.txtText.Text <> "" Then
            '値が入力されている

            '単位と種類を再取得
            Me.ucTani.setValue(_TaniInitValue)
            Me.ucSyurui.setValue(_SyuruiInitValue)

            ' 縮尺の分母を削除
            Me.ucBunbo.txtText.Text = ""
        Else
            '値が入力されていない

            ' 単位と種類の選択をクリア
            Me.ucTani.cmbCombo.SelectedIndex = -1
            Me.ucTani.cmbCombo.Text = ""
            Me.ucSyurui.cmbCombo.SelectedIndex = -1
            Me.ucSyurui.cmbCombo.Text = ""

        End If
    End Sub

    Private Sub ucBunbo_EntryChange(ByVal sender As Object, ByVal e As MetadataEditor.entryEventArgs) Handles ucBunbo.EntryChange
        Call getInitailzeValue()

        ' Only a non-empty denominator clears the other fields; emptying it leaves resolution,
        ' unit and type unchanged.
        If Me.ucBunbo.txtText.Text <> "" Then
            ' 解像度を削除

            Me.ucKaizodo.txtText.Text = ""
            ' Unlike the resolution handler, only SelectedIndex is reset here, not the combo Text.
            Me.ucTani.cmbCombo.SelectedIndex = -1
            Me.ucSyurui.cmbCombo.SelectedIndex = -1
        End If
    End Sub


    ''' <summary>
    ''' 単位と種類の初期値を取得します。
    ''' </summary>
    Private Sub getInitailzeValue()

        ' An empty initial value never overwrites the cached one.
        If ucTani.AddPropInitializeValue <> "" Then
            _TaniInitValue = ucTani.AddPropInitializeValue
        End If

        If ucSyurui.AddPropInitializeValue <> "" Then
            _SyuruiInitValue = ucSyurui.AddPropInitializeValue
        End If

    End Sub

End Class
