' // Title:Date
' // File:ucDate.vb
Option Strict On

''' <summary>
''' A date entry control made of year, month and day text boxes kept in step with the date picker
''' dtpDate, storing its value in the base class's XML node currentNode as "yyyy-MM-dd". Typing in
''' any box trims the text to a number within that box's limit, then writes the node and the picker
''' only when the three parts form a date whose year is 1900 to 2999 and which lies in the picker's
''' range. setXMLNode, CopyValue, initializeValue and parentChange fill the control from outside. A
''' change to the picker pushes its date back into the boxes, which in turn run Date_TextChanged
''' again. Leaving the control pads month and day, or clears everything when no valid date was
''' recorded, and recordClass is told when an edit starts and ends.
''' </summary>
Public Class ucDate
    '値を保持するための変数。FromParent/Value Only用
    Dim _parentValue As DependentParentValue

    ' 親コントロール値による依存プロパティの設定
    <System.ComponentModel.Browsable(False)> _
    Public Property AddPropDependentParentValue() As DependentParentValue
        Get
            Return _parentValue
        End Get
        Set(ByVal Value As DependentParentValue)
            ' The former parent's event is let go before the new one is taken.
            If _parentValue IsNot Nothing Then RemoveHandler _parentValue.parentControl.EntryChange, AddressOf parentChange
            _parentValue = Value
            ' A Nothing value leaves no parent subscription, so parentChange is no longer called.
            If _parentValue Is Nothing = True Then
                Exit Property
            End If

            'parentValue.parentControlに値が変わった場合に発生するイベントを設定
            AddHandler _parentValue.parentControl.EntryChange, AddressOf parentChange
        End Set
    End Property

    ' 編集の可否
    Public Overrides Property AddPropEnabeld() As Boolean
        Get
            Return MyBase.AddPropEnabeld
        End Get
        Set(ByVal Value As Boolean)
            MyBase.AddPropEnabeld = Value
            ' The picker's enabled state follows whatever the base property holds after the
            ' assignment.
            dtpDate.Enabled = MyBase.AddPropEnabeld
        End Set
    End Property

    ' 初期値
    Public Overrides Property AddPropInitializeValue() As String
        Get
            Return MyBase.AddPropInitializeValue
        End Get
        Set(ByVal Value As String)
            MyBase.AddPropInitializeValue = Value
            Dim s As String
            s = MyBase.AddPropInitializeValue
            Dim dt1 As DateTime
            ' Only text that parses as a date is rewritten with hyphens, e.g. "2020/01/05" becomes
            ' "2020-01-05"; other text such as "NOW" is kept unchanged.
            If DateTime.TryParse(s, dt1) = True Then
                If MyBase.AddPropInitializeValue.IndexOf("/"c) <> -1 Then
                    MyBase.AddPropInitializeValue = MyBase.AddPropInitializeValue.Replace("/", "-")
                End If
            End If
        End Set
    End Property

    ' XMLのセット
    Overrides Sub setXMLNode(ByRef xmlDoc As clsXmlDocment)
        MyBase.setXMLNode(xmlDoc)
        Dim dt1 As DateTime
        ' The node text is shown only if it parses and lies within MinDate..MaxDate, because the
        ' picker rejects a Value outside that range.
        If currentNode Is Nothing = False AndAlso currentNode.InnerText <> "" AndAlso DateTime.TryParse(currentNode.InnerText, dt1) = True _
            AndAlso dtpDate.MinDate <= dt1 AndAlso dtpDate.MaxDate >= dt1 Then
            '有効な日付の場合にコントロールの値を設定
            txtYear.Text = dt1.Year.ToString
            ' Each box assignment runs Date_TextChanged, and setting dtpDate afterwards rewrites
            ' all three boxes through dtpDate_ValueChanged.
            txtMonth.Text = dt1.Month.ToString("00")
            txtDay.Text = dt1.Day.ToString("00")
            dtpDate.Value = dt1
            AddPropInput = True
        Else
            ' Clearing the year box makes Date_TextChanged empty the node and set AddPropInput to
            ' False.
            txtYear.Text = ""
            txtMonth.Text = ""
            txtDay.Text = ""
        End If
    End Sub

    ' コントロールに書式を加えて値を返す
    Overrides Function getValue() As String
        ' Gives zero-padded "yyyy/MM/dd" when the boxes form a date, e.g. "2024", "3", "7" gives
        ' "2024/03/07"; otherwise it returns an empty string.
        Dim s As String = txtYear.Text & "/" & txtMonth.Text & "/" & txtDay.Text
        Dim value As DateTime
        If DateTime.TryParse(s, value) = True Then
            Return String.Format("{0:0000}/{1:00}/{2:00}", Integer.Parse(txtYear.Text), Integer.Parse(txtMonth.Text), Integer.Parse(txtDay.Text))
        Else
            Return ""
        End If
    End Function

    ' 原記述（属性）をコピーする。ComandでCopyくる事がある為
    Overrides Sub CopyValue(ByRef originControl As ucControlCommon)
        ' Only another ucDate can be copied from; any other control is ignored.
        If TypeOf originControl Is ucDate = False Then
            Exit Sub
        End If
        Dim dt As DateTime
        ' The source's formatted value is parsed, and setting the picker fills the boxes through
        ' dtpDate_ValueChanged.
        If DateTime.TryParse(CType(originControl, ucDate).getValue, dt) = True Then
            dtpDate.Value = dt
        Else
            txtYear.Text = ""
            txtMonth.Text = ""
            txtDay.Text = ""
        End If
    End Sub

    ' 初期値の書き込み
    Overrides Sub initializeValue()
        ' Nothing is written without an initial value or a bound node.
        If MyBase.AddPropInitializeValue = "" OrElse currentNode Is Nothing Then
            Exit Sub
        End If
        ' "NOW" in any letter case means today's date; any other text goes to DateTime.Parse,
        ' which throws on text it cannot read.
        If MyBase.AddPropInitializeValue.ToUpper = "NOW" Then
            dtpDate.Value = DateTime.Today
        Else
            dtpDate.Value = DateTime.Parse(MyBase.AddPropInitializeValue)
        End If
        ' The node always receives the hyphen form, e.g. 2024-03-07, whatever padding the boxes
        ' show.
        currentNode.InnerText = dtpDate.Value.Year.ToString("0000") & "-" & dtpDate.Value.Month.ToString("00") & "-" & dtpDate.Value.Day.ToString("00")
        AddPropInput = True
    End Sub

    ' 矢印キーによる入力欄の移動
    Private Sub txtYear_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtYear.KeyDown
        ' The arrow keys step year to month to day and back; Left in the year box and Right in the
        ' day box do nothing.
        If e.KeyCode = Keys.Right Then
            txtMonth.Focus()
        End If
    End Sub

    ' 矢印キーによる入力欄の移動
    Private Sub txtMonth_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtMonth.KeyDown
        If e.KeyCode = Keys.Left Then
            txtYear.Focus()
        ElseIf e.KeyCode = Keys.Right Then
            txtDay.Focus()
        End If
    End Sub

    ' 矢印キーによる入力欄の移動
    Private Sub txtDay_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtDay.KeyDown
        If e.KeyCode = Keys.Left Then
            txtMonth.Focus()
        End If
    End Sub

    ' 年月日変更時の処理
    Private Sub Date_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtDay.TextChanged, txtMonth.TextChanged, txtYear.TextChanged
        ' The node is created on the first edit; if it still cannot be created, the edit is not
        ' stored.
        If currentNode Is Nothing Then
            Me.createXMLNode()
        End If
        If currentNode Is Nothing Then
            Exit Sub
        End If

        Dim st As String = CType(sender, TextBox).Text
        ' Characters are dropped from the end until the text is a non-negative integer within the
        ' box's limit, e.g. "13" in the month box becomes "1", and "ab" ends empty.
        While st.Length <> 0
            Dim x As Integer
            If Integer.TryParse(st, x) = True _
                AndAlso (0 <= x AndAlso _
                ((CType(sender, TextBox).Name = "txtYear" AndAlso x <= 2999) OrElse _
                (CType(sender, TextBox).Name = "txtMonth" AndAlso x <= 12) OrElse _
                (CType(sender, TextBox).Name = "txtDay" AndAlso x <= 31))) Then
                Exit While
            End If
            st = st.Substring(0, st.Length - 1)
        End While

        ' If the text was shortened, this assignment re-enters this handler, which then finds the
        ' text valid and stops trimming.
        CType(sender, TextBox).Text = st

        ' The caret goes to the end so that further typing appends.
        CType(sender, TextBox).SelectionStart = st.Length
        Dim value As DateTime
        Dim year As Integer
        ' The year must be 1900 to 2999 and all three parts must parse together, so "2024/2/30" or
        ' an empty day clears the node.
        If Integer.TryParse(txtYear.Text, year) = True AndAlso 1900 <= year AndAlso year <= 2999 AndAlso DateTime.TryParse(txtYear.Text & "/" & txtMonth.Text & "/" & txtDay.Text, value) = True Then
            ' A date outside the picker's range leaves the previous node text and AddPropInput as
            ' they were.
            If dtpDate.MinDate <= value AndAlso dtpDate.MaxDate >= value Then
                currentNode.InnerText = value.Year.ToString("0000") & "-" & value.Month.ToString("00") & "-" & value.Day.ToString("00")
                dtpDate.Value = value
                AddPropInput = True
            End If
        Else
            currentNode.InnerText = ""
            AddPropInput = False
        End If
    End Sub


    ' 入力欄に入った際の処理
    Private Sub ucDateOnly_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Enter
        Me.RaiseMessage()
        If recordClass Is Nothing = False Then
            ' recordClass receives the control here on entry and again on leave, bracketing the
            ' edit.
            recordClass.setStartValue(Me)
        End If
    End Sub
    ' 入力欄に入った際の処理
    Private Sub ucDateOnly_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Leave
        ' The picker is reset before the boxes are emptied, because the picker change refills the
        ' boxes and the clearing must come last.
        If AddPropInput = False Then
            dtpDate.Value = Now()
            txtYear.Text = ""
            txtMonth.Text = ""
            txtDay.Text = ""
        Else
            ' Month and day are padded to two digits on leaving, e.g. "3" becomes "03".
            txtMonth.Text = Integer.Parse(txtMonth.Text).ToString("00")
            txtDay.Text = Integer.Parse(txtDay.Text).ToString("00")
        End If
        If recordClass Is Nothing = False Then
            recordClass.setEndValue(Me)
        End If
    End Sub
    ' 年月日変更時の処理
    Private Sub txtYear_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtYear.Leave
        Dim x As Integer
        Dim f As Boolean
        ' Non-numeric text and years outside 1900 to 2999 are cleared on leaving the box, the same
        ' range Date_TextChanged accepts.
        If Integer.TryParse(txtYear.Text, x) = True AndAlso 1900 <= x Then
            f = True
        Else
            f = False
        End If
        If f And (x <= 2999) Then

        Else
            txtYear.Text = ""
        End If
    End Sub

    ' 年月日変更時の処理
    Private Sub txtMonth_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMonth.Leave
        Dim x As Integer
        If Integer.TryParse(txtMonth.Text, x) = True Then
            ' Only numeric text is padded, so an empty month stays empty.
            txtMonth.Text = Integer.Parse(txtMonth.Text).ToString("00")
        End If

    End Sub

    ' 年月日変更時の処理
    Private Sub txtDay_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDay.Leave
        Dim x As Integer
        If Integer.TryParse(txtDay.Text, x) = True Then
            txtDay.Text = Integer.Parse(txtDay.Text).ToString("00")
        End If
    End Sub

    ' カレンダーに入った際は日の入力欄へ移動
    Private Sub dtpDate_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpDate.Enter
        ' Input reaching the picker is sent to the day box with the caret at its end, so typing
        ' continues there.
        txtDay.Focus()
        txtDay.SelectionStart = txtDay.TextLength
    End Sub

    ' 年月日変更時の処理
    Private Sub dtpDate_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpDate.ValueChanged
        txtYear.Text = dtpDate.Value.Year.ToString
        ' A box being typed in gets the unpadded number, so typing "1" in the month box is not
        ' turned into "01" mid-entry; the other boxes get two digits.
        If txtMonth.Focused = True Then
            txtMonth.Text = dtpDate.Value.Month.ToString
        Else
            txtMonth.Text = dtpDate.Value.Month.ToString("00")
        End If
        If txtDay.Focused = True Then
            txtDay.Text = dtpDate.Value.Day.ToString
        Else
            txtDay.Text = dtpDate.Value.Day.ToString("00")
        End If
    End Sub

    ' パースから呼ばれる処理。編集しているコントロール以外の値が変更した場合
    ' 項目や文字列が変更されると該当する場合通知される。
    Private Overloads Sub parentChange(ByVal sender As Object, ByVal e As entryEventArgs)
        Dim parentEntryName As String
        'parentValue.parentControlの値が必要（現在の値）
        parentEntryName = _parentValue.parentControl.getValue
        If _parentValue Is Nothing = False AndAlso _parentValue.values.ContainsKey(parentEntryName) = True Then
            '現在の値がvaluesに登録されていればdependentValueにその値が対応している
            '値をdependentValueに設定（必要な場合書式変換）
            AddPropDependentValue = _parentValue.values.Item(parentEntryName)
            Dim dt As DateTime
            ' A mapped date fills the boxes, and Date_TextChanged then updates the node and the
            ' picker; mapped text that is not a date clears the boxes.
            If DateTime.TryParse(AddPropDependentValue, dt) = True Then
                txtYear.Text = dt.Year.ToString
                txtMonth.Text = dt.Month.ToString
                txtDay.Text = dt.Day.ToString()
            Else
                txtYear.Text = ""
                txtMonth.Text = ""
                txtDay.Text = ""
            End If
        ElseIf _parentValue Is Nothing = False Then
            '現在の値がvaluesに登録されていなければ空にする
            txtYear.Text = ""
            txtMonth.Text = ""
            txtDay.Text = ""
        End If
    End Sub

End Class
