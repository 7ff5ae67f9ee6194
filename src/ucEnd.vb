''' <summary>
''' 詳細モードの最後のページ（ツリーの「完了」ノード）
''' </summary>
Public Class ucEnd
    Inherits MetadataEditor.ucCommon

    Public Const CNST_TITLE As String = "完了"

    Public Sub New()
        InitializeComponent()

        ' AddNewPanel shows titleValue as the text of this page's tree node.
        titleValue = CNST_TITLE
        VisibleLabelCpation2 = False
    End Sub
End Class
