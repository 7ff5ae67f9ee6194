''' <summary>
''' Lets the user enter east, west, north and south boundaries in degree-minute-second form and
''' returns them as decimal degrees. The shared Input method creates the dialog, seeds it from four
''' text boxes, shows it modally and copies back only the boundaries that were actually entered.
''' Initialize wires the four degree-minute-second controls so that focus moves east to west to
''' north to south as seconds are completed. A completed entry in the south control closes the
''' dialog with OK. The OK button stays disabled until at least one boundary holds a value.
''' </summary>
Public Class frmDoFunByoInput
#Region "プロパティ"
    ''' <summary>
    ''' Each boundary property passes through the control's D value, which equals
    ''' ucDoFunByo.CNST_NG_VALUE when nothing valid was entered, so callers must test for that
    ''' sentinel.
    ''' </summary>
    Public ReadOnly Property Do_E() As Double
        Get
            Return Me.UcDoFunByoE.D
        End Get
    End Property
    Public ReadOnly Property Do_W() As Double
        Get
            Return Me.UcDoFunByoW.D
        End Get
    End Property
    Public ReadOnly Property Do_N() As Double
        Get
            Return Me.UcDoFunByoN.D
        End Get
    End Property
    Public ReadOnly Property Do_S() As Double
        Get
            Return Me.UcDoFunByoS.D
        End Get
    End Property

    ''' <summary>
    ''' 緯度経度の入力欄の値を度分秒形式で入力し、確定した境界を十進法の数値で入力欄に戻す
    ''' </summary>
    Public Shared Sub Input(ByVal owner As Control, ByVal east As ucNumberText, ByVal west As ucNumberText, ByVal north As ucNumberText, ByVal south As ucNumberText)
        ' The dialog is seeded with the raw text currently in the caller's boxes, so it opens
        ' showing the existing boundaries.
        Dim form As New frmDoFunByoInput
        form.Initialize(east.txtText.Text, west.txtText.Text, north.txtText.Text, south.txtText.Text)
        ' Any result other than OK returns without touching the caller's boxes.
        If form.ShowDialog(owner) <> DialogResult.OK Then Exit Sub
        ' Each box is overwritten independently, so a boundary left blank keeps its previous text.
        ' For example, if only north was entered, only north's box changes.
        If form.Do_E <> ucDoFunByo.CNST_NG_VALUE Then east.txtText.Text = form.Do_E.ToString
        If form.Do_W <> ucDoFunByo.CNST_NG_VALUE Then west.txtText.Text = form.Do_W.ToString
        If form.Do_N <> ucDoFunByo.CNST_NG_VALUE Then north.txtText.Text = form.Do_N.ToString
        If form.Do_S <> ucDoFunByo.CNST_NG_VALUE Then south.txtText.Text = form.Do_S.ToString
    End Sub
