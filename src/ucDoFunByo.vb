''' <summary>
''' Edits an angle as separate degree, minute and second text boxes and keeps its decimal value in
''' _do, where CNST_NG_VALUE means there is no valid value. Initialize sets the length limits and
''' the allowed range, then splits a decimal string into the three boxes. KeyPress filters
''' characters and saves the box's text in _preValue. TextChanged then checks all three boxes
''' against the range, puts _preValue back on failure, recomputes _do, raises ChangeValue and moves
''' focus forward when a box is full. KeyDown moves focus on Enter and Backspace, and raises
''' EnterByo only while _do holds a value.
''' </summary>
Public Class ucDoFunByo

#Region "定数"

    ''' <summary>
    ''' Marker returned by D when all boxes are empty or the angle is outside the range.
    ''' </summary>
    Public Const CNST_NG_VALUE As Double = -9999

#End Region

#Region "変数"

    ''' <summary>
    ''' Signed decimal degrees rounded to 8 places; it holds the marker until Initialize or an edit
    ''' sets it.
    ''' </summary>
    Private _do As Double = CNST_NG_VALUE

    ''' <summary>
    ''' When true, the degree box's MaxLength gets one extra place for a leading minus.
    ''' </summary>
    Private _useMinus As Boolean

    Private _min As Double
    Private _max As Double

    ''' <summary>
    ''' Shared by all three boxes; it holds the text of the box that took the last non-Backspace key
    ''' press, before that key was applied.
    ''' </summary>
    Private _preValue As String = ""

#End Region

#Region "イベントデリゲート"

    Public Delegate Sub ChangeValueEventHandler()

    Public Delegate Sub EnterByoEventHandler()

    Public Delegate Sub FullByoEventHandler()

#End Region

#Region "イベント"

    Public Event ChangeValue As ChangeValueEventHandler

    Public Event EnterByo As EnterByoEventHandler

    Public Event FullByo As FullByoEventHandler

#End Region

#Region "プロパティ"

    Public Property Title() As String

        Set(ByVal Value As String)

            lblTitle.Text = Value

        End Set

        Get

            Return lblTitle.Text

        End Get

    End Property

    ''' <summary>
    ''' Value is -9999 when invalid, and 0 when every box parses to zero, for example a lone "-".
    ''' </summary>
    Public ReadOnly Property D() As Double

        Get

            Return _do

        End Get
    End Property

#End Region

