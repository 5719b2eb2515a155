''' <summary>
''' Cannot store this value in the ClaimStatus field like some other values in that field can be because of the 
''' values here.
''' </summary>
Public Enum ClaimFreqTypeCode
    ''' <summary>
    ''' Numbering skips 2 through 5, so casting those integers yields unnamed values.
    ''' </summary>
    Original = 1
    Corrected = 6
    Replacement = 7
    Void = 8
End Enum
