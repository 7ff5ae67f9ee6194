''' <summary>
''' Base for the validators. A subclass fills ResultString in Validate, and ValidateWithForm runs
''' Validate and shows any messages in FrmValidateResult as a modal dialog. When there are no
''' messages, it returns OK without showing a dialog. isDefault decides whether the form shows the
''' basic-failure label or the detailed-failure label.
''' </summary>
Public MustInherit Class clsValidateBase
    Private _resultString As String
    Private _isDefault As Boolean = False
    Public MustOverride Sub Validate()

    Public Overridable Function ValidateWithForm(ByRef parentForm As Form, ByVal Buttons As ValidateBaseButtons) As DialogResult
        Me.Validate()
        ' VB's string equality treats Nothing as equal to "", so a result that was never set also
        ' counts as passing here.
        If _resultString = "" Then
            Return DialogResult.OK
        End If
        Dim form As New FrmValidateResult()
        form.txtResult.Text = _resultString
        ' OKOnly shows only the OK panel. Any other value shows the OK/Cancel panel and the save
        ' label.
        If Buttons = ValidateBaseButtons.OKOnly Then
            form.pnlOK.Visible = True
            form.pnlOKCancel.Visible = False
            form.lblSave.Visible = False
        Else
            form.pnlOK.Visible = False
            form.pnlOKCancel.Visible = True
            form.lblSave.Visible = True
        End If
        form.lblKihonNG.Visible = _isDefault
        form.lblSyosaiNG.Visible = Not _isDefault
        ' Assigning to the function name sets the return value. The form is disposed only after
        ' the modal dialog has closed.
        ValidateWithForm = form.ShowDialog(parentForm)
        form.Dispose()
    End Function

    Public Property isDefault() As Boolean
        Get
            Return _isDefault
        End Get
        Set(ByVal value As Boolean)
            _isDefault = value
        End Set
    End Property

    Public Property ResultString() As String
        Get
            Return _resultString
        End Get
        Set(ByVal value As String)
            _resultString = value
        End Set
    End Property
End Class