#Region "初期設定"

    ''' <summary>
    ''' If initVal does not parse, the boxes and _do are left unchanged and no event is raised.
    ''' </summary>
    Public Sub Initialize(ByVal doLength As Integer, ByVal useMinus As Boolean, ByVal min As Double, ByVal max As Double, ByVal initVal As String)

        txtDo.MaxLength = doLength

        _useMinus = useMinus
        If _useMinus = True Then
            txtDo.MaxLength += 1
        End If

        _min = min
        _max = max

        Dim dTmp As Double
        If Double.TryParse(initVal, dTmp) = False Then
            Exit Sub
        End If

        Dim minusStat As Boolean = False

        If dTmp < 0 Then
            minusStat = True
            dTmp *= -1
        End If

        ' Example: 35.51 gives 35 degrees and a remainder of 30.6 minutes, so 30 minutes and,
        ' after rounding to 4 places, 36 seconds.
        Dim Do_ As Integer = CInt(Math.Floor(dTmp))

        Dim dAmari As Double = (dTmp - Do_) * 60

        Dim Fun As Integer = CInt(Math.Floor(dAmari))

        Dim Byo As Double = Math.Round((dAmari - Fun) * 60, 4)
        '数値の中に入っている浮動小数点誤差をここで吸収
        If 60 = Byo Then
            Byo = 0
            Fun += 1
        End If
        If 60 = Fun Then
            Fun = 0
            Do_ += 1
        End If

        If minusStat = True Then
            Do_ *= -1
        End If
        ' Below one degree the sign stands alone in the degrees, e.g. -0.5 gives "-0" 30 0.
        Dim DoString As String = If(minusStat AndAlso Do_ = 0, "-0", Do_.ToString)

        ' Assigning the Text values also fires txtBox_TextChanged for each box, which recomputes
        ' _do and raises ChangeValue on its own.
        If IsOKHani(DoString, Fun.ToString, Byo.ToString) = True Then

            txtDo.Text = DoString
            txtFun.Text = Fun.ToString
            txtByo.Text = Byo.ToString

            txtDo.SelectionStart = txtDo.Text.Length
            '初期設定後に度分秒を自動切換えするため追加
            _do = Math.Round(GetValue(DoString, Fun.ToString, Byo.ToString), 8, MidpointRounding.AwayFromZero)
            RaiseEvent ChangeValue()

        End If

        Exit Sub

    End Sub

#End Region

#Region "範囲チェック IsOKHani"

    Private Function IsOKHani(ByVal sender As Object, ByVal keyVal As Char) As Boolean
        Dim DoString As String
        Dim FunString As String
        Dim ByoString As String

        DoString = txtDo.Text
        FunString = txtFun.Text
        ByoString = txtByo.Text

        If sender Is txtDo Then
            DoString &= keyVal
        End If
        If sender Is txtFun Then
            FunString &= keyVal
        End If
        If sender Is txtByo Then
            ByoString &= keyVal
        End If

        Return IsOKHani(DoString, FunString, ByoString)

    End Function

    ''' <summary>
    ''' A failed parse counts as 0, so empty fields or a lone "-" act as zero. Minutes or seconds of
    ''' 60 or more are rejected, and so are seconds with over four decimals: "12.3456" gives 7 - 2 =
    ''' 5 and passes, while "12.34567" gives 6 and fails.
    ''' </summary>
    Private Function IsOKHani(ByVal DoString As String, ByVal FunString As String, ByVal ByoString As String) As Boolean
        Dim TotalValue As Double
        Dim Do_ As Integer = 0
        Dim Fun As Integer = 0
        Dim Byo As Double = 0

        Integer.TryParse(DoString, Do_)
        Integer.TryParse(FunString, Fun)
        Double.TryParse(ByoString, Byo)

        If Fun >= 60 OrElse Byo >= 60 Then
            Return False
        End If

        If ByoString.IndexOf("."c) <> -1 Then
            If ByoString.Length - ByoString.IndexOf("."c) > 5 Then
                Return False
            End If
        End If

        ' For negative degrees, "-0" included, the minutes and seconds are subtracted, so the whole
        ' angle is negative. For example, -35 degrees 30 minutes gives -35.5.
        If Do_ >= 0 AndAlso Not DoString.StartsWith("-") Then
            TotalValue = CDbl(Do_) + CDbl(Fun) / 60 + CDbl(Byo) / (60 ^ 2)
        Else
            TotalValue = CDbl(Do_) - CDbl(Fun) / 60 - CDbl(Byo) / (60 ^ 2)
        End If

        ' Both bounds are inclusive.
        If TotalValue >= _min AndAlso TotalValue <= _max Then
            Return True
        End If

        Return False

    End Function

#End Region

#Region "Value取得"

    ''' <summary>
    ''' Uses the same parsing and sign rule as IsOKHani, but returns the angle itself, or the marker
    ''' when the angle is outside the range.
    ''' </summary>
    Private Function GetValue(ByVal DoString As String, ByVal FunString As String, ByVal ByoString As String) As Double

        If DoString = "" AndAlso FunString = "" AndAlso ByoString = "" Then
            Return CNST_NG_VALUE
        End If

        Dim TotalValue As Double
        Dim Do_ As Integer
        Dim Fun As Integer
        Dim Byo As Double

        Integer.TryParse(DoString, Do_)
        Integer.TryParse(FunString, Fun)
        Double.TryParse(ByoString, Byo)

        ' Zero is returned without consulting _min and _max.
        If Do_ = 0 AndAlso Fun = 0 AndAlso Byo = 0 Then
            Return 0
        End If

        If Do_ >= 0 AndAlso Not DoString.StartsWith("-") Then
            TotalValue = CDbl(Do_) + CDbl(Fun) / 60 + CDbl(Byo) / (60 ^ 2)
        Else
            TotalValue = CDbl(Do_) - CDbl(Fun) / 60 - CDbl(Byo) / (60 ^ 2)
        End If

        If TotalValue >= _min AndAlso TotalValue <= _max Then
            Return TotalValue
        End If

        Return CNST_NG_VALUE

    End Function

#End Region

