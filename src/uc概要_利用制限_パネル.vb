''' <summary>
''' Declares the panel type; this body defines no members or behavior.
''' </summary>
Public Class uc概要_利用制限_パネル

End Class
