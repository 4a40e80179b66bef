''' <summary>
''' String helpers that Form1 calls unqualified.
''' </summary>
Module Functions

    ' One generator serves every call: the batch calls ShuffleString many times a millisecond
    ' from BackgroundWorker1's thread, and generators made per call would repeat their seeds.
    Private ReadOnly Shuffler As New Random()

    ''' <summary>
    ''' Returns the characters of Source in a random order, each exactly once.
    ''' </summary>
    Public Function ShuffleString(ByVal Source As String) As String
        Dim Chars As Char() = Source.ToCharArray()
        SyncLock Shuffler
            For i As Integer = Chars.Length - 1 To 1 Step -1
                Dim j As Integer = Shuffler.Next(i + 1)
                Dim Tmp As Char = Chars(i)
                Chars(i) = Chars(j)
                Chars(j) = Tmp
            Next
        End SyncLock
        Return New String(Chars)
    End Function

    ''' <summary>
    ''' True for a whole number that fits an Integer, False for "" or any other text.
    ''' </summary>
    Public Function IsInteger(ByVal text As String) As Boolean
        Dim Value As Integer
        Return Integer.TryParse(text, Value)
    End Function

End Module
