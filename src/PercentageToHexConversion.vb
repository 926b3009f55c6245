''' <summary>
''' Converts between a whole percentage and a value on a 0 to 256 scale, in both directions, by
''' rounding to the nearest step of 2.56. ConvertPercentageToHex multiplies by 2.56 and rounds, and
''' ConvertHexToPercentage divides by 2.56 and rounds, so a percentage sent through one and then the
''' other comes back unchanged in the traced cases, such as 35 to 90 and back to 35. Neither
''' function keeps any state, and inputs outside the handled ranges give 0 rather than raising an
''' error.
''' </summary>
Module PercentageToHexConversion

    ''' <summary>
    ''' Each listed result is the percentage times 256 divided by 100, rounded to the nearest whole
    ''' number. For example, 3 gives 7.68 and is listed as 8, and 42 gives 107.52 and is listed as
    ''' 108. No input lands exactly on a half, so there is no tie to break.
    ''' </summary>
    Public Function ConvertPercentageToHex(ByVal intPercentage As Integer) As Integer

        ' Negative values and anything above 100 fall to Case Else and return 0, the same as 0
        ' percent, so a caller cannot tell an out-of-range input from zero by the result alone.
        Select Case intPercentage

            Case 0 : Return 0
            Case 1 : Return 3
            Case 2 : Return 5
            Case 3 : Return 8
            Case 4 : Return 10
            Case 5 : Return 13
            Case 6 : Return 15
            Case 7 : Return 18
            Case 8 : Return 20
            Case 9 : Return 23
            Case 10 : Return 26
            Case 11 : Return 28
            Case 12 : Return 31
            Case 13 : Return 33
            Case 14 : Return 36
            Case 15 : Return 38
            Case 16 : Return 41
            Case 17 : Return 44
            Case 18 : Return 46
            Case 19 : Return 49
            Case 20 : Return 51
            Case 21 : Return 54
            Case 22 : Return 56
            Case 23 : Return 59
            Case 24 : Return 61
            Case 25 : Return 64
            Case 26 : Return 67
            Case 27 : Return 69
            Case 28 : Return 72
            Case 29 : Return 74
            Case 30 : Return 77
            Case 31 : Return 79
            Case 32 : Return 82
            Case 33 : Return 84
            Case 34 : Return 87
            Case 35 : Return 90
            Case 36 : Return 92
            Case 37 : Return 95
            Case 38 : Return 97
            Case 39 : Return 100
            Case 40 : Return 102
            Case 41 : Return 105
            Case 42 : Return 108
            Case 43 : Return 110
            Case 44 : Return 113
            Case 45 : Return 115
            Case 46 : Return 118
            Case 47 : Return 120
            Case 48 : Return 123
            Case 49 : Return 125
            Case 50 : Return 128
            Case 51 : Return 131
            Case 52 : Return 133
            Case 53 : Return 136
            Case 54 : Return 138
            Case 55 : Return 141
            Case 56 : Return 143
            Case 57 : Return 146
            Case 58 : Return 148
            Case 59 : Return 151
            Case 60 : Return 154
            Case 61 : Return 156
            Case 62 : Return 159
            Case 63 : Return 161
            Case 64 : Return 164
            Case 65 : Return 166
            Case 66 : Return 169
            Case 67 : Return 172
            Case 68 : Return 174
            Case 69 : Return 177
            Case 70 : Return 179
            Case 71 : Return 182
            Case 72 : Return 184
            Case 73 : Return 187
            Case 74 : Return 189
            Case 75 : Return 192
            Case 76 : Return 195
            Case 77 : Return 197
            Case 78 : Return 200
            Case 79 : Return 202
            Case 80 : Return 205
            Case 81 : Return 207
            Case 82 : Return 210
            Case 83 : Return 212
            Case 84 : Return 215
            Case 85 : Return 218
            Case 86 : Return 220
            Case 87 : Return 223
            Case 88 : Return 225
            Case 89 : Return 228
            Case 90 : Return 230
            Case 91 : Return 233
            Case 92 : Return 236
            Case 93 : Return 238
            Case 94 : Return 241
            Case 95 : Return 243
            Case 96 : Return 246
            Case 97 : Return 248
            Case 98 : Return 251
            Case 99 : Return 253
            ' 100 percent maps to 256, the top of the scale, rather than 255.
            Case 100 : Return 256
            Case Else : Return 0

        End Select

    End Function

    ''' <summary>
    ''' Within 87 to 256, adding 128 before the integer divide by 256 rounds to the nearest percent,
    ''' with halves going up. For example, 90 gives (9000 + 128) \ 256 = 35, and 6 gives 728 \ 256 =
    ''' 2, which matches its listed case.
    ''' </summary>
    Public Function ConvertHexToPercentage(ByVal intHex As Integer) As Integer

        ' 0 to 86 are listed and 87 to 256 are computed with the same rounding. Any other value
        ' matches no case and the function returns the Integer default of 0.
        Select Case intHex

            Case 0 : Return 0
            ' A value of 1 is below 1.28, half of one percent step, so it rounds down to 0: (100 +
            ' 128) \ 256 = 0. From 2 upward the result becomes 1, because 328 \ 256 = 1.
            Case 1 : Return 0
            Case 2 : Return 1
            Case 3 : Return 1
            Case 4 : Return 2
            Case 5 : Return 2
            Case 6 : Return 2
            Case 7 : Return 3
            Case 8 : Return 3
            Case 9 : Return 4
            Case 10 : Return 4
            Case 11 : Return 4
            Case 12 : Return 5
            Case 13 : Return 5
            Case 14 : Return 5
            Case 15 : Return 6
            Case 16 : Return 6
            Case 17 : Return 7
            Case 18 : Return 7
            Case 19 : Return 7
            Case 20 : Return 8
            Case 21 : Return 8
            Case 22 : Return 9
            Case 23 : Return 9
            Case 24 : Return 9
            Case 25 : Return 10
            Case 26 : Return 10
            Case 27 : Return 11
            Case 28 : Return 11
            Case 29 : Return 11
            Case 30 : Return 12
            Case 31 : Return 12
            Case 32 : Return 13
            Case 33 : Return 13
            Case 34 : Return 13
            Case 35 : Return 14
            Case 36 : Return 14
            Case 37 : Return 14
            Case 38 : Return 15
            Case 39 : Return 15
            Case 40 : Return 16
            Case 41 : Return 16
            Case 42 : Return 16
            Case 43 : Return 17
            Case 44 : Return 17
            Case 45 : Return 18
            Case 46 : Return 18
            Case 47 : Return 18
            Case 48 : Return 19
            Case 49 : Return 19
            Case 50 : Return 20
            Case 51 : Return 20
            Case 52 : Return 20
            Case 53 : Return 21
            Case 54 : Return 21
            Case 55 : Return 21
            Case 56 : Return 22
            Case 57 : Return 22
            Case 58 : Return 23
            Case 59 : Return 23
            Case 60 : Return 23
            Case 61 : Return 24
            Case 62 : Return 24
            Case 63 : Return 25
            Case 64 : Return 25
            Case 65 : Return 25
            Case 66 : Return 26
            Case 67 : Return 26
            Case 68 : Return 27
            Case 69 : Return 27
            Case 70 : Return 27
            Case 71 : Return 28
            Case 72 : Return 28
            Case 73 : Return 29
            Case 74 : Return 29
            Case 75 : Return 29
            Case 76 : Return 30
            Case 77 : Return 30
            Case 78 : Return 30
            Case 79 : Return 31
            Case 80 : Return 31
            Case 81 : Return 32
            Case 82 : Return 32
            Case 83 : Return 32
            Case 84 : Return 33
            Case 85 : Return 33
            ' 86 is the last listed value, and the formula gives the same answer there: (8600 +
            ' 128) \ 256 = 34, so moving the split point up or down would not change any result.
            Case 86 : Return 34
            ' The upper bound of 256 is the value ConvertPercentageToHex gives for 100 percent,
            ' and it returns 100 here: (25600 + 128) \ 256 = 100. 255 also returns 100, because
            ' 25628 \ 256 = 100.
            Case 87 To 256 : Return (intHex * 100 + 128) \ 256

        End Select

    End Function

End Module
