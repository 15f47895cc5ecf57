''' <summary>
''' Converts between decimal numbers and Roman numeral strings in both directions. Each converter
''' walks one fixed table of values, from largest to smallest, and applies each entry at most once.
''' The table includes the uncommon forms XM (990), IC (99) and IL (49) alongside the usual ones. As
''' a result, DezRom writes those forms and RomDez reads them back, so DezRom(1994) gives "MXMIV"
''' and RomDez turns that into 1994 again.
''' </summary>
Module modRomDez
    ''' <summary>
    ''' Builds the numeral greedily by testing Dez / N &gt;= 1, which for positive N is the same as
    ''' Dez &gt;= N. When a test passes, the symbols are appended and N is subtracted. Zero or
    ''' negative input passes no test and returns "".
    ''' </summary>
    Public Function DezRom(Dez As Double) As String
        Dim Rom As String = ""
        ' The three identical M steps take off at most 3000. Any thousands beyond that stay in Dez
        ' and are matched by the smaller steps in turn.
        If Dez / 1000 >= 1 Then
            Rom = Rom & "M" 'M=1000
            Dez = Dez - 1000
        End If
        If Dez / 1000 >= 1 Then
            Rom = Rom & "M" 'M=1000
            Dez = Dez - 1000
        End If
        If Dez / 1000 >= 1 Then
            Rom = Rom & "M" 'M=1000
            Dez = Dez - 1000
        End If
        ' XM is tested before CM, so every value from 990 to 999 is written as XM plus its last
        ' digit. For example, 999 gives XM and then IX, making "XMIX", not "CMXCIX".
        If Dez / 990 >= 1 Then
            Rom = Rom & "XM" '990
            Dez = Dez - 990
        End If
        If Dez / 900 >= 1 Then
            Rom = Rom & "CM" '900
            Dez = Dez - 900
        End If
        ' The hundreds steps go from 800 down to 100, so at most one of them fires. For example,
        ' 750 takes DCC, and the remaining 50 is below 100, so no other hundreds step matches.
        If Dez / 800 >= 1 Then
            Rom = Rom & "DCCC" '800
            Dez = Dez - 800
        End If
        If Dez / 700 >= 1 Then
            Rom = Rom & "DCC" '700
            Dez = Dez - 700
        End If
        If Dez / 600 >= 1 Then
            Rom = Rom & "DC" '600
            Dez = Dez - 600
        End If
        If Dez / 500 >= 1 Then
            Rom = Rom & "D" 'D=500
            Dez = Dez - 500
        End If
        If Dez / 400 >= 1 Then
            Rom = Rom & "CD" '400
            Dez = Dez - 400
        End If
        If Dez / 300 >= 1 Then
            Rom = Rom & "CCC" '300
            Dez = Dez - 300
        End If
        If Dez / 200 >= 1 Then
            Rom = Rom & "CC" '200
            Dez = Dez - 200
        End If
        If Dez / 100 >= 1 Then
            Rom = Rom & "C" 'C=100
            Dez = Dez - 100
        End If
        ' The 99 step comes after C and before XC. A value of 99 becomes "IC" rather than "XCIX".
        If Dez / 99 >= 1 Then
            Rom = Rom & "IC" 'I=-1 + C
            Dez = Dez - 99
        End If
        If Dez / 90 >= 1 Then
            Rom = Rom & "XC" '90
            Dez = Dez - 90
        End If
        If Dez / 80 >= 1 Then
            Rom = Rom & "LXXX" '80
            Dez = Dez - 80
        End If
        If Dez / 70 >= 1 Then
            Rom = Rom & "LXX" '70
            Dez = Dez - 70
        End If
        If Dez / 60 >= 1 Then
            Rom = Rom & "LX" '60
            Dez = Dez - 60
        End If
        If Dez / 50 >= 1 Then
            Rom = Rom & "L" 'L=50
            Dez = Dez - 50
        End If
        ' Like IC, the 49 step comes before XL, so 49 becomes "IL". A value of 48 fails this test
        ' and becomes XL followed by VIII.
        If Dez / 49 >= 1 Then
            Rom = Rom & "IL" 'I=-1 + L
            Dez = Dez - 49
        End If
        If Dez / 40 >= 1 Then
            Rom = Rom & "XL" '40
            Dez = Dez - 40
        End If
        If Dez / 30 >= 1 Then
            Rom = Rom & "XXX" '30
            Dez = Dez - 30
        End If
        If Dez / 20 >= 1 Then
            Rom = Rom & "XX" '20
            Dez = Dez - 20
        End If
        If Dez / 10 >= 1 Then
            Rom = Rom & "X" 'X=10
            Dez = Dez - 10
        End If
        If Dez / 9 >= 1 Then
            Rom = Rom & "IX" 'I=-1 + X
            Dez = Dez - 9
        End If
        ' The units steps go from 9 down to 1, so at most one of them adds symbols for the last
        ' digit.
        If Dez / 8 >= 1 Then
            Rom = Rom & "VIII" 'V=5
            Dez = Dez - 8
        End If
        If Dez / 7 >= 1 Then
            Rom = Rom & "VII" 'V=5
            Dez = Dez - 7
        End If
        If Dez / 6 >= 1 Then
            Rom = Rom & "VI" 'V=5
            Dez = Dez - 6
        End If
        If Dez / 5 >= 1 Then
            Rom = Rom & "V" 'V=5
            Dez = Dez - 5
        End If
        If Dez / 4 >= 1 Then
            Rom = Rom & "IV" 'IV=-1 + V
            Dez = Dez - 4
        End If
        If Dez / 3 >= 1 Then
            Rom = Rom & "III" '3
            Dez = Dez - 3
        End If
        If Dez / 2 >= 1 Then
            Rom = Rom & "II" '2
            Dez = Dez - 2
        End If
        ' A fractional part never reaches a whole step. For example, 2.5 gives "II", and the
        ' leftover 0.5 is dropped.
        If Dez / 1 >= 1 Then
            Rom = Rom & "I" 'I=1
            Dez = Dez - 1
        End If
        Return Rom
    End Function

    ''' <summary>
    ''' Reads the numeral from the left in the same table order as DezRom. Each token is compared
    ''' against the start of the string with Left and stripped with Right if it matches. Each token
    ''' is used at most once, so any characters that no later step matches are ignored.
    ''' </summary>
    Public Function RomDez(Rom As String) As Double
        Dim Dez As Integer
        Dim Count As Integer
        ' Count must always equal Len(Rom), because every Right call uses Count minus the token
        ' length. Each match therefore reduces Count by the same amount. An empty string gives a
        ' Count of 0, nothing matches, and the function returns 0.
        Count = Len(Rom)
        ' The thousands are assigned rather than added, since Dez is still 0 at this point. The
        ' longest run is tested first, so "MMM" is not read as a single M.
        If Left(Rom, 3) = "MMM" Then
            Dez = 3000
            Rom = Right(Rom, Count - 3)
            Count = Count - 3
        End If
        If Left(Rom, 2) = "MM" Then
            Dez = 2000
            Rom = Right(Rom, Count - 2)
            Count = Count - 2
        End If
        If Left(Rom, 1) = "M" Then
            Dez = 1000
            Rom = Right(Rom, Count - 1)
            Count = Count - 1
        End If
        ' XM is tested before CM, which lets "MXMIV" read back as 1000 + 990 + 4 = 1994.
        If Left(Rom, 2) = "XM" Then
            Dez = Dez + 990
            Rom = Right(Rom, Count - 2)
            Count = Count - 2
        End If
        If Left(Rom, 2) = "CM" Then
            Dez = Dez + 900
            Rom = Right(Rom, Count - 2)
            Count = Count - 2
        End If
        ' Longer tokens are tested before their prefixes: DCCC, then DCC, then DC, then D. If the
        ' order were reversed, "DCCC" would match D first and yield 500 followed by 300 from the
        ' CCC step.
        If Left(Rom, 4) = "DCCC" Then
            Dez = Dez + 800
            Rom = Right(Rom, Count - 4)
            Count = Count - 4
        End If
        If Left(Rom, 3) = "DCC" Then
            Dez = Dez + 700
            Rom = Right(Rom, Count - 3)
            Count = Count - 3
        End If
        If Left(Rom, 2) = "DC" Then
            Dez = Dez + 600
            Rom = Right(Rom, Count - 2)
            Count = Count - 2
        End If
        If Left(Rom, 1) = "D" Then
            Dez = Dez + 500
            Rom = Right(Rom, Count - 1)
            Count = Count - 1
        End If
        If Left(Rom, 2) = "CD" Then
            Dez = Dez + 400
            Rom = Right(Rom, Count - 2)
            Count = Count - 2
        End If
        If Left(Rom, 3) = "CCC" Then
            Dez = Dez + 300
            Rom = Right(Rom, Count - 3)
            Count = Count - 3
        End If
        If Left(Rom, 2) = "CC" Then
            Dez = Dez + 200
            Rom = Right(Rom, Count - 2)
            Count = Count - 2
        End If
        If Left(Rom, 1) = "C" Then
            Dez = Dez + 100
            Rom = Right(Rom, Count - 1)
            Count = Count - 1
        End If
        ' IC only matches here at the front of the remaining text. For "XCIX", C is not at the
        ' front, so this step and the next leave it to XC and then IX.
        If Left(Rom, 2) = "IC" Then
            Dez = Dez + 99
            Rom = Right(Rom, Count - 2)
            Count = Count - 2
        End If
        If Left(Rom, 2) = "XC" Then
            Dez = Dez + 90
            Rom = Right(Rom, Count - 2)
            Count = Count - 2
        End If
        If Left(Rom, 4) = "LXXX" Then
            Dez = Dez + 80
            Rom = Right(Rom, Count - 4)
            Count = Count - 4
        End If
        If Left(Rom, 3) = "LXX" Then
            Dez = Dez + 70
            Rom = Right(Rom, Count - 3)
            Count = Count - 3
        End If
        If Left(Rom, 2) = "LX" Then
            Dez = Dez + 60
            Rom = Right(Rom, Count - 2)
            Count = Count - 2
        End If
        If Left(Rom, 1) = "L" Then
            Dez = Dez + 50
            Rom = Right(Rom, Count - 1)
            Count = Count - 1
        End If
        If Left(Rom, 2) = "IL" Then
            Dez = Dez + 49
            Rom = Right(Rom, Count - 2)
            Count = Count - 2
        End If
        If Left(Rom, 2) = "XL" Then
            Dez = Dez + 40
            Rom = Right(Rom, Count - 2)
            Count = Count - 2
        End If
        If Left(Rom, 3) = "XXX" Then
            Dez = Dez + 30
            Rom = Right(Rom, Count - 3)
            Count = Count - 3
        End If
        If Left(Rom, 2) = "XX" Then
            Dez = Dez + 20
            Rom = Right(Rom, Count - 2)
            Count = Count - 2
        End If
        If Left(Rom, 1) = "X" Then
            Dez = Dez + 10
            Rom = Right(Rom, Count - 1)
            Count = Count - 1
        End If
        ' Worked example: "MCMXCIV" gives M = 1000, then CM = 1900, then XC = 1990, then IV =
        ' 1994.
        If Left(Rom, 2) = "IX" Then
            Dez = Dez + 9
            Rom = Right(Rom, Count - 2)
            Count = Count - 2
        End If
        If Left(Rom, 4) = "VIII" Then
            Dez = Dez + 8
            Rom = Right(Rom, Count - 4)
            Count = Count - 4
        End If
        If Left(Rom, 3) = "VII" Then
            Dez = Dez + 7
            Rom = Right(Rom, Count - 3)
            Count = Count - 3
        End If
        If Left(Rom, 2) = "VI" Then
            Dez = Dez + 6
            Rom = Right(Rom, Count - 2)
            Count = Count - 2
        End If
        If Left(Rom, 1) = "V" Then
            Dez = Dez + 5
            Rom = Right(Rom, Count - 1)
            Count = Count - 1
        End If
        If Left(Rom, 2) = "IV" Then
            Dez = Dez + 4
            Rom = Right(Rom, Count - 2)
            Count = Count - 2
        End If
        If Left(Rom, 3) = "III" Then
            Dez = Dez + 3
            Rom = Right(Rom, Count - 3)
            Count = Count - 3
        End If
        If Left(Rom, 2) = "II" Then
            Dez = Dez + 2
            Rom = Right(Rom, Count - 2)
            Count = Count - 2
        End If
        ' After this last step, any text still left over is ignored. For example, "IIII" gives III
        ' = 3 and then I = 4, but "IIIII" also returns 4.
        If Left(Rom, 1) = "I" Then
            Dez = Dez + 1
            Rom = Right(Rom, Count - 1)
            Count = Count - 1
        End If
        ' The Integer total is returned as a Double.
        Return Dez
    End Function
End Module
