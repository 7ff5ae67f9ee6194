''' <summary>
''' Holds a phone-style number in txtText and mirrors it into the current XML node. Each text change
''' passes through txtText_TextChanged, which trims the text from the end until it is acceptable.
''' The handler then creates the node if needed, writes the text into it and sets AddPropInput from
''' whether the text is empty. setXMLNode, initializeValue and CopyValue change txtText.Text, so
''' they reach the node through that same handler; _isClear suppresses it for the clear in
''' setXMLNode.
''' </summary>
Public Class ucTel
    Private Const CNST_PERMIT_CHARS As String = "0123456789-"
    ''' <summary>
    ''' True only during the clear in setXMLNode.
    ''' </summary>
    Private _isClear As Boolean = False

#Region "independence Properties"
    Public Overrides Property AddPropEnabeld() As Boolean
        Set(ByVal value As Boolean)
            MyBase.AddPropEnabeld = value
            txtText.Enabled = MyBase.AddPropEnabeld
        End Set
        Get
            Return MyBase.AddPropEnabeld
        End Get
    End Property


#End Region

#Region "dependence Properties"
    Public Overrides Sub setXMLNode(ByRef xmlDoc As clsXmlDocment)
        MyBase.setXMLNode(xmlDoc)
        If Not Me.currentNode Is Nothing Then
            ' If the stored value changes once filtered, the handler writes the shortened form
            ' back to the node.
            Me.txtText.Text = Me.currentNode.InnerText
        Else
            ' Cleared without TextChanged, which would create an element nobody entered.
            _isClear = True
            txtText.Text = ""
            _isClear = False
            AddPropInput = False
        End If

    End Sub
    Public Overrides Sub initializeValue()
        If AddPropInitializeValue <> "" Then
            If Me.currentNode Is Nothing Then Return
            txtText.Text = AddPropInitializeValue
            ' Read back after the assignment, so the node receives the filtered text.
            currentNode.InnerText = txtText.Text
            AddPropInput = (txtText.Text <> "")
        End If
    End Sub
    Public Overrides Function getValue() As String
        Return txtText.Text
    End Function
    Public Overrides Sub CopyValue(ByRef originControl As ucControlCommon)
        ' Only another ucTel is copied from; for other types nothing changes.
        If TypeOf originControl Is ucTel Then _
            txtText.Text = CType(originControl, ucTel).txtText.Text


    End Sub
#End Region

#Region "Event"
    Private Sub txtText_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtText.Enter
        RaiseMessage()
        If (Not recordClass Is Nothing) Then
            recordClass.setStartValue(Me)
        End If

        If txtText.Text <> "" Then
            txtText.SelectionStart = txtText.Text.Length
        End If

    End Sub


    Private Sub txtText_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtText.Leave

        If (Not recordClass Is Nothing) Then
            recordClass.setEndValue(Me)
        End If

    End Sub
    Private Sub txtText_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtText.TextChanged
        If _isClear Then Return

        Dim iTmp As Integer
        Dim ok As Boolean
        Dim inputTemp As String = txtText.Text
        Do While (inputTemp.Length <> 0)
            ok = False
            ' A segment between hyphens fails when it is non-empty and not an Integer, or when it
            ' is longer than five characters: "03-123456" becomes "03-12345". Consecutive hyphens
            ' give empty segments, which pass.
            For Each junk As String In inputTemp.Split("-")
                If Not Integer.TryParse(junk, iTmp) And junk <> "" Then
                    ok = True
                    Exit For
                Else
                    If junk.Length > 5 Then
                        ok = True
                        Exit For
                    End If
                End If
            Next
            If Not ok Then Exit Do
            inputTemp = inputTemp.Substring(0, inputTemp.Length - 1)

        Loop
        txtText.Text = inputTemp
        txtText.SelectionStart = inputTemp.Length
        ' If no node can be created, the text stays filtered but nothing is stored and
        ' AddPropInput keeps its value.
        If currentNode Is Nothing Then
            createXMLNode()
        End If

        If currentNode Is Nothing Then Return
        currentNode.InnerText = txtText.Text

        If txtText.Text = "" Then
            AddPropInput = False

        Else
            AddPropInput = True
        End If

    End Sub

#End Region
End Class
