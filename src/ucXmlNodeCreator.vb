Partial Public Class ucXmlNodeCreator
End Class
