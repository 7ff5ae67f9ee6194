''' <summary>
''' Checks the code-list controls: a chosen item stores only its code in the XML node, and choosing
''' a value fills or clears the fields that depend on it.
''' </summary>
Public Class CodeListTests
    <Fact>
    Public Sub AChosenCodeIsStoredAndAJgd2011SystemAddsTheSentence()
        Dim form = StartForm()
        Dim page = SimplePage(form)
        Dim crs = page.UcIkeidoZahyo.cmbCombo
        ' Items read "code:label"; the node keeps the part before the colon, here "JGD2011 /
        ' (B,L)".
        Assert.Equal("JGD2011 / (B,L):JGD2011 地理座標系", crs.Items(0))

        crs.SelectedIndex = 0
        Assert.Equal("JGD2011 / (B,L)", page.UcIkeidoZahyo.currentNode.InnerText)
        ' Choosing a JGD2011 system moves cmbAddYoyaku to index 1, and choosing a JGD2000 one
        ' moves it back to 0.
        Assert.Equal(1, page.cmbAddYoyaku.cmbCombo.SelectedIndex)

        crs.SelectedIndex = 1
        Assert.Equal("JGD2000 / (B,L)", page.UcIkeidoZahyo.currentNode.InnerText)
        Assert.Equal(0, page.cmbAddYoyaku.cmbCombo.SelectedIndex)
        form.Dispose()
    End Sub

    <Fact>
    Public Sub TheCityPickerListsPrefecturesThenTheirMunicipalities()
        Dim form = StartForm()
        Dim city = SimplePage(form).UcCity1
        ' btnShow opens frmCitySelect without blocking, so the test finds it among the open forms.
        city.btnShow.PerformClick()
        Dim picker As MetadataEditor.frmCitySelect = Nothing
        For Each f As Form In Application.OpenForms
            If TypeOf f Is MetadataEditor.frmCitySelect Then picker = DirectCast(f, MetadataEditor.frmCitySelect)
        Next
        Assert.Equal(47, picker.cmbPref.Items.Count)

        picker.cmbPref.SelectedItem = "東京都"
        Assert.Equal({"新宿区", "千代田区", "八王子市"}, picker.cmbCity.Items.Cast(Of String).ToArray())
        picker.cmbCity.SelectedItem = "千代田区"
        picker.btnOK.PerformClick()

        Assert.Equal("東京都千代田区", city.txtText.Text)
        Assert.Equal("東京都千代田区", city.currentNode.InnerText)
        ' getValue returns the prefecture alone, e.g. "東京都" from "東京都千代田区".
        Assert.Equal("東京都", city.getValue())

        ' 京都府 holds 都 before its own suffix.
        picker.textValue = "京都府京都市"
        Assert.Equal("京都府京都市", picker.textValue)
        city.txtText.Text = "京都府京都市"
        Assert.Equal("京都府", city.getValue())
        form.Dispose()
    End Sub

    <Fact>
    Public Sub ChoosingAParentValueFillsItsDependentFields()
        Dim form = StartAdvanced()
        Dim area = Page(Of MetadataEditor.ucデータの整備範囲_整備範囲の緯度経度)(form).Ucデータの整備範囲_整備範囲の緯度経度_パネル1
        area.ucTitle2.cmbCombo.SelectedItem = "測量法施行令"

        Assert.Equal("2011-10-21", area.ucDate2.currentNode.InnerText)
        Assert.Equal("003", area.ucDateType2.currentNode.InnerText)

        ' Typing a law name that is not in the list empties the date that the listed law filled.
        area.ucTitle2.cmbCombo.Text = "独自の法令"
        Assert.Equal("", area.ucDate2.currentNode.InnerText)
        form.Dispose()
    End Sub
End Class
