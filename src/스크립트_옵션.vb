Namespace Global
    ''' <summary>
    ''' The script style that C_스크립.스크립스타일 holds: 0 landscape (가로), 1 portrait (세로).
    ''' </summary>
    Public Enum 스크립트_옵션
        보통 = 0
        실속 = 1
    End Enum
End Namespace
