' Text box control that keeps its text in step with an XML node held by the base class. setXMLNode
' loads the node's text into the box, and every edit writes back through TextChanged. TextChanged
' also creates the node on first edit if none exists, and sets the input flag by whether the text
' is empty. Enter and Leave pass the control to recordClass as start and end values.
Imports System.ComponentModel

Public Class ucText
    Inherits ucControlCommon

    Private Const CNST_TEXT_HEIGHT_DEFAULT As Integer = 20
    Private _multiLine As Boolean = False
    ''' <summary>
    ''' Height applied to the control; 20 unless multi-line mode took the text box's own height.
    ''' </summary>
    Private _txtHeight As Integer = CNST_TEXT_HEIGHT_DEFAULT

    <Description("TextのMultiLineプロパティ"), _
       Browsable(True), _
       DefaultValue(False)> _
    Public Property AddPropMultiLine() As Boolean
        Get
            Return _multiLine
        End Get
        Set(ByVal val As Boolean)
            _multiLine = val
            ' Single-line mode always resets to 20. Multi-line mode reads the text box height
            ' before Multiline is switched on, so the control keeps its current size.
            If _multiLine = False Then
                _txtHeight = CNST_TEXT_HEIGHT_DEFAULT
            Else
                _txtHeight = Me.txtText.Height
            End If
            Me.txtText.Multiline = _multiLine
            Me.Height = _txtHeight
        End Set
    End Property

    Public Overrides Property AddPropEnabeld() As Boolean
        Get
            Return MyBase.AddPropEnabeld
        End Get
        Set(ByVal val As Boolean)
            MyBase.AddPropEnabeld = val
            ' The text box follows the value the base property ends up holding.
            Me.txtText.Enabled = MyBase.AddPropEnabeld
        End Set
    End Property

    Public Overrides Sub setXMLNode(ByRef xmlDoc As clsXmlDocment)
        MyBase.setXMLNode(xmlDoc)
        If Not currentNode Is Nothing Then
            txtText.Text = currentNode.InnerText
        Else
            ' Clearing the text can raise TextChanged, so the input flag is forced off afterwards.
            txtText.Text = ""
            Me.AddPropInput = False
        End If
    End Sub

    Public Overrides Function getValue() As String
        Return txtText.Text
    End Function

    Public Overrides Sub CopyValue(ByRef originControl As ucControlCommon)
        ' A source of any other control type is ignored without error.
        If Not TypeOf originControl Is ucText Then Exit Sub
        txtText.Text = CType(originControl, ucText).txtText.Text
    End Sub

    Public Overrides Sub initializeValue()
        ' An empty initial value or a missing node leaves everything unchanged.
        If MyBase.AddPropInitializeValue <> "" Then
            If currentNode Is Nothing Then Exit Sub

            txtText.Text = MyBase.AddPropInitializeValue
            currentNode.InnerText = txtText.Text
            Me.AddPropInput = True
        End If

    End Sub

    Private Sub txtText_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtText.Enter
        Call RaiseMessage()

        If recordClass Is Nothing = False Then
            recordClass.setStartValue(Me)
        End If

        If txtText.Text <> "" Then
            ' Puts the caret after the existing text rather than selecting it.
            txtText.SelectionStart = txtText.Text.Length
        End If

    End Sub

    Private Sub txtText_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtText.Leave
        If recordClass Is Nothing = False Then
            recordClass.setEndValue(Me)
        End If
    End Sub

    Private Sub txtText_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtText.TextChanged

        If currentNode Is Nothing Then
            createXMLNode()
        End If

        ' If no node could be created, the edit is kept only in the box.
        If currentNode Is Nothing Then Exit Sub

        currentNode.InnerText = txtText.Text

        If txtText.Text = "" Then
            Me.AddPropInput = False
        Else
            Me.AddPropInput = True
        End If

    End Sub

End Class
