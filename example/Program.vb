Imports UP2013EDIT

''' <summary>
''' The example: shows the dialog that the first argument names, as a caller would, and prints
''' what it hands back, one Name=value a line.
''' </summary>
Module Program

    Sub Main(ByVal args As String())
        Select Case Arg(args, 0)
            Case "fill"
                Dim fill As New FormFill
                fill.MaxAdds = &HFFFF
                fill.Language = Arg(args, 1)
                fill.ShowDialog()
                Console.WriteLine("Ok=" & fill.Ok)
                Console.WriteLine("Fill=" & fill.Fill)
                Console.WriteLine("FillStart=" & fill.FillStart)
                Console.WriteLine("FillEnd=" & fill.FillEnd)
            Case "find"
                Dim find As New FormFind
                find.Language = Arg(args, 1)
                find.ShowDialog()
                Console.WriteLine("Ok=" & find.Ok)
                Dim bytes As New List(Of String)
                If find.Find IsNot Nothing Then
                    For Each b As Byte In find.Find
                        bytes.Add(b.ToString("X2"))
                    Next
                End If
                Console.WriteLine("Find=" & String.Join(" ", bytes))
                Console.WriteLine("FindDown=" & find.FindDown)
            Case "goto"
                Dim jump As New FormGoto
                jump.MaxAdds = &HFFFF
                jump.OffsetMode = [Enum].Parse(GetType(ModuleEdit.OffsetMode), Arg(args, 1))
                jump.Language = Arg(args, 2)
                jump.ShowDialog()
                Console.WriteLine("Ok=" & jump.Ok)
                Console.WriteLine("Address=" & jump.Address)
            Case Else
                Console.WriteLine("usage: Example fill|find [Language] | goto hex|dec|oct [Language]")
                Environment.ExitCode = 2
        End Select
    End Sub

    ''' <summary>The argument at index, or "" when it is not given.</summary>
    Private Function Arg(ByVal args As String(), ByVal index As Integer) As String
        If args.Length > index Then Return args(index)
        Return ""
    End Function

End Module
