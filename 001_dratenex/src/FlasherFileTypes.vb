''' <summary>
''' Classifies a flasher file as data, program or invalid.
''' </summary>
Public Enum FlasherFileTypes
    DATA
    PROGRAM
    INVALID
End Enum
