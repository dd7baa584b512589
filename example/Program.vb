Imports UP2013EDIT
Imports UP2013Module
Imports UP2013OPTION

''' <summary>
''' The example: shows the dialog that the first argument names, as a caller would, and prints
''' what it hands back, one Name=value a line.
''' </summary>
Module Program

    ''' <summary>
    ''' The first argument picks the dialog, and each case sets what that dialog needs before
    ''' ShowDialog, which blocks until the dialog closes, then prints its results. An unknown or
    ''' missing first argument prints the usage and sets exit code 2.
    ''' </summary>
    Sub Main(ByVal args As String())
        Select Case Arg(args, 0)
            Case "fill"
                Dim fill As New FormFill
                ' &HFFFF is 65535, the highest address offered, so the end of the range opens at
                ' FFFF.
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
                ' Find stays Nothing when no bytes were handed back; each byte prints as two hex
                ' digits, so 0ABC prints as 0A BC.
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
                ' Enum.Parse needs the exact member name hex, dec or oct and throws for anything
                ' else, an empty argument included.
                jump.OffsetMode = [Enum].Parse(GetType(ModuleEdit.OffsetMode), Arg(args, 1))
                jump.Language = Arg(args, 2)
                jump.ShowDialog()
                Console.WriteLine("Ok=" & jump.Ok)
                Console.WriteLine("Address=" & jump.Address)
            Case "option"
                ShowOption(args)
            Case Else
                Console.WriteLine("usage: Example fill|find [Language] | goto hex|dec|oct [Language]" &
                                  " | option [Language] [Oem] [HardVer] [MbVer] [OperType]")
                Environment.ExitCode = 2
        End Select
    End Sub

    ''' <summary>
    ''' Shows the Options dialog for one device with 4 GB of NAND and no NOR or SRAM, and one host,
    ''' then prints Ok, what was changed and the whole summary.
    ''' </summary>
    Private Sub ShowOption(ByVal args As String())
        ' Sizes left at 0 mean the device has no NOR or SRAM.
        Dim dev As gDeviceStructure
        dev.Vcc = 3300 : dev.Vccq = 1800 : dev.Vccio = 1800 : dev.Vpp = 3300 : dev.OverCurrent = 200
        dev.PulseNand = 100 : dev.TimeOutNand = 700 : dev.TimeEraseNand = 100
        ' 4L makes the product a Long, 4294967296; the same product in Integer would overflow.
        dev.SizeAllNand = 4L * 1073741824

        Dim opt As gOptionStructure
        opt.Language = Arg(args, 1)
        ' With no Oem argument the dialog gets PRO.
        opt.Oem = If(Arg(args, 2) = "", "PRO", Arg(args, 2))
        opt.HardVer = Arg(args, 3)
        opt.MbVer = Arg(args, 4)
        opt.OperType = Arg(args, 5)
        opt.Vcc = 3300 : opt.VccQ = 1800 : opt.VccIO = 1800 : opt.Vpp = 3300 : opt.OverCurrent = 200
        opt.Alarm = True : opt.CheckTouch = True : opt.Beep = True
        opt.PulseNand = 100 : opt.TimeOutNand = 700 : opt.TimeEraseNand = 100 : opt.PulseSram = 100
        opt.ClearBufferSelect = True
        opt.BufferPath = gcBasePath & "\BUF"
        opt.ChecksumAlgo = "CheckSum64"
        ' 2147483648 bytes, which the dialog shows as 2GB.
        opt.NoneChecksumBigBuffer = 2L * 1073741824
        opt.StartByTouched = True : opt.StartByWaitTimes = 5 : opt.ReportToAuto = True
        opt.LogPath = gcBasePath & "\Log"

        Dim sta As gStatsStructure
        sta.MaxSuccess = 50000 : sta.MaxFalure = 1000
        ' One element per array, so there is a single host.
        sta.Success = {120} : sta.Falure = {3} : sta.Times = {3600}

        Dim options As New FormOption
        ' gOptionStructure is a structure, so opt keeps the values given while the dialog's Opt
        ' takes the edits; the change summary compares the two.
        options.Opt = opt
        options.Dev = dev
        options.Sta = sta
        options.ShowDialog()
        Console.WriteLine("Ok=" & options.Ok)
        Console.WriteLine("Changes=")
        ' The five-argument GetOptInfo lists only settings that differ between new and old, one
        ' per line, and gives an empty string when nothing changed.
        Console.WriteLine(options.GetOptInfo(options.Opt, opt, options.Sta, sta, dev))
        Console.WriteLine("Summary=")
        ' The three-argument GetOptInfo lists every setting.
        Console.WriteLine(options.GetOptInfo(options.Opt, options.Sta, dev))
    End Sub

    ''' <summary>The argument at index, or "" when it is not given.</summary>
    Private Function Arg(ByVal args As String(), ByVal index As Integer) As String
        If args.Length > index Then Return args(index)
        Return ""
    End Function

End Module
