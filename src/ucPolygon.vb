''' <summary>
''' Edits a list of X,Y points in a two-column grid and keeps them in step with the text of an XML
''' node, written as space-separated "x,y" pairs. setXMLNode parses the node into two dictionaries
''' keyed by row index, and setRowDatasToDataGridView copies them into the grid. Grid edits flow
''' back into the dictionaries through DataGridTextChanged, UserDeletedRow and Leave. Each of these
''' paths ends in setNodes, which rewrites the node text from the dictionaries and then sets
''' AddPropInput through ChangeInputPicture. The X and Y dictionaries must hold the same keys from 0
''' to Count-1, because every loop reads both by the same index.
''' </summary>
Public Class ucPolygon
#Region "invisible Properties"
    ''' <summary>
    ''' The grid's editing TextBox, captured in EditingControlShowing; it stays Nothing until the
    ''' first cell edit starts, which is why CellLeave checks it.
    ''' </summary>
    Private _DataGridText As TextBox
    ''' <summary>
    ''' X values by grid row index; _RowDatasY holds the Y values under the same keys.
    ''' </summary>
    Private _RowDatasX As IDictionary(Of Integer, String) = New Dictionary(Of Integer, String)
    Private _RowDatasY As IDictionary(Of Integer, String) = New Dictionary(Of Integer, String)
#End Region

#Region "visible Properties"
#End Region


#Region "Const"
    Private Const CNST_COLNO_X As Integer = 0
    Private Const CNST_COLNO_Y As Integer = 1
#End Region
#Region "independence Properties"
    Public Overrides Property AddPropMustPictureVisible() As Boolean
        Set(ByVal value As Boolean)
            MyBase.AddPropMustPictureVisible = value
            Panel1.Location = New System.Drawing.Point(0, 26)
            Panel1.Width = Me.Width
        End Set
        Get
            Return MyBase.AddPropMustPictureVisible()
        End Get
    End Property
    Public Overrides Property AddPropEnabeld() As Boolean
        Set(ByVal value As Boolean)
            MyBase.AddPropEnabeld = value
            DataGridView1.Enabled = MyBase.AddPropEnabeld
        End Set
        Get
            Return MyBase.AddPropEnabeld
        End Get
    End Property
    <System.ComponentModel.Browsable(False)> _
    Public Property RowDatasX() As IDictionary(Of Integer, String)
        Get
            Return _RowDatasX
        End Get
        Set(ByVal value As IDictionary(Of Integer, String))
            ' Assigning does not refresh the grid or the node; setRowDatasToDataGridView does
            ' that.
            _RowDatasX = value

        End Set
    End Property
    <System.ComponentModel.Browsable(False)> _
    Public Property RowDatasy() As IDictionary(Of Integer, String)
        Get
            Return _RowDatasY
        End Get
        Set(ByVal value As IDictionary(Of Integer, String))
            _RowDatasY = value

        End Set
    End Property
