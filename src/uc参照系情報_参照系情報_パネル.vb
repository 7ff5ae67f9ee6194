''' <summary>
''' Declares the panel type with no members in this declaration.
''' </summary>
Public Class uc参照系情報_参照系情報_パネル

End Class
