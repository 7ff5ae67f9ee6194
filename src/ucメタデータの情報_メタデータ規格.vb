' A ucCommon control whose constructor builds its designer layout, stores the two constants as
' title and category, then calls createChildControlCommonList.
Option Explicit On
Option Strict On


Public Class ucメタデータの情報_メタデータ規格
    Inherits MetadataEditor.ucCommon

#Region "定数"
    Public Const CNST_TITLE As String = "メタデータ規格"
    ''' <summary>
    ''' Holds the same category text as the other-information control.
    ''' </summary>
    Public Const CNST_BUNRUI As String = "メタデータの情報"
#End Region

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        titleValue = CNST_TITLE
        BunruiValue = CNST_BUNRUI

        createChildControlCommonList()

    End Sub

End Class