#End Region
#Region "dependence Properties"
    Public Sub setRowDatasToDataGridView()
        Me.DataGridView1.Rows.Clear()
        ' With no points the grid stays empty, but setNodes still runs, so an existing node is
        ' emptied and AddPropInput turns False.
        If (_RowDatasX.Count < 1) Then
            setNodes()
            Return
        End If

        ' Adds Count rows in one call so that grid row i lines up with key i; a key missing from
        ' either dictionary throws in this loop.
        Me.DataGridView1.Rows.Add(_RowDatasX.Count)
        For i As Integer = 0 To _RowDatasX.Count - 1
            Me.DataGridView1.Rows(i).Cells(CNST_COLNO_X).Value = _RowDatasX(i)
            Me.DataGridView1.Rows(i).Cells(CNST_COLNO_Y).Value = _RowDatasY(i)
        Next
        setNodes()
    End Sub
    Public Overrides Sub setXMLNode(ByRef xmlDoc As clsXmlDocment)
        MyBase.setXMLNode(xmlDoc)
        ' Without a node, the dictionaries and the grid keep what they held before; only the input
        ' flag is reset.
        If (currentNode Is Nothing) Then
            Me.AddPropInput = False
            Return
        End If
        _RowDatasX.Clear()
        _RowDatasY.Clear()
        If (currentNode.InnerText = "") Then
            setRowDatasToDataGridView()
            Return
        End If


        '0.XPosition 0.YPosition 1.XPosition 1.YPosition    "
        'のような値がくる
        Dim vals() As String = currentNode.InnerText.Split(" ")
        Dim vals2() As String
        Dim i As Integer = 0
        For Each val As String In vals
            'ポイントの数だけ
            vals2 = val.Split(",")
            ' Only tokens with exactly one comma become points, and i advances only for them,
            ' which keeps the keys contiguous; empty tokens from repeated spaces are skipped too.
            ' For "1,2 3,4 5" the points are 0=(1,2) and 1=(3,4), and setNodes then rewrites the
            ' node as "1,2 3,4".
            If (vals2.GetUpperBound(0) = 1) Then
                _RowDatasX.Add(i, vals2(0))
                _RowDatasY.Add(i, vals2(1))
                i += 1
            End If
        Next
        setRowDatasToDataGridView()

        Return
    End Sub
    Public Overrides Function getValue() As String
        Dim retName As String = ""
        '0.XPosition 0.YPosition 1.XPosition 1.YPosition    "
        'のようにする。
        For i As Integer = 0 To _RowDatasX.Count - 1
            ' For X {1,3} and Y {2,4} this builds " 1,2 3,4", and Trim drops the leading space.
            retName &= " " & _RowDatasX(i) & "," & _RowDatasY(i)
        Next
        Return retName.Trim

    End Function

    Public Overrides Sub CopyValue(ByRef originControl As ucControlCommon)
        _RowDatasX.Clear()
        _RowDatasY.Clear()

        ' The origin must be a ucPolygon; this conversion throws for any other ucControlCommon.
        Dim originControl2 As ucPolygon = originControl
        For i As Integer = 0 To originControl2.RowDatasX.Count - 1
            _RowDatasX.Add(i, originControl2.RowDatasX(i))
            _RowDatasY.Add(i, originControl2.RowDatasy(i))
        Next
        setRowDatasToDataGridView()
    End Sub

    Public Overrides Sub initializeValue()

    End Sub
