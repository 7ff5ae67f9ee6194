''' <summary>
''' Entering the result box puts its caret after the last character.
''' </summary>
Public Class FrmValidateResult

    Private Sub txtResult_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtResult.Enter
        Me.txtResult.SelectionStart = Me.txtResult.Text.Length
    End Sub

End Class
