''' <summary>
''' Encodes a string by turning each character's character code into a block of digits: a random
''' pattern digit, the padded code's length, its first four characters reordered by that pattern,
''' then any remaining characters. The blocks are joined in input order. Form1's progress bar is
''' updated after each character.
''' </summary>
Module EModule
    ''' <summary>
    ''' 입력된 문자열을 암호화합니다.
    ''' </summary>
    ''' <param name="text">암호화할 문자열</param>
    ''' <returns>암호화된 문자열을 리턴합니다.</returns>
    Public Function Encode(ByVal text As String)
        Dim length As Long
        Dim result As String = Nothing
        Dim code As String
        Dim temp As String
        Dim pattern As Single
        Dim cnt As Long

        ' Seeds the random generator, so the same text usually encodes differently on each call.
        Randomize()
        length = Len(text)

        Dim sb As New System.Text.StringBuilder

        ' Empty text skips the loop and returns an empty string, which also avoids dividing by
        ' zero below.
        For cnt = 1 To length
            My.Application.DoEvents()
            ' Double-byte characters can give a negative code here.
            code = Asc(Mid(text, cnt, 1))

            ' A leading "1" replaces the minus sign and "0" marks a positive code, e.g. 65 becomes
            ' "065".
            If Val(code) < 0 Then
                temp = "1" + Mid(code, 2, Len(code) + 1)
            Else
                temp = "0" + code
            End If

            ' Zeros go in front of the sign flag, so "065" becomes "0065".
            Select Case Len(temp) - 1
                Case 0 : temp = "000" + temp
                Case 1 : temp = "00" + temp
                Case 2 : temp = "0" + temp
            End Select

            pattern = Int(Rnd() * 10)

            ' With pattern 1, "0065" encodes as "146005".
            If pattern = 0 Then
                result = "0" & Len(temp) & Mid(temp, 2, 1) & Mid(temp, 3, 1) & Mid(temp, 4, 1) & Mid(temp, 1, 1)
            ElseIf pattern = 1 Then
                result = "1" & Len(temp) & Mid(temp, 3, 1) & Mid(temp, 2, 1) & Mid(temp, 1, 1) & Mid(temp, 4, 1)
            ElseIf pattern = 2 Then
                result = "2" & Len(temp) & Mid(temp, 4, 1) & Mid(temp, 1, 1) & Mid(temp, 3, 1) & Mid(temp, 2, 1)
            ElseIf pattern = 3 Then
                result = "3" & Len(temp) & Mid(temp, 4, 1) & Mid(temp, 2, 1) & Mid(temp, 1, 1) & Mid(temp, 3, 1)
            ElseIf pattern = 4 Then
                result = "4" & Len(temp) & Mid(temp, 3, 1) & Mid(temp, 1, 1) & Mid(temp, 4, 1) & Mid(temp, 2, 1)
            ElseIf pattern = 5 Then
                result = "5" & Len(temp) & Mid(temp, 1, 1) & Mid(temp, 3, 1) & Mid(temp, 4, 1) & Mid(temp, 2, 1)
            ElseIf pattern = 6 Then
                result = "6" & Len(temp) & Mid(temp, 2, 1) & Mid(temp, 3, 1) & Mid(temp, 1, 1) & Mid(temp, 4, 1)
            ElseIf pattern = 7 Then
                result = "7" & Len(temp) & Mid(temp, 1, 1) & Mid(temp, 2, 1) & Mid(temp, 3, 1) & Mid(temp, 4, 1)
            ElseIf pattern = 8 Then
                result = "8" & Len(temp) & Mid(temp, 3, 1) & Mid(temp, 4, 1) & Mid(temp, 2, 1) & Mid(temp, 1, 1)
            ElseIf pattern = 9 Then
                result = "9" & Len(temp) & Mid(temp, 1, 1) & Mid(temp, 3, 1) & Mid(temp, 4, 1) & Mid(temp, 2, 1)
            End If

            ' Characters after the fourth are appended unchanged, so a six-character code gives an
            ' eight-character block.
            If Len(temp) > 4 Then
                result += Mid(temp, 5, Len(temp) - 4)
            End If

            sb.Append(result)

            ' Integer division gives 0 to 100, e.g. 33, 66, 100 for three characters.
            Form1.ProgressBar1.Value = cnt * 100 \ length
        Next

        Return sb.ToString
    End Function

End Module
