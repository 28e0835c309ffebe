' Declares vbausbio.dll entry points as Shared methods, so callers use the class name without
' creating an instance.
Option Strict On
Option Explicit On 

Public Class USBIO
    'dllの関数定義を記述する
    Declare Function uio_out Lib "vbausbio.dll" (ByVal Port As Integer, ByVal OutDat As Integer, ByVal p3 As Integer) As Integer
    ''' <summary>
    ''' The read value comes back through the ByRef Byte argument.
    ''' </summary>
    Declare Function uio_inp Lib "vbausbio.dll" (ByRef InpDat As Byte, ByVal Port As Integer, ByVal p3 As Integer) As Integer
    Declare Function uio_find Lib "vbausbio.dll" () As Integer
    Declare Function uio_free Lib "vbausbio.dll" () As Integer
    Declare Function uio_getdevs Lib "vbausbio.dll" () As Integer
    Declare Function uio_seldev Lib "vbausbio.dll" (ByVal p1 As Integer) As Integer
End Class
