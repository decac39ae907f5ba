''' <summary>
''' Single-byte command codes, each the character code of a capital letter; for example, Version is
''' AscW("V") = 86.
''' </summary>
Public Class clsCommand
    Public Const Version As Byte = AscW("V")
    Public Const ConfigCommand As Byte = AscW("C")
    Public Const WriteToFlash As Byte = AscW("W")
    Public Const LoadSetupData As Byte = AscW("L")
    Public Const ReadSetupData As Byte = AscW("R")
    Public Const Monitor As Byte = AscW("M")
    Public Const Test As Byte = AscW("T")
End Class
