''' <summary>
''' Runs frm1 in 詳細モード as a user would, through the shared helpers, and checks that the page tree,
''' navigation buttons, scroll bar, XML nodes and simple page react to what is done on the detail
''' pages. Each test starts its own form with StartAdvanced, finds pages by type with Page or Area1,
''' and disposes the form at the end. Application.DoEvents is called after steps whose effect
''' arrives through window messages, such as page changes and focus moves, before the result is
''' read.
''' </summary>
Public Class AdvancedModeTests
    <Fact>
    Public Sub NextWalksEveryPageInOrderAndBackReturnsToStart()
        Dim form = StartAdvanced()
        ' The count takes in every registered panel, also the ones the walk below never reaches.
        Assert.Equal(35, form._panels.Panels.Count)
        Assert.IsType(Of MetadataEditor.ucStart)(form._panels.CurrentPanel)
        ' The first page has nothing before it, so Return starts disabled.
        Assert.False(form.btnReturn.Enabled)

        Dim visited As New List(Of String)
        visited.Add(form._panels.CurrentPanel.Count)
        ' The cap of 40 steps stops the loop if Next never reaches ucEnd, so the test fails on the
        ' assertion below instead of hanging.
        Do Until TypeOf form._panels.CurrentPanel Is MetadataEditor.ucEnd OrElse visited.Count > 40
            form.btnNext.PerformClick()
            Application.DoEvents()
            visited.Add(form._panels.CurrentPanel.Count)
        Loop
        ' Pages on the select pages are shown only once chosen, so the walk skips them.
        Assert.Equal({"1", "2", "3", "4", "10", "11", "15", "16", "18", "20", "24", "32", "33", "34"}, visited.ToArray())
        Assert.True(form.btnOK.Enabled)
        ' On ucEnd, Next is off and OK takes over.
        Assert.False(form.btnNext.Enabled)

        ' One Return per forward step, here 13 clicks for the 14 visited pages, must retrace the
        ' walk back to ucStart.
        For i = 1 To visited.Count - 1
            form.btnReturn.PerformClick()
            Application.DoEvents()
        Next
        Assert.IsType(Of MetadataEditor.ucStart)(form._panels.CurrentPanel)
        form.Dispose()
    End Sub

    <Fact>
    Public Sub TheBottomOfAPageTallerThanTheWindowCanBeScrolledTo()
        Dim form = StartAdvanced()
        ' MinimumSize makes pnlPanel as short as it gets, so the tall area page overflows it.
        form.Size = form.MinimumSize
        Application.DoEvents()
        Dim area = Page(Of MetadataEditor.ucデータの整備範囲_整備範囲の緯度経度)(form)
        form.tvNodes.SelectedNode = form.tvNodes.Nodes("データの整備範囲").Nodes(area.myName)
        Application.DoEvents()

        ' overflow is the part of the page below the panel, in pixels; the reachable scroll range
        ' must equal it exactly.
        Dim overflow = area.MinimumSize.Height - form.pnlPanel.Height
        Assert.True(overflow > 0)
        ' A user can move a scroll bar up to Maximum - LargeChange + 1.
        Assert.Equal(overflow, form.VScrollBar1.Maximum - form.VScrollBar1.LargeChange + 1)
        form.Dispose()
    End Sub

    <Fact>
    Public Sub TickingAnOptionalPageAddsItsNodeAndUntickingRemovesIt()
        Dim form = StartAdvanced()
        Dim choose = Page(Of MetadataEditor.uc概要_その他)(form)
        Dim purpose = Page(Of MetadataEditor.uc概要_目的と状態)(form)
        Dim parent = form.tvNodes.Nodes("データの概要")
        ' Pages handed to a select page get no tree node from AddNewPanel, so this page starts
        ' disabled and outside the tree until it is chosen.
        Assert.False(purpose.ControlEnabled)

        choose.chkMokuteki.Checked = True
        Assert.True(parent.Nodes.ContainsKey(purpose.myName))
        Assert.True(purpose.ControlEnabled)

        choose.chkMokuteki.Checked = False
        Assert.False(parent.Nodes.ContainsKey(purpose.myName))
        Assert.False(purpose.ControlEnabled)
        form.Dispose()
    End Sub

    <Fact>
    Public Sub AValueOnTheSecondTabLandsInTheSecondGroup()
        Dim form = StartAdvanced()
        Dim keywords = Page(Of MetadataEditor.uc概要_記述的キーワード)(form)
        keywords.Uc概要_記述的キーワード_パネル2.ucKeyWordType.cmbCombo.SelectedIndex = 1

        ' Both keyword groups write into one document, so its descriptiveKeywords elements are
        ' read in document order from the combo's own node.
        Dim groups = keywords.Uc概要_記述的キーワード_パネル2.ucKeyWordType.currentNode.OwnerDocument.GetElementsByTagName("descriptiveKeywords")
        Assert.Equal("", groups(0).Item("type").InnerText)
        Assert.Equal("001", groups(1).Item("type").InnerText)
        form.Dispose()
    End Sub

    <Fact>
    Public Sub AValueOnTheAdvancedPageShowsOnTheSimplePage()
        Dim form = StartAdvanced()
        Page(Of MetadataEditor.uc概要_基本情報)(form).ucTitle.txtText.Text = "空間データA"
        form.tsbMode.PerformClick()
        Application.DoEvents()
        Assert.Same(form._panels.DefaultPanel, form._panels.CurrentPanel)
        Assert.Equal("空間データA", SimplePage(form).ucTxtTitle.txtText.Text)
        form.Dispose()
    End Sub

    <Fact>
    Public Sub TreeImagesFollowTheEntryState()
        Dim form = StartAdvanced()
        Dim basic = Page(Of MetadataEditor.uc概要_基本情報)(form)
        Dim node = form.tvNodes.Nodes("データの概要").Nodes(basic.myName)
        Assert.Equal(1, node.ImageIndex)
        FillAdvanced(form)
        Assert.Equal(2, node.ImageIndex)
        ' Emptying one required field is enough to turn the node back to image 1.
        basic.UcYoyaku.txtText.Text = ""
        Assert.Equal(1, node.ImageIndex)
        form.Dispose()
    End Sub

    <Fact>
    Public Sub CopyFillsTheReferenceSystemsFromTheCoverage()
        Dim form = StartAdvanced()
        FillAdvanced(form)
        Dim systems = Page(Of MetadataEditor.uc参照系情報_参照系情報)(form)
        ' The copy takes its values from the coverage page that FillAdvanced filled; the date is
        ' the one that choosing 測量法施行令 puts into ucDate2.
        systems.btnCopy.PerformClick()
        Assert.Equal("JGD2000 / (B,L)", systems.Uc参照系情報_参照系情報_パネル1.ucZahyokei.currentNode.InnerText)
        Assert.Equal("測量法施行令", systems.Uc参照系情報_参照系情報_パネル1.ucSansyokei.currentNode.InnerText)
        Assert.Equal("2011-10-21", systems.Uc参照系情報_参照系情報_パネル1.UcDateOnly1.currentNode.InnerText)
        form.Dispose()
    End Sub

    <Fact>
    Public Sub PointsTypedIntoThePolygonGridSurviveADeletedRowAndEndInTheNode()
        Dim form = StartAdvanced()
        Dim area = Area1(form)
        ' The coverage page is selected in the tree before the polygon button is used.
        form.tvNodes.SelectedNode = form.tvNodes.Nodes("データの整備範囲").Nodes(Page(Of MetadataEditor.ucデータの整備範囲_整備範囲の緯度経度)(form).myName)
        area.tsb境界ポリゴン.PerformClick()
        Dim grid = area.UcPolygon.DataGridView1
        grid.Focus()
        ' type edits a cell as a user does, so the grid's own edit events, not a direct cell
        ' write, update the node.
        Dim type = Sub(row As Integer, column As Integer, text As String)
                       grid.CurrentCell = grid.Rows(row).Cells(column)
                       grid.BeginEdit(True)
                       grid.EditingControl.Text = text
                       grid.EndEdit()
                   End Sub
        type(0, 0, "140.0") : type(0, 1, "36.0") : type(1, 0, "140.1")

        ' Under Mono, CancelEdit on the new row raises UserDeletedRow; the second row's Y is empty.
        grid.CurrentCell = grid.Rows(grid.Rows.Count - 1).Cells(0)
        grid.BeginEdit(True)
        grid.CancelEdit()
        ' The node joins points as "x,y" with spaces between them; the second point has no Y yet,
        ' so it ends in a bare comma.
        Assert.Equal("140.0,36.0 140.1,", area.UcPolygon.currentNode.InnerText)

        type(1, 1, "36.0") : type(2, 0, "140.1") : type(2, 1, "36.1")
        Assert.Equal("140.0,36.0 140.1,36.0 140.1,36.1", area.UcPolygon.currentNode.InnerText)

        ' A point typed into the new row goes again with the row when the edit is cancelled.
        grid.CurrentCell = grid.Rows(3).Cells(0)
        grid.BeginEdit(True)
        grid.EditingControl.Text = "140.2"
        grid.CancelEdit()
        Assert.Equal("140.0,36.0 140.1,36.0 140.1,36.1", area.UcPolygon.currentNode.InnerText)

        ' A last row emptied and left is dropped from the node; a row typed below it still lands.
        type(3, 0, "1") : type(3, 0, "")
        ' Focus leaves the grid and comes back so the grid handles leaving the emptied row before
        ' row 4 is typed.
        area.UcZahyokei2.cmbCombo.Focus() : Application.DoEvents()
        grid.Focus() : Application.DoEvents()
        type(4, 0, "140.2") : type(4, 1, "36.2")
        Assert.Equal("140.0,36.0 140.1,36.0 140.1,36.1 , 140.2,36.2", area.UcPolygon.currentNode.InnerText)
        form.Dispose()
    End Sub
End Class
