' Checks the metadata XML against the schema set held by clsXmlDocment. A cleaned copy is saved to
' a temporary file and read back through a validating XmlReader. ValidationCallBack appends each
' schema error message to ResultString during the read, and warnings are ignored. ValidateWithForm
' adds a pass message when no error was found.
Imports System.Xml
Imports System.Windows.Forms
Imports System.Xml.Schema
Imports System.IO

Public Class clsXMLValidater
    Inherits clsValidateBase
    Private _xmlDoc As clsXmlDocment
    Private _xmlReader As XmlReader

    Public Sub New()
        MyBase.isDefault = False
    End Sub

    Public Property xmlDoc() As clsXmlDocment
        Get
            Return _xmlDoc
        End Get
        Set(ByVal value As clsXmlDocment)
            _xmlDoc = value
        End Set
    End Property

    Public Overrides Function ValidateWithForm(ByRef parentForm As Form, ByVal Buttons As ValidateBaseButtons) As DialogResult
        Dim retDialogResult As DialogResult = MyBase.ValidateWithForm(parentForm, Buttons)
        If MyBase.ResultString = "" Then
            MessageBox.Show("JMP2.0のメタデータチェックをパスしました。", "確認", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        Return retDialogResult
    End Function

    Public Overrides Sub Validate()
        ' Without a document nothing is checked, and ResultString keeps its previous value.
        If _xmlDoc Is Nothing Then Exit Sub

        'ファイルを一度出力しチェックする理由
        '①for spatialに直接xmlDocを読ませると、ValidationEventArgsにパスが付加されないため
        '②xmlDoc.PreserveWhitespace = Trueである必要があり、
        '  XmlLoader=XmlElement生成時に余計なスペース等が入り、XmlReaderのIgnoreWhitespaceを機能させたい
        Dim xrsets As XmlReaderSettings = New XmlReaderSettings()
        xrsets.ConformanceLevel = ConformanceLevel.Document
        xrsets.IgnoreWhitespace = True
        xrsets.IgnoreComments = True
        xrsets.ValidationType = ValidationType.Schema
        xrsets.Schemas = _xmlDoc.schemaSet
        AddHandler xrsets.ValidationEventHandler, New ValidationEventHandler(AddressOf ValidationCallBack)

        ' GetTempFileName creates a file, which is deleted at once. Adding ".xml" then gives a
        ' temporary name for the copy.
        Dim sourceTemp As String = Path.GetTempFileName()
        File.Delete(sourceTemp)
        Dim tempFileName As String = sourceTemp + ".xml"
        _xmlDoc.getCleanXmlDoc().Save(tempFileName)
        _xmlReader = XmlReader.Create(tempFileName, xrsets)

        ' The reset must come before reading, because the callback appends messages while Read
        ' runs.
        MyBase.ResultString = ""
        ' Validation events fire only as nodes are read, so the whole document has to be consumed.
        While _xmlReader.Read()
        End While
        _xmlReader.Close()

        File.Delete(tempFileName)
    End Sub

    Private Sub ValidationCallBack(ByVal sender As Object, ByVal e As ValidationEventArgs)
        ' Only errors are recorded, so a document with warnings alone still passes.
        If (e.Severity = XmlSeverityType.Error) Then
            MyBase.ResultString = MyBase.ResultString & e.Message & System.Environment.NewLine
        End If
    End Sub
End Class
