''' <summary>
''' Edits one number in a text box and writes it to the bound XML element on every change. Each
''' change is cut back from the end until it parses as the chosen type within AddPropMinValue and
''' AddPropMaxValue. The result is then stored as the element's text, and the element is created
''' first if none is bound. The input flag follows whether the box is empty, and leaving the box
''' drops a trailing point or minus sign. _isClear lets setXMLNode empty the box without that write.
''' </summary>
Public Class ucNumberText
    Inherits MetadataEditor.ucControlCommon

#Region "属性"

    <System.ComponentModel.Browsable(True), System.ComponentModel.Description("数値の最大値を示します。")> _
    Public Property AddPropMaxValue() As Double
        Get
            Return _maxValue
        End Get
        Set(ByVal value As Double)
            _maxValue = value
        End Set
    End Property
    ''' <summary>
    ''' Both limits are inclusive and default to the Integer range, even when the type is Double.
    ''' </summary>
    Private _maxValue As Double = Integer.MaxValue

    <System.ComponentModel.Browsable(True), System.ComponentModel.Description("数値の最小値を示します。")> _
    Public Property AddPropMinValue() As Double
        Get
            Return _minValue
        End Get
        Set(ByVal value As Double)
            _minValue = value
        End Set
    End Property
    Private _minValue As Double = Integer.MinValue

    ''' <summary>
    ''' True only while setXMLNode clears the box, so that TextChanged skips filtering and writing.
    ''' </summary>
    Private _isClear As Boolean = False

    <System.ComponentModel.Browsable(True), System.ComponentModel.Description("数値の型を示します。")> _
    Public Property AddPropValueType() As enmNumberTextValueType
        Get
            Return _valueType
        End Get
        Set(ByVal value As enmNumberTextValueType)
            _valueType = value
        End Set
    End Property
    ''' <summary>
    ''' Double by default, so a decimal point is accepted unless Integer is chosen.
    ''' </summary>
    Private _valueType As enmNumberTextValueType = enmNumberTextValueType.nmDouble

    Public Overrides Property AddPropEnabeld() As Boolean
        Get
            Return MyBase.AddPropEnabeld
        End Get
        Set(ByVal value As Boolean)
            MyBase.AddPropEnabeld = value
            txtText.Enabled = MyBase.AddPropEnabeld
        End Set
    End Property

#End Region

#Region "イベント"

    Public Event GotFocusTextBox(ByVal sender As Object, ByVal e As System.EventArgs)

    Private Sub txtText_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtText.Enter
        RaiseEvent GotFocusTextBox(sender, e)
        RaiseMessage()
        If Me.recordClass IsNot Nothing Then
            Me.recordClass.setStartValue(Me)
        End If

        If txtText.Text <> "" Then
            ' Puts the caret after the last character instead of selecting the text, so typing
            ' appends to it.
            txtText.SelectionStart = txtText.Text.Length
        End If
    End Sub

    Private Sub txtText_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtText.Leave

        ' An unfinished number such as "12." becomes "12", and a lone "-" becomes empty. The
        ' change runs through TextChanged, which writes it to the element before the end value is
        ' recorded.
        If txtText.Text.Length <> 0 AndAlso (txtText.Text.Substring(txtText.Text.Length - 1) = "." Or txtText.Text.Substring(txtText.Text.Length - 1) = "-") Then
            txtText.Text = txtText.Text.Substring(0, txtText.Text.Length - 1)
        End If

        If Me.recordClass IsNot Nothing Then
            Me.recordClass.setEndValue(Me)
        End If
    End Sub

    Private Sub txtText_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtText.TextChanged

        If _isClear Then
            Exit Sub
        End If

        Dim value As String = txtText.Text
        
        ' Drops the last character until the rest parses and lies within the limits, or is empty.
        ' With a max of 100, pasting "1005" leaves "100". A lone "-" survives only when 0 is in
        ' range, because a failed TryParse leaves the number at 0. Below a minimum above 1, a
        ' number from 1 up is kept, so that the digits of a valid one can be typed in turn.
        Do While value.Length <> 0
            Dim w1 As Double
            Dim w2 As Integer
            If _valueType = enmNumberTextValueType.nmDouble AndAlso (Double.TryParse(value, w1) Or value = "-") Then
                If (_minValue <= w1 Or 1 <= w1) And w1 <= _maxValue Then
                    Exit Do
                End If
            ElseIf _valueType = enmNumberTextValueType.nmInteger AndAlso (Integer.TryParse(value, w2) Or value = "-") Then
                If (_minValue <= w2 Or 1 <= w2) And w2 <= _maxValue Then

                    Exit Do
                End If
            End If
            value = value.Substring(0, value.Length - 1)
        Loop
        ' Writing the shortened text back and moving the caret to its end keeps typing at the end
        ' after a character was refused.
        txtText.Text = value
        txtText.SelectionStart = value.Length

        ' The element is created on the first input, so a box that is never typed in leaves the
        ' document without it.
        If currentNode Is Nothing Then
            createXMLNode()
        End If

        If Me.currentNode Is Nothing Then Exit Sub

        Me.currentNode.InnerText = txtText.Text
        If txtText.Text = "" Then
            MyBase.AddPropInput = False
        Else
            MyBase.AddPropInput = True
        End If
    End Sub

#End Region

#Region "パブリックメソッド"
    Public Overrides Sub setXMLNode(ByRef xmlDoc As clsXmlDocment)
        MyBase.setXMLNode(xmlDoc)
        If Me.currentNode IsNot Nothing Then
            ' Setting the text runs TextChanged, which filters the stored value against the limits
            ' and writes the result back to the element.
            txtText.Text = Me.currentNode.InnerText
        Else
            ' Cleared without TextChanged, which would create an element nobody entered.
            _isClear = True
            txtText.Text = ""
            _isClear = False
            MyBase.AddPropInput = False
        End If
    End Sub

    Public Overrides Function getValue() As String
        Return txtText.Text
    End Function

    Public Overrides Sub CopyValue(ByRef originControl As MetadataEditor.ucControlCommon)
        If TypeOf originControl Is ucNumberText Then
            ' Only the text of another number box is copied; the assignment runs through
            ' TextChanged, so it is filtered and written to this control's element.
            Me.txtText.Text = DirectCast(originControl, ucNumberText).txtText.Text
        End If
    End Sub

    Public Overrides Sub initializeValue()
        If MyBase.AddPropInitializeValue <> "" Then
            If Me.currentNode Is Nothing Then Exit Sub
            ' Setting the text runs the filter and the write in TextChanged; the next line stores
            ' the resulting text again.
            txtText.Text = MyBase.AddPropInitializeValue
            Me.currentNode.InnerText = txtText.Text
            MyBase.AddPropInput = True
        End If
    End Sub
#End Region

End Class
