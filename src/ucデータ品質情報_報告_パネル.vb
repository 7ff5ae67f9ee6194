''' <summary>
''' Declares a public class that defines no members, fields or behavior.
''' </summary>
Public Class ucデータ品質情報_報告_パネル
End Class
