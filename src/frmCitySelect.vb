''' <summary>
''' Pairs two linked combo boxes into a single picker. setCodeList loads the distinct code values of
''' a Code list into cmbPref, and choosing one fills cmbCity with the matching value entries. OK
''' joins both texts into textValue, raises OnChangeValue and hides the form. Setting textValue
''' works the other way, splitting a string and selecting both boxes, so setCodeList has to run
''' first.
''' </summary>
Public Class frmCitySelect
    Public Event OnChangeValue()
    Private _value As String
    Private _codeList As IList(Of Code)
    Public Property textValue() As String
        Get
            Return _value
        End Get
        Set(ByVal vValue As String)
            setValue(vValue)
        End Set
    End Property

    ''' <summary>
    ''' Each distinct code is added once. The list is kept so the selection handler can filter it
    ''' later, and cmbCity stays empty until a prefecture is picked.
    ''' </summary>
    Public Sub setCodeList(ByRef codeList As IList(Of Code))
        _codeList = codeList
        cmbPref.Items.Clear()
        cmbCity.Items.Clear()
        Dim tCode As Code
        For Each tCode In codeList
            If (cmbPref.Items.Contains(tCode.code) = False) Then
                Me.cmbPref.Items.Add(tCode.code)
            End If
        Next
    End Sub

    Private Sub cmbPref_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPref.SelectedIndexChanged
        cmbCity.Items.Clear()
        Dim tCode As Code
        For Each tCode In _codeList
            If cmbPref.Text = tCode.code Then
                cmbCity.Items.Add(tCode.value)
            End If
        Next
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Plain concatenation with no separator, so with no city chosen the result is the
        ' prefecture text alone.
        _value = cmbPref.Text & cmbCity.Text
        RaiseEvent OnChangeValue()
        Me.Hide()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Hides the form without touching _value or raising OnChangeValue, so the previous value
        ' stands.
        Me.Hide()
    End Sub
    ''' <summary>
    ''' The split falls after the prefecture name's suffix (getPrefectureEndIndex): "京都府京都市"
    ''' gives "京都府" and "京都市".
    ''' </summary>
    Private Sub setValue(ByVal value As String)
        Dim lastCharaIndex As Integer = -1
        lastCharaIndex = getPrefectureEndIndex(value)
        If lastCharaIndex = -1 Then
            _value = ""
            Exit Sub
        End If
        If Me.cmbPref.Items.Contains(value.Substring(0, lastCharaIndex + 1)) Then
            ' Selecting the prefecture fires cmbPref_SelectedIndexChanged, which refills cmbCity;
            ' the city lookup below depends on that having happened first.
            Me.cmbPref.SelectedItem = value.Substring(0, lastCharaIndex + 1)
            _value = cmbPref.SelectedItem.ToString
        Else
            _value = ""
            Exit Sub
        End If

        ' If the remainder is not one of that prefecture's cities, _value keeps only the
        ' prefecture part, e.g. "京都府" alone.
        If Me.cmbCity.Items.Contains(value.Substring(lastCharaIndex + 1)) Then
            Me.cmbCity.SelectedItem = value.Substring(lastCharaIndex + 1)
            _value = _value & cmbCity.SelectedItem.ToString
        End If

    End Sub
End Class
