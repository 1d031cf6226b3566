Imports System.Data.SqlClient

''' <summary>
''' A key is 20 hex characters: four groups of three digits plus a check digit, then four
''' cross-check digits built from positions spread across the groups.
''' </summary>
Module modLicenceMath
    Function IsLicenseValid(ByVal sLicNo As String) As Boolean
        'first is length must be 20
        If Len(sLicNo) <> 20 Then Return False

        'must be 20 characters comprising of A-F and 0-9
        Dim sLicpart(20) As String
        For i = 0 To 19
            sLicpart(i) = Mid(sLicNo, i + 1, 1)
            If Not IsNumeric(sLicpart(i)) Then
                If InStr("ABCDEF", sLicpart(i)) = 0 Then Return False
            End If
        Next i

        'then last character of group must match result function
        'group 1
        If Right(MakeGroup(sLicpart(0), sLicpart(1), sLicpart(2), 1), 1) <> sLicpart(3) Then Return False
        'group 2
        If Right(MakeGroup(sLicpart(4), sLicpart(5), sLicpart(6), 2), 1) <> sLicpart(7) Then Return False
        'group 3
        If Right(MakeGroup(sLicpart(8), sLicpart(9), sLicpart(10), 3), 1) <> sLicpart(11) Then Return False
        'group 4
        If Right(MakeGroup(sLicpart(12), sLicpart(13), sLicpart(14), 4), 1) <> sLicpart(15) Then Return False
        'group 11
        If Right(MakeGroup(sLicpart(0), sLicpart(5), sLicpart(10), 11), 1) <> sLicpart(16) Then Return False
        'group 12
        If Right(MakeGroup(sLicpart(1), sLicpart(6), sLicpart(11), 12), 1) <> sLicpart(17) Then Return False
        'group 13
        If Right(MakeGroup(sLicpart(3), sLicpart(8), sLicpart(13), 13), 1) <> sLicpart(18) Then Return False
        'group 14
        If Right(MakeGroup(sLicpart(4), sLicpart(9), sLicpart(14), 14), 1) <> sLicpart(19) Then Return False
        'passed
        Return True
    End Function

    Function NewLicenseNumber() As String
        'given random Hexadecimal digits
        'we can generate a license number

        'first set the randomizer
        Randomize()

        'build four groups with their check digit, then add the four cross check digits
        Dim group1, group2, group3, group4, lic As String
        ' The group number picks the weights in MakeGroup, and IsLicenseValid passes the same
        ' numbers for the same positions, so the pairs must stay in step.
        group1 = MakeGroup(rn(), rn(), rn(), 1)
        group2 = MakeGroup(rn(), rn(), rn(), 2)
        group3 = MakeGroup(rn(), rn(), rn(), 3)
        group4 = MakeGroup(rn(), rn(), rn(), 4)

        ' lic holds the first 16 characters. The c() positions below must match the sLicpart
        ' indexes in IsLicenseValid, or generated keys fail validation.
        lic = group1 & group2 & group3 & group4
        Return group1 & group2 & group3 & group4 & Right(MakeGroup(c(lic, 0), c(lic, 5), c(lic, 10), 11), 1) _
    & Right(MakeGroup(c(lic, 1), c(lic, 6), c(lic, 11), 12), 1) _
    & Right(MakeGroup(c(lic, 3), c(lic, 8), c(lic, 13), 13), 1) _
    & Right(MakeGroup(c(lic, 4), c(lic, 9), c(lic, 14), 14), 1)
    End Function

    Function LicenseFormatted(ByVal sLicense As String) As String
        'if it's valid, format it
        If IsLicenseValid(sLicense) Then
            ' A valid 20-character key becomes five blocks of four joined by spaces, and an
            ' invalid key is returned unchanged.
            LicenseFormatted = Mid(sLicense, 1, 4) & " " & Mid(sLicense, 5, 4) & " " & Mid(sLicense, 9, 4) & " " & Mid(sLicense, 13, 4) & " " & Mid(sLicense, 17, 4)
        Else
            LicenseFormatted = sLicense
        End If
    End Function

    Private Function c(ByVal s As String, ByVal n As Integer) As String
        'returns the nth character in s (nb: 0 based)
        c = Mid(s, n + 1, 1)
    End Function

    Private Function rn() As String
        'returns a hex digit 0..9..a..f 1 digit long. It's not flawless, but will do the job.
        'might return 10 (two digits), of which only the first is used
        rn = Hex(Rnd(1) * 16)
    End Function

    Private Function HexValue(ByVal c As String) As Integer
        'get the value of the leftmost character, 1..9..a..f (0 if invalid)
        c = Left(c, 1)
        If IsNumeric(c) Then
            HexValue = Val(c)
        Else
            ' A gives 9+1=10 and F gives 15.
            If InStr("ABCDEF", c) <> 0 Then
                HexValue = 9 + InStr("ABCDEF", c)
            Else
                HexValue = 0
            End If
        End If
    End Function

    ''' <summary>
    ''' Returns the three characters followed by a check digit d, a weighted sum mod 17, so d is
    ''' 0..16. For example, group 1 with 1,2,3 gives 2+6+15+1=24, and 24 mod 17 is 7, so the result
    ''' is 1237.
    ''' </summary>
    Private Function MakeGroup(ByVal c1 As String, ByVal c2 As String, ByVal c3 As String, ByVal iGroupNo As Integer) As String
        'just some maths to return a new hexdigit digit 0..f
        Dim d As Integer

        'ensure characters are just one character
        c1 = Left(c1, 1)
        c2 = Left(c2, 1)
        c3 = Left(c3, 1)

        'now get the value of each character
        d = 0
        ' A group number not listed here leaves d at 0.
        If iGroupNo = 1 Then
            d = (((HexValue(c1) * 2) + (HexValue(c2) * 3) + (HexValue(c3) * 5) + 1) Mod 17)
        Else
            If iGroupNo = 2 Then
                d = (((HexValue(c1) * 7) + (HexValue(c2) * 9) + (HexValue(c3) * 1) + 3) Mod 17)
            Else
                If iGroupNo = 3 Then
                    d = (((HexValue(c1) * 6) + (HexValue(c2) * 8) + (HexValue(c3) * 13) + 5) Mod 17)
                Else
                    If iGroupNo = 4 Then
                        d = (((HexValue(c1) * 11) + (HexValue(c2) * 4) + (HexValue(c3) * 5) + 4) Mod 17)
                    Else
                        If iGroupNo = 11 Then
                            d = (((HexValue(c1) * 3) + (HexValue(c2) * 5) + (HexValue(c3) * 2) + 2) Mod 17)
                        Else
                            If iGroupNo = 12 Then
                                d = (((HexValue(c1) * 9) + (HexValue(c2) * 1) + (HexValue(c3) * 7) + 4) Mod 17)
                            Else
                                If iGroupNo = 13 Then
                                    d = (((HexValue(c1) * 8) + (HexValue(c2) * 13) + (HexValue(c3) * 6) + 6) Mod 17)
                                Else
                                    If iGroupNo = 14 Then
                                        d = (((HexValue(c1) * 4) + (HexValue(c2) * 5) + (HexValue(c3) * 11) + 9) Mod 17)
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If

        If d < 10 Then
            Return c1 & c2 & c3 & d
        Else
            ' d of 10..15 maps to A..F, and 16 maps to the trailing 0, so the check is always one
            ' character.
            Return c1 & c2 & c3 & Mid("ABCDEF0", d - 9, 1)
        End If
    End Function
End Module
