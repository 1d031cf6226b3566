''' <summary>
''' Defines the possible licencing states for the application.
''' </summary>
Public Enum LicencingStatusType
    ''' <summary>
    ''' Refers to the trial version
    ''' </summary>
    licStatusTrial = 0
    ''' <summary>
    ''' refers to the full version which requires a full licence before 
    ''' it can be used
    ''' </summary>
    licStatusFull = 1
    ''' <summary>
    ''' Third state beside trial and full; explicit numbers keep values fixed if members move.
    ''' </summary>
    licStatusCorrupted = 2

End Enum
