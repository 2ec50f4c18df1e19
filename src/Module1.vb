''' <summary>
''' Prints the letters A through Q to the console in random order, each exactly once, by drawing and
''' then removing random list entries.
''' </summary>
Public Module Module1

    Public Sub Main()

        Dim AllTheLetters As New List(Of String)
        With AllTheLetters
            .Add("A")
            .Add("B")
            .Add("C")
            .Add("D")
            .Add("E")
            .Add("F")
            .Add("G")
            .Add("H")
            .Add("I")
            .Add("J")
            .Add("K")
            .Add("L")
            .Add("M")
            .Add("N")
            .Add("O")
            .Add("P")
            .Add("Q")
        End With


        Dim RNDN As Integer

        Randomize()

        Do While AllTheLetters.Count > 0

            ' Rnd is below 1, so with 5 letters left this yields an index from 0 to 4.
            RNDN = Int(Rnd() * AllTheLetters.Count)
            Console.WriteLine(AllTheLetters(RNDN))
            AllTheLetters.RemoveAt(RNDN)


        Loop

    End Sub

End Module
