''' <summary>
''' Declares an empty class that adds no members or handlers.
''' </summary>
Public Class 图片放大

End Class
