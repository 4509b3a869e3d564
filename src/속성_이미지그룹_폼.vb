''' <summary>
''' Declares a public class that adds no members, fields or behavior of its own.
''' </summary>
Public Class 속성_이미지그룹_폼

End Class
