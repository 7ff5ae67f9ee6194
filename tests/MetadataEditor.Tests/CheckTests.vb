''' <summary>
''' Checks the two ways missing or invalid entries are reported: the check tool button, which shows
''' its result in a message box, and clsPanelsValidater run directly, whose ResultString is empty
''' when nothing is reported. Answer must be called before the click that opens a modal window,
''' since PerformClick returns only after the queued answer closes it. Seen then holds the text of
''' each window in the order shown.
''' </summary>
Public Class CheckTests
    <Fact>
    Public Sub SimpleModeCheckSaysAllIsEnteredOnceRequiredFieldsAreFilled()
        Dim form = StartForm()
        FillSimple(form)

        Answer(Press("OK"))
        form.tsbCheck.PerformClick()
        ' Assert.Single also proves the check opened no second window.
        Assert.Contains("検査: メタデータは正しく入力されています。", Assert.Single(Seen))
        form.Dispose()
    End Sub

    <Fact>
    Public Sub AdvancedCheckPassesACompleteDocumentAgainstTheSchema()
        Dim form = StartAdvanced()
        FillAdvanced(form)
        Dim check As New MetadataEditor.clsPanelsValidater With {.formPanels = form._panels, .xmlDoc = Doc(form)}
        check.Validate()
        Assert.Equal("", check.ResultString)

        Answer(Press("OK"))
        form.tsbCheck.PerformClick()
        Assert.Contains("メタデータは正しく入力されています。", Assert.Single(Seen))
        form.Dispose()
    End Sub

    <Fact>
    Public Sub ANonNumericCoordinateIsASchemaError()
        Dim form = StartAdvanced()
        FillAdvanced(form)
        Area1(form).ucWest.txtText.Text = "-"

        Answer(Press("OK"))
        form.tsbCheck.PerformClick()
        Assert.StartsWith("チェック結果: ", Assert.Single(Seen))
        Assert.Contains("westBoundLongitude", Seen(0))
        Assert.Contains("このデータにはJMP2.0に準拠した必須情報が不足しています。", Seen(0))
        form.Dispose()
    End Sub

    <Fact>
    Public Sub AnEmptyRequiredFieldOnAnEnabledPageIsListedWithoutSchemaErrors()
        Dim form = StartAdvanced()
        FillAdvanced(form)
        ' chkKijyutu enables the keyword page, which FillAdvanced leaves empty; ucEast set to "-",
        ' a schema error for tsbCheck, does not show in ResultString.
        Page(Of MetadataEditor.uc概要_その他)(form).chkKijyutu.Checked = True
        Area1(form).ucEast.txtText.Text = "-"

        Dim check As New MetadataEditor.clsPanelsValidater With {.formPanels = form._panels, .xmlDoc = Doc(form)}
        check.Validate()
        Assert.Equal("[データの概要_記述的キーワード(1)] [キーワード]" & Environment.NewLine, check.ResultString)
        form.Dispose()
    End Sub

    <Fact>
    Public Sub CancelOnTheCheckListOfASaveSavesNothing()
        Dim form = StartForm()
        Answer(Press("キャンセル"))
        ' With Cancel on the check list the save stops there: SaveWithDialog returns False and no
        ' file dialog appears.
        Assert.False(Doc(form).SaveWithDialog(form))
        Assert.Contains("[助言番号]", Assert.Single(Seen))
        Assert.Contains("保存しますか？", Seen(0))
        form.Dispose()
    End Sub

    <Fact>
    Public Sub AFileOpenedOnTheSimplePagePassesTheAdvancedCheck()
        Dim path = TempPath("complete.xml")
        Dim filled = StartAdvanced()
        FillAdvanced(filled)
        filled.tvNodes.SelectedNode = filled.tvNodes.Nodes("完了")
        ' Saving through OK on the 完了 page gives the second form a complete file to open.
        Answer(ChooseFile(path))
        filled.btnOK.PerformClick()
        filled.Dispose()

        ' The advanced pages are built after the file is read, so the law fills its date before
        ' the date control has its node.
        Dim form = StartForm()
        Answer(ChooseFile(path))
        form.tsbOpen.PerformClick()
        form.tsbMode.PerformClick()
        Application.DoEvents()
        Answer(Press("OK"))
        form.tsbCheck.PerformClick()
        Assert.Contains("メタデータは正しく入力されています。", Assert.Single(Seen))
        form.Dispose()
    End Sub
End Class
