' Checks one ucCommon screen for required fields that are left empty and builds one message line
' for each of them. Validate clears the previous result, and CheckInput walks the whole control
' tree recursively. CheckInput collects every visible ucControlCommon that shows its required
' marker and has no input. The matches are stored in a sorted dictionary, so the message lines
' come out in screen position order. ValidateWithForm adds a success box on top of the base dialog
' flow.
Imports System.Collections.Generic

Public Class clsDefaultValidater
    Inherits clsValidateBase
    Private _ucCommon As ucCommon
    ''' <summary>
    ''' A SortedDictionary is used so that iteration follows key order, which is screen position.
    ''' Validate clears it on every run.
    ''' </summary>
    Private _checkControls As IDictionary(Of String, ucControlCommon) = New SortedDictionary(Of String, ucControlCommon)

    Public Sub New()
        ' Setting isDefault to True makes the base dialog show lblKihonNG instead of lblSyosaiNG.
        Me.isDefault = True
    End Sub

    Public Property ucCommon() As ucCommon
        Get
            Return _ucCommon
        End Get
        Set(ByVal value As ucCommon)
            _ucCommon = value
        End Set
    End Property

    Public Overrides Function ValidateWithForm(ByRef parentForm As Form, ByVal Buttons As ValidateBaseButtons) As DialogResult
        Dim retDialogResult As DialogResult = MyBase.ValidateWithForm(parentForm, Buttons)
        ' An empty result means the base class returned OK without opening the result form, so
        ' this box is the only feedback the user gets.
        If Me.ResultString = "" Then
            MessageBox.Show("メタデータは正しく入力されています。", "検査", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        Return retDialogResult
    End Function

    Public Overrides Sub Validate()
        ' Without a screen there is nothing to walk, and ResultString keeps whatever it held
        ' before.
        If _ucCommon Is Nothing Then Exit Sub
        Me.ResultString = ""
        _checkControls.Clear()
        CheckInput(Me.ucCommon.Controls)
        ' Entries come out in key order, which is top-to-bottom and then left-to-right.
        For Each tmpPair As KeyValuePair(Of String, ucControlCommon) In _checkControls
            If Not tmpPair.Value Is Nothing Then
                Me.ResultString = Me.ResultString & "[" & tmpPair.Value.AddPropLabelCaption & "]は入力されていません。" & Environment.NewLine
            End If
        Next
    End Sub

    Private Sub CheckInput(ByRef targetControls As Control.ControlCollection)
        ' Recursion goes into every child, including the children of matched controls, so required
        ' fields nested in containers are found too.
        For Each childControl As Control In targetControls
            If TypeOf childControl Is ucControlCommon Then
                If Not DirectCast(childControl, ucControlCommon).AddPropInput AndAlso DirectCast(childControl, ucControlCommon).AddPropMustPictureVisible AndAlso childControl.Visible Then
                    ' Key is Y then X, padded to five digits, so string order matches
                    ' top-to-bottom then left-to-right, then the order found. For example Y=120,
                    ' X=35 as the third control gives "00120-00035-00002".
                    Me._checkControls.Add(childControl.Location.Y.ToString("00000") & "-" & childControl.Location.X.ToString("00000") & "-" & Me._checkControls.Count.ToString("00000"), DirectCast(childControl, ucControlCommon))
                End If
            End If
            '子コントロールを再起処理
            CheckInput(childControl.Controls)
        Next
    End Sub
End Class
