Imports _8x8_USB

''' <summary>
''' Prints the 8 x 8 pattern of each character of the text given as the first argument, picked
''' from Code_table.TS by character code. Only A and B are given patterns here.
''' </summary>
Module Program

    ''' <summary>Turns rows of "#" (lit) and "." (dark) into one pattern, row after row.</summary>
    Function Pattern(ParamArray rows() As String) As Boolean()
        Return String.Concat(rows).Select(Function(c) c = "#"c).ToArray()
    End Function

    Sub Main(args As String())
        If args.Length = 0 Then
            Console.WriteLine("usage: example TEXT")
            Return
        End If

        Dim table As New Code_table()
        Code_table.TS_65 = Pattern("..####..", ".#....#.", "#......#", "#......#",
                                   "########", "#......#", "#......#", "#......#")
        Code_table.TS_66 = Pattern("######..", "#.....#.", "#.....#.", "######..",
                                   "#.....#.", "#......#", "#......#", "#######.")
        Code_table.TS = Enumerable.Range(0, 256).Select(
            Function(code) GetType(Code_table).GetField("TS_" & code).GetValue(Nothing)).ToArray()

        For Each character In args(0)
            Dim code = AscW(character)
            If code > 255 Then
                Console.WriteLine($"{character}: code {code} has no field")
            ElseIf Code_table.TS(code) Is Nothing Then
                Console.WriteLine($"{character}: code {code} has no pattern")
            Else
                Console.WriteLine(character)
                Dim bits = DirectCast(Code_table.TS(code), Boolean())
                For row = 0 To 7
                    Console.WriteLine(String.Concat(bits.Skip(row * 8).Take(8).Select(Function(lit) If(lit, "#", "."))))
                Next
            End If
        Next
    End Sub

End Module
