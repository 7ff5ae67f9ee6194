' Panel for a contact entry in metadata. A checkbox shows or hides the optional-items panel, and
' UcSelect2 entry changes drive that checkbox. A prefecture change in ucPref refills ucCity's
' combo from its code list. GroupBox1 can get a gradient fill instead of its default look.
Imports System.Windows.Forms

Public Class ucお問合せ先_メタデータのお問合せ先_パネル


    ''' <summary>
    ''' Defaults to True, which leaves GroupBox1 with its default painting; the gradient is drawn
    ''' only while this is False.
    ''' </summary>
    Private _isBorderPaint As Boolean = True

    Public Property IsGroupBox1BorderPaint() As Boolean
        Get
            Return _isBorderPaint
        End Get
        Set(ByVal value As Boolean)
            _isBorderPaint = value
        End Set
    End Property


    ''' <summary>
    ''' チェックボックス、必須外項目　イベント処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub chkHissugai_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkHissugai.CheckedChanged
        pnlHissugai.Visible = chkHissugai.Checked
    End Sub

    Private Sub ucPref_EntryChange(ByVal sender As Object, ByVal e As MetadataEditor.entryEventArgs) Handles ucPref.EntryChange
        setCityCode()
    End Sub

    Public Sub New()
        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()
        ' Wired after InitializeComponent so that UcSelect2 already exists.
        AddHandler UcSelect2.EntryChange, AddressOf selectEnterChange


        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

    ''' <summary>
    ''' ロード処理 
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ucお問合せ先_メタデータのお問合せ先_パネル_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        '市名堂を入れるため
        ucCity.cmbCombo.Items.Clear()
    End Sub

    ''' <summary>
    ''' 項目が入力された際の必須外項目のチェックボック制御
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub selectEnterChange(ByVal sender As Object, ByVal e As MetadataEditor.entryEventArgs)
        ' CheckedChanged fires only when the value changes, and its handler then makes the
        ' optional panel follow AddPropInput.
        Me.chkHissugai.Checked = UcSelect2.AddPropInput
    End Sub

    ''' <summary>
    ''' 該当する市を設定する 
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub setCityCode()
        ' Cleared first so cities from the previous prefecture never remain, even when the code
        ' list is Nothing.
        Me.ucCity.cmbCombo.Items.Clear()
        If ucCity.AddPropCodeList Is Nothing Then
            Exit Sub
        End If

        For Each codeItem As Code In ucCity.AddPropCodeList

            ' Each Code whose code equals ucPref's text adds its value, so two matching entries
            ' give two combo items.
            If codeItem.code = ucPref.cmbCombo.Text Then
                ucCity.cmbCombo.Items.Add(codeItem.value)
            End If
        Next

    End Sub

    ''' <summary>
    ''' 外枠を再描画（デフォルトスタイルに戻す）
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub GroupBox1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles GroupBox1.Paint
        If _isBorderPaint Then
            Return
        End If

        Dim g As Graphics = e.Graphics
        ' The horizontal gradient spans the box's client rectangle, and the fill covers the whole
        ' visible clip area.
        Dim br As System.Drawing.Drawing2D.LinearGradientBrush = New System.Drawing.Drawing2D.LinearGradientBrush(DirectCast(sender, GroupBox).ClientRectangle, _
                        Color.FromArgb(255, 244, 246, 248), Color.FromArgb(255, 230, 237, 248), System.Drawing.Drawing2D.LinearGradientMode.Horizontal)
        g.FillRectangle(br, g.VisibleClipBounds)
        ' Disposed on every paint because a new brush is created each time.
        br.Dispose()
    End Sub


End Class
