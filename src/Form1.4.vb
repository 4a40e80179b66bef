' Turns a source string into a random string. It shuffles the source and keeps its first Num1
' characters. When CheckBox9 or CheckBox10 is ticked, it reshuffles until the first kept character
' obeys the chosen rule. The kept text's length is written to LenBox1. If SeparateBox1 holds any
' text, the kept text is then cut into NumBox1 groups of NumBox2 characters joined by that text.
' Every read of these controls and of Num1 happens within the one call, so they must be set before
' it runs.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' The two check boxes pick exactly one of the four branches, since those branches cover every
    ''' combination of their states. Each loop calls ShuffleString on the unchanged Source again on
    ''' every pass. The value returned is the grouped text when a separator is set, otherwise the
    ''' kept slice itself.
    ''' </summary>
    Private Function xGen(ByVal Source As String) As String

        ' rndBuffer holds the kept slice, MastBuff the whole shuffle it is cut from, and SepBuffer
        ' the value finally returned.
        Dim rndBuffer As String
        Dim SepBuffer As String
        Dim MastBuff As String


        rndBuffer = ""
        SepBuffer = ""
        MastBuff = ""

        ' With neither rule ticked a single shuffle is used, whatever its first character is.
        If CheckBox9.Checked = False And CheckBox10.Checked = False Then


            MastBuff = ShuffleString(Source)

            ' Strings.Left gives the whole string when Num1 exceeds its length, so a Source of 8
            ' characters with Num1 at 12 keeps all 8; a negative Num1 makes it throw
            ' ArgumentException.
            rndBuffer = Strings.Left(MastBuff, Num1)

        ElseIf CheckBox9.Checked = True And CheckBox10.Checked = False Then


            ' Each retry reshuffles the whole of Source, and only the first character is tested.
            ' A Source of nothing but the digits 0 to 9 keeps its first shuffle, as OptionT1 then
            ' clears this option.
            Do

                MastBuff = ShuffleString(Source)

                ' The exit test below reads the first character of this same slice. With Num1 at 0
                ' the slice is empty, so its first character is empty too and differs from every
                ' digit, and the loop ends after one pass.
                rndBuffer = Strings.Left(MastBuff, Num1)

            Loop Until Not Source Like "*[!0-9]*" OrElse _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) <> "0" And _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) <> "1" And _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) <> "2" And _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) <> "3" And _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) <> "4" And _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) <> "5" And _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) <> "6" And _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) <> "7" And _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) <> "8" And _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) <> "9"

        ElseIf CheckBox9.Checked = False And CheckBox10.Checked = True Then

            ' Only the ASCII letters a to z and A to Z are accepted as the first character. If
            ' Source has none of them, is empty, or Num1 is 0, the first shuffle is kept, as
            ' OptionT1 and TestT1 then clear this option or the Test button.
            Do

                ' Only the first character is checked, so letters or digits elsewhere in the slice
                ' stay where the shuffle put them; a kept slice such as "k93" passes.
                MastBuff = ShuffleString(Source)

                rndBuffer = Strings.Left(MastBuff, Num1)

            Loop Until Num1 < 1 OrElse Not Source Like "*[a-zA-Z]*" OrElse _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "a" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "b" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "c" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "d" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "e" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "f" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "g" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "h" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "i" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "j" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "k" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "l" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "m" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "n" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "o" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "p" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "q" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "r" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "s" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "t" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "u" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "v" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "w" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "x" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "y" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "z" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "A" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "B" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "C" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "D" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "E" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "F" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "G" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "H" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "I" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "J" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "K" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "L" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "M" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "N" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "O" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "P" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "Q" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "R" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "S" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "T" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "U" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "V" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "W" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "X" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "Y" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "Z"

        ElseIf CheckBox9.Checked = True And CheckBox10.Checked = True Then

            ' The exit test accepts a first character that is not one of the digits 0 to 9 and is
            ' an ASCII letter. If Source has no ASCII letter, or Num1 is 0, the first shuffle is
            ' kept, as above.
            Do

                ' Every ASCII letter already differs from all ten digits, so the letter list alone
                ' decides when this loop ends, and it behaves like the letters-only branch.
                MastBuff = ShuffleString(Source)

                rndBuffer = Strings.Left(MastBuff, Num1)

            Loop Until Num1 < 1 OrElse Not Source Like "*[a-zA-Z]*" OrElse _
            (Strings.Left(Strings.Left(MastBuff, Num1), 1) <> "0" And _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) <> "1" And _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) <> "2" And _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) <> "3" And _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) <> "4" And _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) <> "5" And _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) <> "6" And _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) <> "7" And _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) <> "8" And _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) <> "9") AndAlso _
            (Strings.Left(Strings.Left(MastBuff, Num1), 1) = "a" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "b" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "c" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "d" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "e" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "f" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "g" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "h" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "i" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "j" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "k" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "l" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "m" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "n" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "o" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "p" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "q" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "r" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "s" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "t" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "u" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "v" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "w" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "x" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "y" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "z" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "A" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "B" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "C" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "D" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "E" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "F" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "G" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "H" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "I" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "J" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "K" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "L" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "M" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "N" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "O" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "P" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "Q" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "R" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "S" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "T" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "U" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "V" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "W" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "X" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "Y" Or _
            Strings.Left(Strings.Left(MastBuff, Num1), 1) = "Z")

        End If

        ' The count shown is that of the slice before any separators are added; the Integer from
        ' Len is turned into text implicitly.
        LenBox1.Text = Len(rndBuffer)

        ' With no separator the NumBox values are never read, so their contents do not matter in
        ' this case.
        If SeparateBox1.Text = "" Then

            SepBuffer = rndBuffer

        Else

            Dim RepLen As Integer
            Dim RepFor As Integer

            ' The box texts become Integers by implicit conversion, so text that is not a number
            ' throws InvalidCastException here.
            RepFor = NumBox1.Text
            RepLen = NumBox2.Text

            Dim GroupBuffer As String

            GroupBuffer = ""

            Dim ii As Integer

            ' Worked example: rndBuffer "abcdefghij", RepFor 3, RepLen 3 and separator "-" give
            ' "abc", "def" and "ghi", joined as "abc-def-ghi". The trailing "j" is dropped because
            ' only RepFor times RepLen characters are read. With RepFor at 0 or less the loop does
            ' not run and an empty string is returned.
            For ii = 0 To RepFor - 1
                ' The separator follows every group except the last. Groups past the end of
                ' rndBuffer come out empty yet still get their separator, so "abcd" with RepFor 3
                ' and RepLen 2 gives "ab-cd-".
                If ii <> (RepFor - 1) Then
                    GroupBuffer = GroupBuffer + Mid(rndBuffer, 1 + (ii * RepLen), RepLen) + SeparateBox1.Text
                Else
                    GroupBuffer = GroupBuffer + Mid(rndBuffer, 1 + (ii * RepLen), RepLen)
                End If
            Next ii

            SepBuffer = GroupBuffer

        End If

        ' LenBox1 was set from the ungrouped slice, so the length shown there and the length of
        ' this returned text differ whenever a separator is used.
        Return SepBuffer

    End Function


End Class
