''' <summary>
''' The palettes the controls of this library can take. Setting ColorScheme on a control sets all
''' of its colours at once; a colour set after it still wins.
''' </summary>
Public Enum EnmColorScheme
    Yellow
    Green
    Purple
    Blue
End Enum
