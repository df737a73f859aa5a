''' <summary>
''' Rebuilds text from a digit string. A header gives the character count and a run of filler to
''' skip. After it, each character comes from a record: a selector digit, a width digit and a digit
''' group. The selector reorders the group's first four digits into a character code.
''' Form1.ProgressBar1 shows the share done.
''' </summary>
Module DModule

    Function Decode(ByVal text As String)
        Dim startValue As Long
        Dim nowValue As Long
        Dim eachVal As String
        Dim eachText As String = Nothing

        ' The first two characters give n, the width of the count field that follows them; e.g.
        ' "03120..." gives n = 3 and a count of 120.
        Dim length As Long = Mid$(text, 3, Val(Mid$(text, 1, 2)))
        ' Skips the count, two more characters, a one-digit k at position n + 5, k digits holding
        ' m, and then m filler characters, so the loop's first increment lands on the first
        ' record's selector.
        startValue = 2 + Val(Mid$(text, 1, 2)) + 2 + 1 + Val(Mid$(text, 2 + Val(Mid$(text, 1, 2)) + 2 + 1, 1)) + Val(Mid$(text, 2 + Val(Mid$(text, 1, 2)) + 2 + 1 + 1, Mid$(text, 2 + Val(Mid$(text, 1, 2)) + 2 + 1, 1)))
        ''전체 길이

        Dim sb As New System.Text.StringBuilder

        For nowValue = 1 To length
            My.Application.DoEvents()

            startValue += 1
            eachVal = Mid$(text, startValue + 2, Val(Mid$(text, startValue + 1, 1)))
            ' Selector 0 moves the fourth digit to the front, so record "040650" gives eachVal
            ' "0650" and eachText "0065".
            Select Case Mid$(text, startValue, 1)
                Case 0
                    eachText = Mid$(eachVal, 4, 1) & Mid$(eachVal, 1, 1) & Mid$(eachVal, 2, 1) & Mid$(eachVal, 3, 1)
                Case 1
                    eachText = Mid$(eachVal, 3, 1) & Mid$(eachVal, 2, 1) & Mid$(eachVal, 1, 1) & Mid$(eachVal, 4, 1)
                Case 2
                    eachText = Mid$(eachVal, 2, 1) & Mid$(eachVal, 4, 1) & Mid$(eachVal, 3, 1) & Mid$(eachVal, 1, 1)
                Case 3
                    eachText = Mid$(eachVal, 3, 1) & Mid$(eachVal, 2, 1) & Mid$(eachVal, 4, 1) & Mid$(eachVal, 1, 1)
                Case 4
                    eachText = Mid$(eachVal, 2, 1) & Mid$(eachVal, 4, 1) & Mid$(eachVal, 1, 1) & Mid$(eachVal, 3, 1)
                Case 5
                    eachText = Mid$(eachVal, 1, 1) & Mid$(eachVal, 4, 1) & Mid$(eachVal, 2, 1) & Mid$(eachVal, 3, 1)
                Case 6
                    eachText = Mid$(eachVal, 3, 1) & Mid$(eachVal, 1, 1) & Mid$(eachVal, 2, 1) & Mid$(eachVal, 4, 1)
                Case 7
                    eachText = Mid$(eachVal, 1, 1) & Mid$(eachVal, 2, 1) & Mid$(eachVal, 3, 1) & Mid$(eachVal, 4, 1)
                Case 8
                    eachText = Mid$(eachVal, 4, 1) & Mid$(eachVal, 3, 1) & Mid$(eachVal, 1, 1) & Mid$(eachVal, 2, 1)
                Case 9
                    eachText = Mid$(eachVal, 1, 1) & Mid$(eachVal, 4, 1) & Mid$(eachVal, 2, 1) & Mid$(eachVal, 3, 1)
            End Select
            If Len(eachVal) > 4 Then
                eachText = eachText & Mid$(eachVal, 5, Len(eachVal) - 4)
            End If
            ''각 문자에 대한 변형

            ''숫자로 변환
            Select Case Left$(eachText, 1)
                ' A leading 0 is dropped by Val, so "0065" gives 65 and Chr turns it into "A"; a
                ' leading 1 becomes a minus sign, so "1065" gives -65; any other leading digit
                ' stays part of the number.
                Case 0
                    eachText = Val(eachText)
                Case 1
                    eachText = "-" & Mid$(eachText, 2, Len(eachText) - 1)
            End Select
            sb.Append(Chr(CInt(eachText)))

            ' A count of 0 runs no iterations, so this division never meets a zero length.
            Form1.ProgressBar1.Value = CInt(nowValue * 100 \ length)

            ' Moves past the width digit and the w-digit group so the next increment lands on the
            ' next record's selector.
            startValue = startValue + 1 + CDbl(Mid$(text, startValue + 1, 1))
        Next

        Return sb.ToString()
    End Function
End Module
