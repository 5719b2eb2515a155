''' <summary>
'''   The status of the claim.  This happens to have the same values as the claim status code, 
'''   however, this is not why we are using these values.  We are using these values to link
'''   multiple claims in the file, we must differentiate between a 'T' and 'P' claim.  So, we
'''   have overloaded the T and P values to account for Primary and Tertiary as well.
''' </summary>
Public Enum ClaimMode
    ''' <summary>
    ''' T is zero, so an unassigned ClaimMode variable defaults to T.
    ''' </summary>
    T = 0
    P = 1
End Enum
