''' <summary>
''' Exercises the file commands of frm1: saving as XML or CSV, opening JMP, CSV and survey files,
''' New, undo and redo, closing, and finishing through 完了. Dialogs are answered through Answer,
''' called before the click that opens them. Seen keeps each window's text in the order shown, so an
''' index such as Seen(3) points at a given step. Files go to paths from TempPath, which deletes any
''' earlier file of that name. Doc reads the form's private document so a test can change or inspect
''' it directly.
''' </summary>
Public Class FileTests
    ''' <summary>
    ''' Sentence is the text that choosing a JGD2011 system adds to the abstract after a line break.
    ''' </summary>
    Private Const Sentence As String = "座標参照系の測地原子はJGD2011を指定する。JGD2011は、平成23年10月21日時点の測量法施行令（昭和24年政令第322号）第2条及び第3条を典拠とする。"

    <Fact>
    Public Sub SaveAsXmlWritesTheCleanedDocumentInItsCharacterSet()
        Dim form = StartForm()
        FillSimple(form)
        SimplePage(form).UcIkeidoZahyo.cmbCombo.SelectedIndex = 0
        Dim path = TempPath("save.xml")

        ' The first window is the check result; the second is the save dialog, given a path
        ' without extension, and the file is written as save.xml.
        Answer(Press("OK"), ChooseFile(TempPath("save")))
        form.名前を付けて保存ToolStripMenuItem1.PerformClick()
        Assert.Equal(2, Seen.Count)
        ' The save dialog's text holds the file identifier A-1.
        Assert.Contains(" A-1 ", Seen(1))

        Dim bytes = IO.File.ReadAllBytes(path)
        ' The file starts with the UTF-8 byte order mark.
        Assert.Equal({&HEF, &HBB, &HBF}, bytes.Take(3).ToArray())
        Dim saved As New XmlDocument
        saved.Load(path)
        ' This XPath matches elements with no child nodes, so the saved file holds no empty
        ' elements.
        Assert.Empty(saved.SelectNodes("//*[not(node())]"))
        Dim ns As New XmlNamespaceManager(saved.NameTable)
        ns.AddNamespace("j", "http://zgate.gsi.go.jp/ch/jmp/")
        Assert.Equal("A-1", saved.SelectSingleNode("/j:MD_Metadata/j:fileIdentifier", ns).InnerText)
        Assert.Equal(Today.ToString("yyyy-MM-dd"), saved.SelectSingleNode("/j:MD_Metadata/j:dateStamp", ns).InnerText)
        Assert.Equal("要約" & Environment.NewLine & Sentence, saved.SelectSingleNode("//j:abstract", ns).InnerText)
        ' A successful save clears the undo history.
        Assert.False(form.tsbUndo.Enabled)

        ' Setting characterSet to 023 in the document makes the next save write Shift_JIS, as the
        ' declaration and decoded text below show.
        Doc(form).xmlDoc.SelectSingleNode("/*/*[local-name()='characterSet']").InnerText = "023"
        ' Saving to the same path again adds a third window, the overwrite prompt, answered Yes.
        Answer(Press("OK"), ChooseFile(TempPath("save")), Press("Yes"))
        form.名前を付けて保存ToolStripMenuItem1.PerformClick()
        Assert.Contains("ファイル " & path & " は既に存在します。", Seen(2))
        Dim text = IO.File.ReadAllText(path, System.Text.Encoding.GetEncoding("Shift_JIS"))
        Assert.StartsWith("<?xml version=""1.0"" encoding=""shift_jis""?>", text)
        Assert.Contains("<title>作業A</title>", text)

        ' Any other character set writes UTF-8.
        Doc(form).xmlDoc.SelectSingleNode("/*/*[local-name()='characterSet']").InnerText = "022"
        Dim other = TempPath("save2.xml")
        Answer(Press("OK"), ChooseFile(TempPath("save2")))
        form.名前を付けて保存ToolStripMenuItem1.PerformClick()
        Assert.Equal({&HEF, &HBB, &HBF}, IO.File.ReadAllBytes(other).Take(3).ToArray())
        form.Dispose()
    End Sub

    <Fact>
    Public Sub CsvSavedAndOpenedGivesBackTheValuesOfEveryGroup()
        Dim form = StartAdvanced()
        FillAdvanced(form)
        ' The quotes in the title check that CSV quoting survives a save and reopen.
        Page(Of MetadataEditor.uc概要_基本情報)(form).ucTitle.txtText.Text = "空間データ""A"""
        Dim keywords = Page(Of MetadataEditor.uc概要_記述的キーワード)(form)
        keywords.Uc概要_記述的キーワード_パネル1.ucKeyWordType.cmbCombo.SelectedIndex = 2
        keywords.Uc概要_記述的キーワード_パネル2.ucKeyWordType.cmbCombo.SelectedIndex = 5
        Dim path = TempPath("save.csv")

        ' File type 1 in the dialog is CSV, as the save.csv path read below shows.
        Answer(Press("OK"), ChooseFile(TempPath("save"), 1))
        form.名前を付けて保存ToolStripMenuItem1.PerformClick()
        Dim rows = IO.File.ReadAllLines(path, System.Text.Encoding.GetEncoding("Shift_JIS"))
        ' Each row holds the element path, its Japanese label and the quoted value; the second
        ' keyword group keeps its [2] in the path.
        Assert.Contains("MD_Metadata/identificationInfo/MD_DataIdentification/descriptiveKeywords[2]/type,識別情報.データ識別.記述的キーワード.型,""005""", rows)

        ' New empties the pages, so what shows after Open comes from the CSV file.
        form.tsbNew.PerformClick()
        Assert.Equal("", keywords.Uc概要_記述的キーワード_パネル2.ucKeyWordType.cmbCombo.Text)
        Answer(ChooseFile(path, 1))
        form.tsbOpen.PerformClick()
        Assert.Equal("002:場所", keywords.Uc概要_記述的キーワード_パネル1.ucKeyWordType.cmbCombo.Text)
        Assert.Equal("005:主題", keywords.Uc概要_記述的キーワード_パネル2.ucKeyWordType.cmbCombo.Text)
        Assert.Equal("空間データ""A""", Page(Of MetadataEditor.uc概要_基本情報)(form).ucTitle.txtText.Text)
        Assert.Equal("139.9", Area1(form).ucEast.txtText.Text)
        form.Dispose()
    End Sub

    <Fact>
    Public Sub OpeningAJmpFileCopiesItsValuesOntoTheTemplate()
        Dim path = TempPath("open.xml")
        IO.File.WriteAllText(path, "<MD_Metadata xmlns=""http://zgate.gsi.go.jp/ch/jmp/""><fileIdentifier>B-2</fileIdentifier>" &
            "<metadataStandardName>JMP</metadataStandardName><metadataStandardVersion>2.0</metadataStandardVersion>" &
            "<identificationInfo><MD_DataIdentification><citation><title>作業B</title></citation><abstract>要約B" & Environment.NewLine & Sentence & "</abstract>" &
            "<descriptiveKeywords><keyword>道路</keyword><keyword>河川</keyword><keyword>建物</keyword></descriptiveKeywords>" &
            "</MD_DataIdentification></identificationInfo></MD_Metadata>")
        Dim form = StartAdvanced()
        Answer(ChooseFile(path))
        form.tsbOpen.PerformClick()

        Dim simple = SimplePage(form)
        Assert.Equal("作業B", simple.ucTxtTitle.txtText.Text)
        Assert.Equal("B-2", simple.ucMetaDataName.txtText.Text)
        ' The simple page shows the abstract without Sentence, only the part before the line
        ' break.
        Assert.Equal("要約B", simple.ucTxtYoyaku.txtText.Text)
        Dim keyword = Page(Of MetadataEditor.uc概要_記述的キーワード)(form).Uc概要_記述的キーワード_パネル1.ucKeyWord
        ' Three keywords fill the first three of ten comma-separated slots.
        Assert.Equal("道路,河川,建物,,,,,,,", keyword.getValue())
        Assert.Equal("作業B", Doc(form).xmlDoc.GetElementsByTagName("citation")(0).Item("title").InnerText)
        form.Dispose()
    End Sub

    <Fact>
    Public Sub OpenRefusesFilesThatAreNotJmp20()
        Dim other = TempPath("other.xml")
        IO.File.WriteAllText(other, "<MD_Metadata xmlns=""http://zgate.gsi.go.jp/ch/jmp/""><metadataStandardName>JMP</metadataStandardName><metadataStandardVersion>1.0</metadataStandardVersion></MD_Metadata>")
        Dim survey = TempPath("survey.xml")
        IO.File.WriteAllText(survey, "<成果管理><基礎情報></基礎情報></成果管理>", System.Text.Encoding.GetEncoding(932))
        Dim csv = TempPath("other.csv")
        IO.File.WriteAllText(csv, "MD_Metadata/unknown,不明,""x""", System.Text.Encoding.GetEncoding(932))
        Dim form = StartForm()
        SimplePage(form).ucTxtTitle.txtText.Text = "作業A"

        ' Six answers for three opens: each file dialog is followed by one error message, so the
        ' errors are Seen(1), Seen(3) and Seen(5).
        Answer(ChooseFile(other), Press("OK"), ChooseFile(survey), Press("OK"), ChooseFile(csv, 1), Press("OK"))
        form.tsbOpen.PerformClick()
        form.tsbOpen.PerformClick()
        form.tsbOpen.PerformClick()
        Assert.Contains("[" & other & "]は、JMP2.0形式のファイルではありません。", Seen(1))
        Assert.Contains("[" & survey & "]は、測量情報管理ファイルです。", Seen(3))
        Assert.Contains("指定したファイルはサポートしていません。", Seen(5))
        ' After the three refusals, the title typed before is still in its node.
        Assert.Equal("作業A", SimplePage(form).ucTxtTitle.currentNode.InnerText)
        form.Dispose()
    End Sub

    <Fact>
    Public Sub SurveyImportFillsItsFields()
        Dim path = TempPath("survey-import.xml")
        IO.File.WriteAllLines(path, {"<?xml version=""1.0"" encoding=""Shift_JIS""?>", "<成果管理>", "<基礎情報>", "<助言番号>C-3</助言番号>",
            "<作業規程名>作業規程の準則</作業規程名>", "</基礎情報>", "<場所情報>", "<測量区域名>茨城県つくば市</測量区域名>", "</場所情報>",
            "<場所情報>", "<西側境界座標経度>140.1</西側境界座標経度>", "<平面直角座標系>9</平面直角座標系>", "</場所情報>",
            "<測量情報>", "<地図情報レベル>2500</地図情報レベル>", "</測量情報>", "</成果管理>"}, System.Text.Encoding.GetEncoding(932))
        Dim form = StartAdvanced()
        Answer(ChooseFile(path))
        ' Open refuses survey files, so the import has its own menu item.
        form.測量管理ファイルのインポートToolStripMenuItem.PerformClick()

        Assert.Equal("C-3", SimplePage(form).ucMetaDataName.txtText.Text)
        Dim areas = Page(Of MetadataEditor.ucデータの整備範囲_整備範囲の緯度経度)(form)
        Assert.Equal("茨城県つくば市", areas.Ucデータの整備範囲_整備範囲の緯度経度_パネル1.UcCity1.txtText.Text)
        Assert.Equal("140.1", areas.Ucデータの整備範囲_整備範囲の緯度経度_パネル2.ucWest.txtText.Text)
        Assert.Equal("JGD2000 / 9(X,Y)", areas.Ucデータの整備範囲_整備範囲の緯度経度_パネル2.UcZahyokei3.getValue())
        Assert.Equal("2500", Page(Of MetadataEditor.uc概要_空間解像度)(form).ucBunbo.txtText.Text)
        Assert.Equal("作業規程の準則", Doc(form).xmlDoc.GetElementsByTagName("specification")(0).Item("title").InnerText)
        form.Dispose()
    End Sub

    <Fact>
    Public Sub NewStartsAFreshDocumentWithInitialValues()
        Dim form = StartAdvanced()
        Dim basic = Page(Of MetadataEditor.uc概要_基本情報)(form)
        form.tvNodes.SelectedNode = form.tvNodes.Nodes("データの概要").Nodes(basic.myName)
        ' Each edit is made with focus in its control, as a user would, before Undo is checked.
        basic.ucTitle.txtText.Focus()
        basic.ucTitle.txtText.Text = "空間データA"
        basic.ucLanguage.cmbCombo.Focus()
        basic.ucLanguage.cmbCombo.SelectedIndex = 1
        Application.DoEvents()
        Assert.True(form.tsbUndo.Enabled)

        form.新規ToolStripMenuItem.PerformClick()
        Assert.Equal("", basic.ucTitle.txtText.Text)
        ' New puts the language back to its initial jpn and binds the controls to the new
        ' document.
        Assert.Equal("jpn:日本語", basic.ucLanguage.cmbCombo.Text)
        Assert.Equal("jpn", basic.ucLanguage.currentNode.InnerText)
        Assert.Same(Doc(form).xmlDoc, basic.ucTitle.currentNode.OwnerDocument)
        Assert.False(form.tsbUndo.Enabled)
        form.Dispose()
    End Sub

    <Fact>
    Public Sub UndoAndRedoAnEdit()
        Dim form = StartForm()
        Dim simple = SimplePage(form)
        TypeTitle(form)
        Assert.True(form.tsbUndo.Enabled)
        Assert.False(form.tsbRedo.Enabled)

        form.tsbUndo.PerformClick()
        Assert.Equal("", simple.ucTxtTitle.txtText.Text)
        Assert.Equal("", simple.ucTxtTitle.currentNode.InnerText)
        Assert.False(form.tsbUndo.Enabled)
        Assert.True(form.tsbRedo.Enabled)

        form.tsbRedo.PerformClick()
        Assert.Equal("作業A", simple.ucTxtTitle.currentNode.InnerText)
        Assert.True(form.tsbUndo.Enabled)
        Assert.False(form.tsbRedo.Enabled)

        ' One tick swapped for another leaves as many ticked, and is an edit of its own.
        form.tsbMode.PerformClick()
        Dim topic = Page(Of MetadataEditor.uc概要_主題分類)(form)
        form.tvNodes.SelectedNode = form.tvNodes.Nodes.Find(topic.myName, True)(0)
        Application.DoEvents()
        Dim list = topic.UcClbDataBunrui.clbList
        ' tick focuses the list, changes ticks, then moves focus to the tree; tick(-1, 0) checks
        ' item 0, tick(0, 1) moves the tick to item 1, and one Undo brings back item 0 alone.
        Dim tick = Sub(untick As Integer, check As Integer)
                       form.ActiveControl = list : Application.DoEvents()
                       If untick >= 0 Then list.SetItemChecked(untick, False)
                       list.SetItemChecked(check, True)
                       form.ActiveControl = form.tvNodes : Application.DoEvents()
                   End Sub
        tick(-1, 0) : tick(0, 1)
        form.tsbUndo.PerformClick()
        Assert.True(list.GetItemChecked(0))
        Assert.False(list.GetItemChecked(1))
        form.Dispose()
    End Sub

    <Fact>
    Public Sub ClosingAsksOnlyWhenThereAreUnsavedChanges()
        Dim form = StartForm()
        TypeTitle(form)

        Answer(Press("No"))
        form.閉じるToolStripMenuItem2.PerformClick()
        Assert.Contains("編集中の内容は保存されていません。終了してよろしいですか？", Assert.Single(Seen))
        Assert.True(form.Visible)

        ' New clears the unsaved state, so the second close asks nothing and disposes the form.
        form.新規ToolStripMenuItem.PerformClick()
        Seen.Clear()
        form.閉じるToolStripMenuItem2.PerformClick()
        Assert.Empty(Seen)
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub FinishChecksThenSavesTheXml()
        Dim form = StartAdvanced()
        form.tvNodes.SelectedNode = form.tvNodes.Nodes("完了")
        ' OK is enabled on 完了 even with required fields empty; the check runs on the click.
        Assert.True(form.btnOK.Enabled)
        Answer(Press("OK"))
        form.btnOK.PerformClick()
        ' With fields missing, the check's message is the single window, so no save dialog
        ' follows.
        Assert.Contains("[データの概要_概要] [空間データ名]", Assert.Single(Seen))

        FillAdvanced(form)
        Dim path = TempPath("finish.xml")
        Answer(ChooseFile(path))
        form.btnOK.PerformClick()
        ' Once the form is filled, the check passes without a window, so the save dialog is the
        ' single one.
        Assert.Single(Seen)
        Dim saved As New XmlDocument
        saved.Load(path)
        Assert.Equal("空間データA", saved.GetElementsByTagName("title")(0).InnerText)
        form.Dispose()
    End Sub
End Class
