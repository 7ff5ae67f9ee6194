''' <summary>
''' Sets up the 系譜 screen, building the common list without numbering any child controls.
''' </summary>
Public Class ucデータ品質情報_系譜
    Inherits ucCommon
    Public Const CNST_TITLE As String = "系譜"
    Public Const CNST_BUNRUI As String = "データの品質情報"

    Public Sub New()
        InitializeComponent()

        Me.titleValue = CNST_TITLE
        Me.BunruiValue = CNST_BUNRUI


        Me.createChildControlCommonList()

    End Sub

End Class
