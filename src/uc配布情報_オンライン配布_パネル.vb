''' <summary>
''' Declares an empty class that adds no members, fields or behaviour here.
''' </summary>
Public Class uc配布情報_オンライン配布_パネル

End Class