#End Region
#Region "Event"

    Private Sub DataGridView1_CellLeave(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellLeave
        If (_DataGridText Is Nothing) Then Return
        If (_DataGridText.Text.Length <> 0) Then


            ' While typing, DataGridTextChanged lets a trailing "." or a lone "-" stand; on
            ' leaving the cell one such character is removed, so "1." becomes "1". Assigning Text
            ' raises TextChanged, so DataGridTextChanged runs again on the shortened text.
            If (_DataGridText.Text.Substring(_DataGridText.Text.Length - 1) = "." _
                Or _DataGridText.Text.Substring(_DataGridText.Text.Length - 1) = "-") Then
                _DataGridText.Text = _DataGridText.Text.Substring(0, _DataGridText.Text.Length - 1)
            End If
        End If
    End Sub

    Private Sub DataGridView1_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles DataGridView1.EditingControlShowing

        ' DirectCast assumes both columns edit through a TextBox.
        _DataGridText = DirectCast(e.Control, TextBox)
        ' The grid reuses one editing box, so the handler is taken off before it is added.
        RemoveHandler _DataGridText.TextChanged, AddressOf DataGridTextChanged
        AddHandler _DataGridText.TextChanged, AddressOf DataGridTextChanged

    End Sub

    Private Sub DataGridView1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.Enter
        RaiseMessage()
        If (Not recordClass Is Nothing) Then
            recordClass.setStartValue(Me)
        End If

    End Sub

    Private Sub DataGridView1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.Leave
        If (_RowDatasX.Count >= 1) Then
            ' A last pair with both values empty would add a trailing " ," to the node: X {1,""}
            ' and Y {2,""} give "1,2 ,", and after this removal they give "1,2". Only the single
            ' last pair is checked.
            If (_RowDatasX(_RowDatasX.Count - 1) = "" And _RowDatasY(_RowDatasY.Count - 1) = "") Then
                _RowDatasX.Remove(_RowDatasX.Count - 1)
                _RowDatasY.Remove(_RowDatasY.Count - 1)
                setNodes()

            End If

        End If
        If (Not recordClass Is Nothing) Then
            recordClass.setEndValue(Me)
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the dictionaries from the grid so the keys are contiguous again after a row is
    ''' deleted from the middle, then the node. Count - 2 skips the new-row placeholder.
    ''' </summary>
    Private Sub DataGridView1_UserDeletedRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles DataGridView1.UserDeletedRow

        _RowDatasX.Clear()
        _RowDatasY.Clear()

        For i As Integer = 0 To Me.DataGridView1.Rows.Count - 2
            ' Convert.ToString turns a blank cell's Nothing into "", so blank cells become empty
            ' entries.
            _RowDatasX.Add(i, Convert.ToString(Me.DataGridView1.Rows(i).Cells(CNST_COLNO_X).Value))
            _RowDatasY.Add(i, Convert.ToString(Me.DataGridView1.Rows(i).Cells(CNST_COLNO_Y).Value))
        Next
        setNodes()

    End Sub

    Private Sub DataGridTextChanged(ByVal sender As Object, ByVal e As EventArgs)

        ' Without a current cell there is no row to store the text in.
        If (Me.DataGridView1.CurrentCell Is Nothing) Then Return

        Dim iErrCheck As Double
        Dim inputTemp As String = _DataGridText.Text
        ' Removes characters from the end until the rest parses as a Double in the current
        ' culture, is a lone "-", or is empty; "12a" leaves "12". A trailing "." survives because
        ' "1." parses.
        Do While (inputTemp.Length <> 0)
            If (Double.TryParse(inputTemp, iErrCheck) Or inputTemp = "-") Then
                Exit Do
            End If
            inputTemp = inputTemp.Substring(0, inputTemp.Length - 1)
        Loop

        _DataGridText.Text = inputTemp
        _DataGridText.SelectionStart = inputTemp.Length

        ' The first keystroke in a new row creates both keys together, so X and Y stay paired. Rows
        ' above it that hold no key, such as an empty last row dropped on leaving, get empty ones.
        Do While (Not _RowDatasX.ContainsKey(Me.DataGridView1.CurrentCell.RowIndex))
            ' With keys 0 and 1 present and typing in row 3, keys 2 and 3 are added empty to both
            ' dictionaries before the value is stored.
            _RowDatasX.Add(_RowDatasX.Count, "")
            _RowDatasY.Add(_RowDatasY.Count, "")
        Loop

        If (Me.DataGridView1.CurrentCell.ColumnIndex = CNST_COLNO_X) Then
            _RowDatasX(Me.DataGridView1.CurrentCell.RowIndex) = _DataGridText.Text

        Else
            _RowDatasY(Me.DataGridView1.CurrentCell.RowIndex) = _DataGridText.Text

        End If
        setNodes()
    End Sub

    Private Sub setNodes()
        If currentNode Is Nothing Then
            ' A node is created only when an XML tag is configured; otherwise nothing is written
            ' and the input flag keeps its value.
            If Me.AddPropXMLTag <> "" Then createXMLNode()
        End If
        If currentNode Is Nothing Then Return
        Dim retName As String = ""

        '0.XPosition 0.YPosition 1.XPosition 1.YPosition    "
        'のようにする。

        For i As Integer = 0 To _RowDatasX.Count - 1
            retName &= " " & _RowDatasX(i) & "," & _RowDatasY(i)
        Next

        '頭の空白を飛ばしてあげて
        If (retName.Length >= 1) Then
            currentNode.InnerText = retName.Substring(1)
        Else
            currentNode.InnerText = ""

        End If
        ChangeInputPicture()
    End Sub

    ''' <summary>
    ''' AndAlso makes sure three keys exist before indexes 0 to 2 are read. Only the first three
    ''' pairs must be filled: X {1,3,5,""} with Y {2,4,6,""} still sets AddPropInput True.
    ''' </summary>
    Private Sub ChangeInputPicture()
        'ポリゴンの場合は3点以上でないといけない。
        If _RowDatasX.Count >= 3 _
            AndAlso (Not _RowDatasX(0) = "" _
            And Not _RowDatasY(0) = "" _
            And Not _RowDatasX(1) = "" _
            And Not _RowDatasY(1) = "" _
            And Not _RowDatasX(2) = "" _
            And Not _RowDatasY(2) = "") Then


            AddPropInput = True
        Else
            AddPropInput = False
        End If

    End Sub

#End Region

End Class
