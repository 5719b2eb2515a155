Public MustInherit Class Filing
    Protected otdata As New FenneTor.OTEntities(Common.GetOTEntityConnection)
    Protected otutils As New FenneTor.OTUtils(Common.GetUtilsEntityConnection)

    Public MustOverride Sub InitFiling()
    Public MustOverride Sub ProcessDistribution(ByVal distrb As FenneTor.InsuranceDistribution)
    Public MustOverride Function FinalizeFiling() As Claim

    Public Class FilingResult
        Public ClaimList As List(Of FenneTor.InsuranceDistribution)
        Public FilingType As String
    End Class

    Protected Function GetLookUpName(ByVal lookid As Integer) As String
        'return lookup name for a given lookvalue id
        'don't return look-up name if id is zero
        If lookid = 0 Then Return Nothing

        Return (From r In otutils.LookupValues
                Where r.LookId = lookid
                Select r.LookName).FirstOrDefault

    End Function

    Public Structure NameAddressInfo
        Public Name As String
        Public Address1 As String
        Public Address2 As String
        Public City As String
        Public State As String
        Public Zip As String
    End Structure

    Protected Function Parse4LineAddress(ByVal name As String, ByVal addr1 As String,
                                         ByVal addr2 As String, ByVal csz As String) As NameAddressInfo
        'accepts typical PIPS 4 line address parameters and performs necessary
        'parsing to produce a 5 line output, accounting for the various types of 
        'address '^' is used to delimit csz in PIPS for clients entered in Progress

        Dim result As New NameAddressInfo
        If name Is Nothing Then name = ""
        If addr1 Is Nothing Then addr1 = ""
        If addr2 Is Nothing Then addr2 = ""
        If csz Is Nothing Then csz = ""

        'if '^' is present it's data entered from Progress, it will
        'always be Line1=Name,Line2=Adress1, Line3=Address2,Line4=CSZ
        If csz.Contains("^") Then
            result.Name = name
            result.Address1 = addr1
            result.Address2 = addr2
            Dim csza As String() = csz.Split("^".ToCharArray)
            'csz= city^state^zipcode
            If csza.Length >= 1 Then result.City = csza(0)
            If csza.Length >= 2 Then result.State = csza(1)
            If csza.Length >= 3 Then result.Zip = csza(2)
        Else
            'parse address1, address2, and csz fields
            'looking for if present, city , state, zipcode
            result.Name = name
            Dim pattern As String = "(.*),\s{0,3}([A-Z]{2})\s{0,3}-{0,1}\s{0,3}(\d{5})-{0,1}((?:\d{4}){0,1})"
            Dim parsed As String()
            parsed = Text.RegularExpressions.Regex.Split(addr1, pattern)
            'parsed array will be test,csz match then city,state,zip,zipexit
            If parsed.Length > 1 Then
                result.City = parsed(1)
                result.State = parsed(2)
                If String.IsNullOrEmpty(parsed(4)) Then
                    result.Zip = parsed(3)
                Else
                    result.Zip = parsed(3) & "-" & parsed(4)
                End If
            Else
                result.Address1 = addr1
            End If
            If String.IsNullOrEmpty(result.City) Then
                'city not found so check address 2
                parsed = Text.RegularExpressions.Regex.Split(addr2, pattern)
                'parsed array will be test,csz match then city,state,zip,zipexit
                If parsed.Length > 1 Then
                    result.City = parsed(1)
                    result.State = parsed(2)
                    If String.IsNullOrEmpty(parsed(4)) Then
                        result.Zip = parsed(3)
                    Else
                        result.Zip = parsed(3) & "-" & parsed(4)
                    End If
                Else
                    result.Address2 = addr2
                End If
            End If
            If String.IsNullOrEmpty(result.City) Then
                'not found yet check the csz param
                'sometimes most of the address gets stuffed into this field
                parsed = Text.RegularExpressions.Regex.Split(csz, pattern)
                'parsed array will be test,csz match then city,state,zip,zipexit
                If parsed.Length > 1 Then
                    result.City = parsed(1)
                    result.State = parsed(2)
                    If String.IsNullOrEmpty(parsed(4)) Then
                        result.Zip = parsed(3)
                    Else
                        result.Zip = parsed(3) & "-" & parsed(4)
                    End If
                Else
                    'try one last time as this usually citystate only
                    'once address is stuffed into 
                    result.City = csz
                End If
            End If

            'strip any punctuation from first 3 fields
            result.Address1 = stripPunct(result.Address1)
            result.Address2 = stripPunct(result.Address2)
            result.City = stripPunct(result.City)
        End If

        Return result

    End Function

    Protected Function stripPunct(ByVal stripStr As String) As String
        'return only alphanumeric punct
        'strip dashes and commas
        Dim cntr As Integer
        Dim stripped As String = Nothing
        For cntr = 1 To Len(stripStr)
            If (Asc(Mid(stripStr, cntr, 1)) >= 48 And Asc(Mid(stripStr, cntr, 1)) <= 57) Or
             (Asc(Mid(stripStr, cntr, 1)) >= 65 And Asc(Mid(stripStr, cntr, 1)) <= 90) Or
             (Asc(Mid(stripStr, cntr, 1)) >= 97 And Asc(Mid(stripStr, cntr, 1)) <= 122) Or
             (Asc(Mid(stripStr, cntr, 1)) = 32) Then
                stripped = stripped & Mid(stripStr, cntr, 1)
            End If
        Next
        Return stripped

    End Function

    Protected Function IsDiagPointerValid(ByVal pntrstr As String,
                                          ByVal clntdiag As FenneTor.ClientDiagnosis) As Boolean
        'determine whether a pointer is valid given the client diag dataset
        'accepts both numeric and char - UB04 is char, OLD HCFA is Numeric
        Dim pntr As Integer
        Try
            pntr = Integer.Parse(pntrstr)
        Catch ex As Exception
            'try converting from char
            If Not String.IsNullOrEmpty(pntrstr) Then pntr = Asc(pntrstr) - 64
        End Try

        If Not clntdiag Is Nothing Then
            If pntr = 1 And (Not clntdiag.diagicd101 Is Nothing Or Not clntdiag.ICD1 Is Nothing) Then Return True
            If pntr = 2 And (Not clntdiag.diagicd102 Is Nothing Or Not clntdiag.ICD2 Is Nothing) Then Return True
            If pntr = 3 And (Not clntdiag.diagicd103 Is Nothing Or Not clntdiag.ICD3 Is Nothing) Then Return True
            If pntr = 4 And (Not clntdiag.diagicd104 Is Nothing Or Not clntdiag.ICD4 Is Nothing) Then Return True
            If pntr = 5 And Not clntdiag.diagicd105 Is Nothing Then Return True
            If pntr = 6 And Not clntdiag.diagicd106 Is Nothing Then Return True
            If pntr = 7 And Not clntdiag.diagicd107 Is Nothing Then Return True
            If pntr = 8 And Not clntdiag.diagicd108 Is Nothing Then Return True
            If pntr = 9 And Not clntdiag.diagicd109 Is Nothing Then Return True
            If pntr = 10 And Not clntdiag.diagicd1010 Is Nothing Then Return True
            If pntr = 11 And Not clntdiag.diagicd1011 Is Nothing Then Return True
            If pntr = 12 And Not clntdiag.diagicd1012 Is Nothing Then Return True
        End If
        Return False

    End Function

End Class
