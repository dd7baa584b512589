''' <summary>
''' Defines the number bases in which addresses are typed and shown.
''' </summary>
Module ModuleEdit
    Public Enum OffsetMode
        hex
        dec
        oct
    End Enum
End Module
