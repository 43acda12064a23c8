''' <summary>
''' Designer part docks a Zoom picture box with the category chart, so resizing the window
''' rescales it.
''' </summary>
Public Class 类别判定

End Class
