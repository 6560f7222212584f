''' <summary>
''' Module members are visible project-wide without qualification, so callers use these constants
''' directly.
''' </summary>
Module Globals

    '-----------------------------------------------------
    '
    'Place all App constants and Global Functions here
    '
    '-----------------------------------------------------

    Public Const BUILD_VERSION As String = "1.13"
    Public Const BUILD_DATE As String = "20-Jun-08"

End Module
