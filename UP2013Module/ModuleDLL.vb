''' <summary>
''' The program's shared module: the option, device and statistics structures that the dialogs
''' edit, and the program's base folder.
''' </summary>
Public Module ModuleDLL

    ''' <summary>The program's base folder, with no trailing separator.</summary>
    Public ReadOnly gcBasePath As String = My.Application.Info.DirectoryPath

    ''' <summary>The options. Voltages are in millivolts, OverCurrent in mA.</summary>
    Public Structure gOptionStructure
        Dim Language As String
        Dim Oem As String
        Dim HardVer As String
        Dim MbVer As String
        Dim OperType As String

        Dim Vcc As Integer
        Dim VccQ As Integer
        Dim VccIO As Integer
        Dim Vpp As Integer
        Dim OverCurrent As Integer

        Dim Alarm As Boolean
        Dim CheckTouch As Boolean
        Dim CheckShort As Boolean
        Dim Beep As Boolean

        Dim PulseNor As Integer
        Dim TimeOutNor As Integer
        Dim TimeEraseNorOnce As Integer
        Dim PulseNand As Integer
        Dim TimeOutNand As Integer
        Dim TimeEraseNand As Integer
        Dim PulseSram As Integer

        Dim ClearBufferSelect As Boolean
        Dim ClearBufferClose As Boolean
        Dim CalcCheckSumAfterEdit As Boolean
        Dim BufferPath As String
        Dim ChecksumAlgo As String
        ''' <summary>Files larger than this many bytes get no checksum; 0 is no limit.</summary>
        Dim NoneChecksumBigBuffer As Long

        Dim StartByTouched As Boolean
        Dim StartByButton As Boolean
        Dim StartByWait As Boolean
        Dim StartByWaitTimes As Integer
        Dim ReportToAuto As Boolean
        Dim ReportFormAuto As Boolean
        Dim LogPath As String
    End Structure

    ''' <summary>The device's own values, voltages in millivolts; sizes in bytes, 0 where it has none.</summary>
    Public Structure gDeviceStructure
        Dim Vcc As Integer
        Dim Vccq As Integer
        Dim Vccio As Integer
        Dim Vpp As Integer
        Dim OverCurrent As Integer

        Dim PulseNor As Integer
        Dim TimeOutNor As Integer
        Dim TimeEraseNorOnce As Integer
        Dim PulseNand As Integer
        Dim TimeOutNand As Integer
        Dim TimeEraseNand As Integer
        Dim PulseSram As Integer

        Dim SizeAllNor As Long
        Dim SizeAllNand As Long
        Dim SizeAllSram As Long
    End Structure

    ''' <summary>The statistics; Success, Falure and Times hold one element per programmer host.</summary>
    Public Structure gStatsStructure
        Dim MaxSuccess As Integer
        Dim MaxFalure As Integer
        Dim Success() As Integer
        Dim Falure() As Integer
        Dim Times() As Integer
    End Structure

End Module
