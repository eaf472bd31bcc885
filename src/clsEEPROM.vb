''' <summary>
''' Holds ten preset UInt16 values, a Short starting at zero, a 26-slot Object array and a 64-byte
''' array, all public fields that callers read and write directly.
''' </summary>
Public Class clsEEPROM
    ' EEPROM OFFSET + Dimension
    Public CalibraFRC As UInt16 = 50
    Public AdjustTEMP As UInt16 = 34
    Public AdjustVBATT As UInt16 = &H969B
    Public OneStepVBATT As UInt16 = 73
    Public LowBATT As UInt16 = &HED8
    Public AlertBATT As UInt16 = &HE74
    Public DeadBATT As UInt16 = &HD48
    Public RestoreBATT As UInt16 = &HF3C
    Public Prescaler As UInt16 = 10
    Public Stocked As UInt16 = 36

    Public SyncSec As Short = 0
    Public myDummy(25) As Object
    Public Dummy(63) As Byte
End Class
