''' <summary>
''' Drives the simple-mode page through its hosting form as a user would. Each test starts a form,
''' takes its simple page, works the controls, then checks the XML nodes those controls are bound to
''' before disposing the form. The tests cover the page's initial binding to the template, how typed
''' text reaches its node, the message panes and the default validator, and how the
''' degree-minute-second dialog stores decimal degrees in the bounds.
''' </summary>
Public Class SimpleModeTests
    <Fact>
    Public Sub StartShowsTheSimplePageBoundToTheTemplate()
        Dim form = StartForm()
        Dim page = SimplePage(form)
        Assert.Same(page, form._panels.Panels("簡易モード"))
        Assert.Same(page, form._panels.CurrentPanel)
        Assert.True(form.pnlPanel.Controls.Contains(page))
        ' Index 9 of the root's child nodes is the standard-version element, so the title control
        ' is bound to the template document.
        Assert.Equal("metadataStandardVersion", page.ucTxtTitle.currentNode.OwnerDocument.DocumentElement.ChildNodes(9).LocalName)
        Assert.Equal("identificationInfo/MD_DataIdentification/citation/title", page.ucTxtTitle.AddPropXMLTag)
        Assert.Equal("title", page.ucTxtTitle.currentNode.LocalName)
        Assert.Equal("fileIdentifier", page.ucMetaDataName.currentNode.LocalName)
        form.Dispose()
    End Sub

    <Fact>
    Public Sub TypedValueLandsInItsNodeAndTheCheckListsEmptyRequiredFields()
        Dim form = StartForm()
        Dim page = SimplePage(form)
        Dim shown As String = Nothing
        AddHandler page.Message, Sub(s, e) shown = e.Description & "|" & e.Tags

        page.ucTxtTitle.txtText.Focus()
        page.ucTxtTitle.txtText.Text = "作業A"
        ' DoEvents runs the queued change events, so the value is written to the node and Message
        ' is raised before the asserts.
        Application.DoEvents()

        Assert.Equal("作業A", page.ucTxtTitle.currentNode.InnerText)
        Assert.True(page.ucTxtTitle.AddPropInput)
        Assert.True(page.ucTxtTitle.picMustOK.Visible)
        Assert.StartsWith("作業名を入力します。|", shown)
        Assert.Equal(shown, form.txtDescription.Text & "|" & form.txtTags.Text)

        Dim check As New MetadataEditor.clsDefaultValidater
        check.ucCommon = page
        ' Only the title has been filled, so the advice number is still reported as missing.
        check.Validate()
        Assert.Contains("[助言番号]は入力されていません。", check.ResultString)
        Assert.DoesNotContain("[作業名]", check.ResultString)
        form.Dispose()
    End Sub

    <Fact>
    Public Sub DegreesMinutesAndSecondsGoIntoTheBoundsAsDecimalDegrees()
        Dim form = StartForm()
        Dim page = SimplePage(form)
        page.ucWest.txtText.Text = "-0.5"
        Dim westShown = ""
        Answer(Sub(f)
                   Dim input = DirectCast(f, MetadataEditor.frmDoFunByoInput)
                   westShown = input.UcDoFunByoW.txtDo.Text & " " & input.UcDoFunByoW.txtFun.Text
                   input.UcDoFunByoE.txtDo.Text = "139" : input.UcDoFunByoE.txtFun.Text = "30" : input.UcDoFunByoE.txtByo.Text = "36"
                   input.UcDoFunByoN.txtDo.Text = "35" : input.UcDoFunByoN.txtFun.Text = "45"
                   input.UcDoFunByoS.txtDo.Text = "-0" : input.UcDoFunByoS.txtFun.Text = "15"
                   input.btnOK.PerformClick()
               End Sub)
        ' Focusing the east box opens the dialog, and the callback above fills it and clicks OK.
        page.ucEast.txtText.Focus()
        Application.DoEvents()

        Assert.Single(Seen)
        ' 139°30'36" gives 139 + 30/60 + 36/3600 = 139.51, and 35°45' gives 35.75.
        Assert.Equal("139.51", page.ucEast.currentNode.InnerText)
        Assert.Equal("35.75", page.ucNorth.currentNode.InnerText)
        ' Below one degree the sign stands in the degrees alone.
        Assert.Equal("-0 30", westShown)
        Assert.Equal("-0.5", page.ucWest.currentNode.InnerText)
        ' South is entered as -0 and 15 minutes, so the sign comes from the degrees and gives
        ' -0.25.
        Assert.Equal("-0.25", page.ucSouth.currentNode.InnerText)
        form.Dispose()
    End Sub
End Class
