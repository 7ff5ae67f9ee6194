''' <summary>
''' 詳細モードの最初のページ（ツリーの「スタート」ノード）
''' </summary>
Public Class ucStart
    Inherits MetadataEditor.ucCommon

    Public Const CNST_TITLE As String = "スタート"

    Public Sub New()
        InitializeComponent()

        ' titleValue becomes the text AddNewPanel gives this page's tree node.
        titleValue = CNST_TITLE
        VisibleLabelCpation2 = False
    End Sub
End Class
