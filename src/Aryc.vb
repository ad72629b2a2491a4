''' <summary>
''' Converts whole numbers between decimal, binary, octal and hexadecimal, with the decimal side
''' held as Long and the other bases as text. Methods that produce text from a decimal value divide
''' repeatedly by the base, and methods that read text build the value up by position. Conversions
''' between hexadecimal and octal use binary as the middle step: each digit expands to a fixed-width
''' bit group, and the bits are then regrouped after zero padding on the left. Binary, octal and
''' hexadecimal results lose their leading zeros, so a zero value comes back as an empty string, and
''' so does any decimal input of zero or below. The class keeps no state, so its methods can be
''' called in any order.
''' </summary>
Public Class AryC
    '十进制转二进制
    Public Function DEC_to_BIN(ByVal Dec As Long) As String
        Dim temBin As String = ""
        ' Remainders come out least significant first, so each one is prepended; 6 gives "0", then
        ' "10", then "110". An input of zero or below skips the loop and returns an empty string.
        Do While Dec > 0
            temBin = (Dec Mod 2) & temBin
            Dec = Dec \ 2
        Loop
        DEC_to_BIN = temBin
    End Function
    '二进制转换十进制
    Public Function BIN_to_DEC(ByVal Bin As String) As Long
        Dim temDec As Long
        Dim i As Long
        For i = 1 To Len(Bin)
            ' Doubles the running total and adds each new bit, so "101" goes 1, 2, 5. Val reads
            ' each character on its own, so a non-digit adds 0 and a digit such as "2" adds 2
            ' instead of being refused.
            temDec = temDec * 2 + Val(Mid(Bin, i, 1))
        Next
        BIN_to_DEC = temDec
    End Function
    '十六进制转二进制
    Public Function HEX_to_BIN(ByVal Hex As String) As String
        Dim temBin As String = Nothing
        Hex = UCase(Hex)
        For i As Long = 1 To Len(Hex)
            ' Each recognised digit expands to exactly four bits, and characters with no matching
            ' Case add nothing; "1A" builds "00011010".
            Select Case Mid(Hex, i, 1)
                Case "0"
                    temBin = temBin & "0000"
                Case "1"
                    temBin = temBin & "0001"
                Case "2"
                    temBin = temBin & "0010"
                Case "3"
                    temBin = temBin & "0011"
                Case "4"
                    temBin = temBin & "0100"
                Case "5"
                    temBin = temBin & "0101"
                Case "6"
                    temBin = temBin & "0110"
                Case "7"
                    temBin = temBin & "0111"
                Case "8"
                    temBin = temBin & "1000"
                Case "9"
                    temBin = temBin & "1001"
                Case "A"
                    temBin = temBin & "1010"
                Case "B"
                    temBin = temBin & "1011"
                Case "C"
                    temBin = temBin & "1100"
                Case "D"
                    temBin = temBin & "1101"
                Case "E"
                    temBin = temBin & "1110"
                Case "F"
                    temBin = temBin & "1111"
            End Select

        Next

        ' Strips the padding left by the first digit, so "00011010" becomes "11010"; an all-zero
        ' result shrinks to an empty string.
        Do While Left(temBin, 1) = "0"
            temBin = Right(temBin, Len(temBin) - 1)
        Loop
        HEX_to_BIN = temBin
    End Function
    '二进制转十六进制
    Public Function BIN_to_HEX(ByVal Bin As String) As String
        Dim temHex As String = Nothing
        If (Len(Bin) Mod 4 <> 0) Then
            ' Mod binds tighter than subtraction, so the padding is 4 minus the remainder; "11010"
            ' (length 5) gets three zeros and becomes "00011010", so every slice lines up with one
            ' hex digit.
            Bin = New String("0"c, 4 - Len(Bin) Mod 4) & Bin
        End If
        For i As Long = 1 To Len(Bin) Step 4 'Len是显示字符的长度
            ' Each aligned four-bit slice maps to one hex digit; a slice holding anything other
            ' than 0 or 1 matches no Case and is dropped.
            Select Case Mid(Bin, i, 4)
                Case "0000"
                    temHex = temHex & "0"
                Case "0001"
                    temHex = temHex & "1"
                Case "0010"
                    temHex = temHex & "2"
                Case "0011"
                    temHex = temHex & "3"
                Case "0100"
                    temHex = temHex & "4"
                Case "0101"
                    temHex = temHex & "5"
                Case "0110"
                    temHex = temHex & "6"
                Case "0111"
                    temHex = temHex & "7"
                Case "1000"
                    temHex = temHex & "8"
                Case "1001"
                    temHex = temHex & "9"
                Case "1010"
                    temHex = temHex & "A"
                Case "1011"
                    temHex = temHex & "B"
                Case "1100"
                    temHex = temHex & "C"
                Case "1101"
                    temHex = temHex & "D"
                Case "1110"
                    temHex = temHex & "E"
                Case "1111"
                    temHex = temHex & "F"
            End Select
        Next
        ' Same zero stripping as in HEX_to_BIN, so "00011010" yields "1A".
        Do While Left(temHex, 1) = "0"
            temHex = Right(temHex, Len(temHex) - 1)
        Loop
        BIN_to_HEX = temHex
    End Function
    '十六进制转十进制
    Public Function HEX_to_DEC(ByVal Hex As String) As Long
        Dim temNum As Long
        Hex = UCase(Hex)
        For i As Long = 1 To Len(Hex)
            ' Reads digits from the right so that i - 1 is the power of 16 for the current
            ' position; "1A" adds 10 at i = 1 and 16 at i = 2, giving 26. An unknown character
            ' matches no Case but still uses up a position, so it acts as a zero digit.
            Select Case Mid(Hex, Len(Hex) - i + 1, 1)
                Case "0"
                    temNum = temNum + 16 ^ (i - 1) * 0
                Case "1"
                    temNum = temNum + 16 ^ (i - 1) * 1
                Case "2"
                    temNum = temNum + 16 ^ (i - 1) * 2
                Case "3"
                    temNum = temNum + 16 ^ (i - 1) * 3
                Case "4"
                    temNum = temNum + 16 ^ (i - 1) * 4
                Case "5"
                    temNum = temNum + 16 ^ (i - 1) * 5
                Case "6"
                    temNum = temNum + 16 ^ (i - 1) * 6
                Case "7"
                    temNum = temNum + 16 ^ (i - 1) * 7
                Case "8"
                    temNum = temNum + 16 ^ (i - 1) * 8
                Case "9"
                    temNum = temNum + 16 ^ (i - 1) * 9
                Case "A"
                    temNum = temNum + 16 ^ (i - 1) * 10
                Case "B"
                    temNum = temNum + 16 ^ (i - 1) * 11
                Case "C"
                    temNum = temNum + 16 ^ (i - 1) * 12
                Case "D"
                    temNum = temNum + 16 ^ (i - 1) * 13
                Case "E"
                    temNum = temNum + 16 ^ (i - 1) * 14
                Case "F"
                    temNum = temNum + 16 ^ (i - 1) * 15
            End Select
        Next
        HEX_to_DEC = temNum
    End Function
    '十进制转十六进制
    Public Function DEC_to_HEX(ByVal Dec As Long) As String
        Dim digit As String
        Dim temNum As String = ""
        Do While Dec > 0
            ' Assigning the numeric remainder to a String stores its decimal text, which is why
            ' the Cases compare against "10" to "15"; remainders 0 to 9 pass through as single
            ' characters. 255 yields "F" and then "F", giving "FF".
            digit = Dec Mod 16
            Select Case digit
                Case "10"
                    digit = "A"
                Case "11"
                    digit = "B"
                Case "12"
                    digit = "C"
                Case "13"
                    digit = "D"
                Case "14"
                    digit = "E"
                Case "15"
                    digit = "F"
            End Select
            temNum = digit & temNum
            Dec = Dec \ 16
        Loop
        DEC_to_HEX = temNum
    End Function
    '十进制转八进制
    Public Function DEC_to_OCT(ByVal Dec As Long) As String
        Dim temNum As String = ""
        Do While Dec > 0
            ' Same remainder loop as DEC_to_BIN with base 8; 8 yields "0" and then "10".
            temNum = (Dec Mod 8) & temNum
            Dec = Dec \ 8
        Loop
        DEC_to_OCT = temNum
    End Function
    '八进制转十进制
    Public Function OCT_to_DEC(ByVal Oct As String) As Long
        Dim temNum As Long
        For i As Long = 1 To Len(Oct) 'Len是显示字符的长度
            ' Right-to-left positional sum as in HEX_to_DEC; "17" gives 7 + 8 = 15. Characters
            ' such as "8" or "9" match no Case and count as zero in their position.
            Select Case Mid(Oct, Len(Oct) - i + 1, 1)
                Case "0"
                    temNum = temNum + 8 ^ (i - 1) * 0
                Case "1"
                    temNum = temNum + 8 ^ (i - 1) * 1
                Case "2"
                    temNum = temNum + 8 ^ (i - 1) * 2
                Case "3"
                    temNum = temNum + 8 ^ (i - 1) * 3
                Case "4"
                    temNum = temNum + 8 ^ (i - 1) * 4
                Case "5"
                    temNum = temNum + 8 ^ (i - 1) * 5
                Case "6"
                    temNum = temNum + 8 ^ (i - 1) * 6
                Case "7"
                    temNum = temNum + 8 ^ (i - 1) * 7
            End Select
        Next
        OCT_to_DEC = temNum
    End Function
    '二进制转八进制
    Public Function BIN_to_OCT(ByVal Bin As String) As String
        Dim temNum As String = Nothing
        If (Len(Bin) Mod 3 <> 0) Then
            ' Pads on the left to a multiple of three bits: "1010" (length 4) gets two zeros and
            ' becomes "001010", which splits into "001" and "010" to give "12".
            Bin = New String("0"c, 3 - Len(Bin) Mod 3) & Bin
        End If
        For i As Long = 1 To Len(Bin) Step 3 'Len是显示字符的长度
            ' A three-character slice containing anything but 0 or 1 matches no Case and adds no
            ' digit.
            Select Case Mid(Bin, i, 3)
                Case "000"
                    temNum = temNum & "0"
                Case "001"
                    temNum = temNum & "1"
                Case "010"
                    temNum = temNum & "2"
                Case "011"
                    temNum = temNum & "3"
                Case "100"
                    temNum = temNum & "4"
                Case "101"
                    temNum = temNum & "5"
                Case "110"
                    temNum = temNum & "6"
                Case "111"
                    temNum = temNum & "7"
            End Select
        Next
        Do While Left(temNum, 1) = "0"
            temNum = Right(temNum, Len(temNum) - 1)
        Loop
        BIN_to_OCT = temNum
    End Function
    '八进制转二进制
    Public Function OCT_to_BIN(ByVal Oct As String) As String
        Dim temBin As String = Nothing
        For i As Long = 1 To Len(Oct) 'Len是显示字符的长度
            ' Each octal digit expands to exactly three bits before the leading zeros are stripped
            ' below; characters without a matching Case are skipped.
            Select Case Mid(Oct, i, 1)
                Case "0"
                    temBin = temBin & "000"
                Case "1"
                    temBin = temBin & "001"
                Case "2"
                    temBin = temBin & "010"
                Case "3"
                    temBin = temBin & "011"
                Case "4"
                    temBin = temBin & "100"
                Case "5"
                    temBin = temBin & "101"
                Case "6"
                    temBin = temBin & "110"
                Case "7"
                    temBin = temBin & "111"
            End Select
        Next
        Do While Left(temBin, 1) = "0"
            temBin = Right(temBin, Len(temBin) - 1)
        Loop
        OCT_to_BIN = temBin
    End Function
    '八进制转十六进制
    Public Function OCT_to_HEX(ByVal Oct As String) As String
        ' Goes through binary rather than decimal, so no Long value is involved; "17" becomes
        ' "1111" and then "F".
        OCT_to_HEX = BIN_to_HEX(OCT_to_BIN(Oct))
    End Function
    '十六进制转八进制
    Public Function HEX_to_OCT(ByVal Hex As String) As String
        Hex = UCase(Hex)
        ' "FF" becomes "11111111", which BIN_to_OCT pads to nine bits and reads as "377".
        HEX_to_OCT = BIN_to_OCT(HEX_to_BIN(Hex))
    End Function
End Class
