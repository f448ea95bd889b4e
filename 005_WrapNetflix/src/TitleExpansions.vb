''' <summary>
''' Bit flags combined with Or to choose title sections. All (-1) sets every bit, so
''' ToQueryParameter adds every section name.
''' </summary>
<Flags()> _
Public Enum TitleExpansions
    None = 0
    Synopsis = 1
    Formats = 2
    ScreenFormats = 4
    Cast = 8
    Directors = 16
    LanguagesAndAudio = 32
    Seasons = 64
    Episodes = 128
    Discs = 256
    Similars = 512
    Filmography = 1024
    All = -1
End Enum
