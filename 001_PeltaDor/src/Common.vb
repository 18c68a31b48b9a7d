''' <summary>
''' State shared by the PeltaDor dialogs and the controller parts.
''' </summary>
Public Module Common
    ''' <summary>
    ''' The files spell the languages several ways; the aliases keep each spelling on the same value.
    ''' </summary>
    Public Enum _Language
        Chinese_Simple
        Chinese_Tradition
        English
        Tur
        简体中文 = Chinese_Simple
        繁体中文 = Chinese_Tradition
        CH = Chinese_Simple
        Chi = Chinese_Simple
    End Enum

    ''' <summary>
    ''' The current UI language. The designers' captions are Chinese, so it starts as Chinese_Simple.
    ''' </summary>
    Public Language As _Language = _Language.Chinese_Simple
End Module
