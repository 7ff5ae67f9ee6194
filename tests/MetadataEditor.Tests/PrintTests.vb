''' <summary>
''' Checks print preview by answering frmPrint, opened modally from the print menu: the answer takes
''' the newest .xml file in the temp folder as the one shown, transforms it with print.xsl from the
''' program's folder, and closes the window.
''' </summary>
Public Class PrintTests
    <Fact>
    Public Sub PrintPreviewOpensAndItsPageShowsTheValues()
        Dim form = StartForm()
        FillSimple(form)
        Dim page As String = Nothing
        Answer(Sub(f)
                   Dim shown = New IO.DirectoryInfo(IO.Path.GetTempPath()).GetFiles("*.xml").OrderBy(Function(i) i.LastWriteTimeUtc).Last().FullName
                   Dim sheet = DirectCast(IO.File.ReadAllText(shown), String)
                   Dim xslt As New Xml.Xsl.XslCompiledTransform
                   xslt.Load(IO.Path.Combine(IO.Path.GetDirectoryName(GetType(MetadataEditor.frm1).Assembly.Location), "print.xsl"))
                   Dim html As New IO.StringWriter
                   xslt.Transform(shown, Nothing, html)
                   page = sheet & html.ToString()
                   DirectCast(f, MetadataEditor.frmPrint).btnClose.PerformClick()
               End Sub)
        form.印刷ToolStripMenuItem.PerformClick()

        Assert.Single(Seen)
        ' The raw file must name a stylesheet, and the transformed page must show the filled
        ' values and leave out parentIdentifier.
        Assert.Contains("<?xml-stylesheet type='text/xsl' href='", page)
        Assert.Contains("title: 作業A", page)
        Assert.Contains("fileIdentifier: A-1", page)
        Assert.DoesNotContain("parentIdentifier", page)
        form.Dispose()
    End Sub
End Class