#Region "キーを押し上げたとき"

    ''' <summary>
    ''' Enter moves from degrees to minutes to seconds. Backspace in an empty box moves back one box
    ''' with the caret at the end.
    ''' </summary>
    Private Sub txtBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtByo.KeyDown, txtFun.KeyDown, txtDo.KeyDown

        If sender Is txtByo Then

            If e.KeyCode = Keys.Enter Then
                ' EnterByo fires only when the current entry gave a value in range.
                If _do <> CNST_NG_VALUE Then
                    RaiseEvent EnterByo()
                End If
            End If

            If e.KeyCode = Keys.Back Then
                If CType(sender, TextBox).Text = "" Then
                    txtFun.Focus()
                    txtFun.SelectionStart = txtFun.Text.Length
                End If
            End If

        ElseIf sender Is txtFun Then

            If e.KeyCode = Keys.Back Then
                If CType(sender, TextBox).Text = "" Then
                    txtDo.Focus()
                    txtDo.SelectionStart = txtDo.Text.Length
                End If
            End If

            If e.KeyCode = Keys.Enter Then
                txtByo.Focus()
                txtByo.SelectionStart = txtByo.Text.Length
            End If

        ElseIf sender Is txtDo Then

            If e.KeyCode = Keys.Enter Then
                txtFun.Focus()
                txtFun.SelectionStart = txtFun.Text.Length
            End If

        End If

    End Sub

#End Region

#Region "キーを押したとき"

    ''' <summary>
    ''' Setting Handled cancels the character, but the code below still runs and _preValue is saved
    ''' either way.
    ''' </summary>
    Private Sub txtBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtByo.KeyPress, txtFun.KeyPress, txtDo.KeyPress

        '0-9、BS、マイナス、ドット以外の入力をキャンセル
        If (e.KeyChar < "0"c Or e.KeyChar > "9"c) And e.KeyChar <> vbBack And e.KeyChar <> "-"c And e.KeyChar <> "."c Then
            e.Handled = True
        End If

        '秒テキスト以外でドットが入力されたら拒絶
        If e.KeyChar = "."c Then
            If sender Is txtDo OrElse sender Is txtFun Then
                e.Handled = True
            End If
            '秒テキストでバックスペースで空にした後にドットを入力させない
            If sender Is txtByo AndAlso txtByo.Text.Length = 0 Then
                e.Handled = True
            End If
            '秒テキストで二個以上ドットを入れさせない
            If sender Is txtByo AndAlso txtByo.Text.IndexOf("."c) <> -1 Then
                e.Handled = True
            End If
        End If

        If e.KeyChar = "-"c Then
            If sender Is txtFun OrElse sender Is txtByo Then
                e.Handled = True
            End If
            ' A minus is only accepted with the caret at the start of the degree box.
            If sender Is txtDo AndAlso txtDo.SelectionStart <> 0 Then
                e.Handled = True
            End If
        End If

        ' Backspace keeps the previous snapshot, so a revert after deleting restores the text from
        ' the last other key press.
        If e.KeyChar = vbBack Then
            Exit Sub
        End If

        _preValue = CType(sender, TextBox).Text

    End Sub

#End Region

#Region "テキストが変ったとき"

    ''' <summary>
    ''' Assigning Text during a revert fires this handler again with the restored text.
    ''' </summary>
    Private Sub txtBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtByo.TextChanged, txtFun.TextChanged, txtDo.TextChanged

        If Not IsOKHani(txtDo.Text, txtFun.Text, txtByo.Text) Then
            CType(sender, TextBox).Text = _preValue
            CType(sender, TextBox).SelectionStart = _preValue.Length
        End If

        ' Recomputed even after a revert, so D always reflects what the boxes now show.
        _do = Math.Round(GetValue(txtDo.Text, txtFun.Text, txtByo.Text), 8, MidpointRounding.AwayFromZero)
        RaiseEvent ChangeValue()

        If sender Is txtDo Then

            If txtDo.Text.StartsWith("-") Then
                ' With a minus, the sign takes the extra place, so the box is full at MaxLength.
                ' For example, with doLength 3 and useMinus, "-123" fills 4 places.
                If txtDo.MaxLength = txtDo.Text.Length Then
                    txtFun.Focus()
                    txtFun.SelectionStart = txtFun.Text.Length
                End If
            Else
                ' Without a minus sign, the field counts as full one character earlier when
                ' MaxLength includes a place for the sign.
                If txtDo.MaxLength - If(_useMinus, 1, 0) = txtDo.Text.Length Then
                    txtFun.Focus()
                    txtFun.SelectionStart = txtFun.Text.Length
                End If
            End If

        End If

        If sender Is txtFun Then

            ' Focus moves to seconds once minutes reach their MaxLength.
            If txtFun.MaxLength = txtFun.Text.Length Then
                txtByo.Focus()
                txtByo.SelectionStart = txtByo.Text.Length
            End If

        End If

        If sender Is txtByo Then

            ' FullByo tells the container that the seconds box reached its MaxLength; focus stays
            ' where it is.
            If txtByo.MaxLength = txtByo.Text.Length Then
                RaiseEvent FullByo()
            End If

        End If

    End Sub

#End Region

End Class
