''' <summary>
''' Panel with no members of its own; all behaviour comes from ucPanelCommon.
''' </summary>
Public Class ucデータの整備範囲_時間要素_パネル
    Inherits MetadataEditor.ucPanelCommon

End Class
