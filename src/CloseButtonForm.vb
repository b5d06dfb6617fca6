''' <summary>
''' Controls and the stretched 圖片 background come from the designer half; handlers go here.
''' </summary>
Public Class CloseButtonForm

End Class