#End Region

    ''' <summary>
    ''' Must run before ShowDialog. Handlers are attached before the controls are initialised, so
    ''' any ChangeValue raised while loading the initial text already updates the OK button. Calling
    ''' this twice would attach every handler twice.
    ''' </summary>
    Public Sub Initialize(ByVal initValE As String, ByVal initValW As String, ByVal initValN As String, ByVal initValS As String)
        '値が変化した場合のイベントハンドラの追加
        AddHandler Me.UcDoFunByoE.ChangeValue, New ucDoFunByo.ChangeValueEventHandler(AddressOf Me.ChangeValueEventHanlder)
        AddHandler Me.UcDoFunByoW.ChangeValue, New ucDoFunByo.ChangeValueEventHandler(AddressOf Me.ChangeValueEventHanlder)
        AddHandler Me.UcDoFunByoN.ChangeValue, New ucDoFunByo.ChangeValueEventHandler(AddressOf Me.ChangeValueEventHanlder)
        AddHandler Me.UcDoFunByoS.ChangeValue, New ucDoFunByo.ChangeValueEventHandler(AddressOf Me.ChangeValueEventHanlder)

        '属性elementByo前半部分が入力された場合
        AddHandler Me.UcDoFunByoE.EnterByo, New ucDoFunByo.EnterByoEventHandler(AddressOf Me.EnterByoE_EventHandler)
        AddHandler Me.UcDoFunByoW.EnterByo, New ucDoFunByo.EnterByoEventHandler(AddressOf Me.EnterByoW_EventHandler)
        AddHandler Me.UcDoFunByoN.EnterByo, New ucDoFunByo.EnterByoEventHandler(AddressOf Me.EnterByoN_EventHandler)
        AddHandler Me.UcDoFunByoS.EnterByo, New ucDoFunByo.EnterByoEventHandler(AddressOf Me.EnterByoS_EventHandler)

        '属性elementByoの桁数がフルになった場合
        AddHandler Me.UcDoFunByoE.FullByo, New ucDoFunByo.FullByoEventHandler(AddressOf Me.FullByoE_EventHandler)
        AddHandler Me.UcDoFunByoW.FullByo, New ucDoFunByo.FullByoEventHandler(AddressOf Me.FullByoW_EventHandler)
        AddHandler Me.UcDoFunByoN.FullByo, New ucDoFunByo.FullByoEventHandler(AddressOf Me.FullByoN_EventHandler)

        ' Longitude boxes get 3 and the range -180 to 180, while latitude boxes get 2 and the
        ' range -90 to 90.
        Me.UcDoFunByoE.Initialize(3, True, -180, 180, initValE)
        Me.UcDoFunByoW.Initialize(3, True, -180, 180, initValW)
        Me.UcDoFunByoN.Initialize(2, True, -90, 90, initValN)
        Me.UcDoFunByoS.Initialize(2, True, -90, 90, initValS)
    End Sub

#Region "イベント処理"
    ''' <summary>
    ''' フォームイベント処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>
    ''' ForeColor＝黒
    ''' BackColor＝緑白(グラデーション)
    ''' </remarks>
    Private Sub frm1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        '描画の設定及び処理'
        Try
            'フォームの描画先（画面）'
            Dim Destination As System.Drawing.Graphics = e.Graphics
            '入力先フォームのサイズから線グラデーションブラシの作成'
            Dim GrBrushFromForm As New System.Drawing.Drawing2D.LinearGradientBrush( _
                            DirectCast(sender, System.Windows.Forms.Form).ClientRectangle, _
                            System.Drawing.Color.FromArgb(255, 250, 250, 248), _
                            System.Drawing.Color.FromArgb(255, 216, 228, 248), _
                            System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal _
            )

            'フォーム全体を塗りつぶす'
            Destination.FillRectangle(GrBrushFromForm, Destination.VisibleClipBounds)
            'ブラシの解放'
            GrBrushFromForm.Dispose()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' 属性elementByoの桁数がフルになった場合のハンドラ
    ''' </summary>
    ''' <remarks>自身の次のコンポーネントにフォーカスを移す</remarks>
    Private Sub FullByoN_EventHandler()
        ' Does the same as EnterByoN_EventHandler, so filling north's seconds or entering them
        ' both lead to the south control.
        Me.UcDoFunByoS.Focus()
    End Sub

    ''' <summary>
    ''' 属性elementByoの桁数がフルになった場合のハンドラ
    ''' </summary>
    ''' <remarks>自身の次のコンポーネントにフォーカスを移す</remarks>
    Private Sub FullByoW_EventHandler()
        Me.UcDoFunByoN.Focus()
    End Sub

    ''' <summary>
    ''' 属性elementByoの桁数がフルになった場合のハンドラ
    ''' </summary>
    ''' <remarks>自身の次のコンポーネントにフォーカスを移す</remarks>
    Private Sub FullByoE_EventHandler()
        Me.UcDoFunByoW.Focus()
    End Sub

    ''' <summary>
    ''' 属性elementByo(南)で分1桁が入力された場合のイベントハンドラ
    ''' </summary>
    ''' <remarks>自身親フォームを閉じる</remarks>
    Private Sub EnterByoS_EventHandler()
        ' Setting DialogResult before Close makes ShowDialog in Input return OK, so the values are
        ' written back. This path does not depend on whether btnOK is enabled.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
    ''' <summary>
    ''' 属性elementByo(北)で分1桁が入力された場合のイベントハンドラ
    ''' </summary>
    ''' <remarks>自身の次のコンポーネントにフォーカスを移す</remarks>
    Private Sub EnterByoN_EventHandler()
        Me.UcDoFunByoS.Focus()
    End Sub

    ''' <summary>
    ''' 属性elementByo(西)で分1桁が入力された場合のイベントハンドラ
    ''' </summary>
    ''' <remarks>自身の次のコンポーネントにフォーカスを移す</remarks>
    Private Sub EnterByoW_EventHandler()
        Me.UcDoFunByoN.Focus()
    End Sub

    ''' <summary>
    ''' 属性elementByo(東)で分1桁が入力された場合のイベントハンドラ
    ''' </summary>
    ''' <remarks>自身の次のコンポーネントにフォーカスを移す</remarks>
    Private Sub EnterByoE_EventHandler()
        Me.UcDoFunByoW.Focus()
    End Sub

    ''' <summary>
    ''' Runs whenever any control's value changes. OK is disabled only while all four boundaries
    ''' equal the sentinel. For example, entering only east enables it, and Input then writes back
    ''' east alone.
    ''' </summary>
    Private Sub ChangeValueEventHanlder()
        If Me.UcDoFunByoE.D = ucDoFunByo.CNST_NG_VALUE AndAlso _
                Me.UcDoFunByoW.D = ucDoFunByo.CNST_NG_VALUE AndAlso _
                Me.UcDoFunByoN.D = ucDoFunByo.CNST_NG_VALUE AndAlso _
                    Me.UcDoFunByoS.D = ucDoFunByo.CNST_NG_VALUE Then
            'すべての境界が-9999であれば値は入力されていない
            Me.btnOK.Enabled = False
        Else
            'いずれかの境界が入力されていれば、値は入力されている
            Me.btnOK.Enabled = True
        End If
    End Sub
#End Region
End Class
