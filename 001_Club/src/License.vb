''' <summary>
''' Derives a licence key from the volume serial number of the drive the application runs from.
''' GetHDDSerialN returns that serial as hex text. PrimaryKey shifts each character by its position,
''' and GetFinalKey applies a second positional shift to PrimaryKey's output, so the three are used
''' in that order.
''' </summary>
Public Class License
    Public Shared Function GetHDDSerialN(Optional ByVal DriveLetter As String = "C") As Object
        Dim freeBytesToCaller As Long
        Dim fso
        Dim drv

        fso = CreateObject("Scripting.FileSystemObject")
        ' The drive is the one holding the application's base directory.
        drv = fso.GetDrive(fso.GetDriveName(AppDomain.CurrentDomain.BaseDirectory))
        If drv.IsReady Then
            freeBytesToCaller = drv.SerialNumber
        Else
            ' A drive that is not ready gives -1, so the caller still gets hex text rather than an
            ' error.
            freeBytesToCaller = -1
        End If
        drv = Nothing
        fso = Nothing
        Return Hex(freeBytesToCaller)
    End Function
    Public Shared Function PrimaryKey(ByVal HDDSerial As String)
        Dim primary As String = ""
        Dim SerialS As String = HDDSerial.ToUpper
        Dim L As Integer
        For L = 0 To SerialS.Length - 1
            Dim PC As Char = SerialS(L)
            ' Digits shift by their position plus 7, modulo 10, and stay digits. Any other
            ' character is shifted from 'A' by its position plus 5, modulo 27. For example, "A1"
            ' becomes "F9".
            If (IsNumeric(PC)) Then
                PC = Chr(((Val(PC) + L + 7) Mod 10) + 48)
                primary = primary & PC
            Else
                PC = Chr((Val(Asc(PC) - 65) + L + 5) Mod (10 + 7 + 10) + 65)
                primary = primary & PC
            End If
        Next
        Return primary
    End Function
    Public Shared Function GetFinalKey(ByVal PrimaryKey As String) As String
        Dim final As String = ""
        Dim SerialS As String = PrimaryKey.ToUpper
        Dim L As Integer
        For L = 0 To SerialS.Length - 1
            Dim PC As Char = SerialS(L)
            If (IsNumeric(PC)) Then
                ' This uses the same scheme with the offsets swapped: digits get position plus 5
                ' and letters get position plus 7, so "F9" becomes "M5".
                PC = Chr(((Val(PC) + L + 5) Mod (10 + 0)) + 48)
                final = final & PC
            Else
                PC = Chr((Val(Asc(PC) - 65) + L + 7) Mod (10 + 10 + 7) + 65)
                final = final & PC
            End If
        Next
        Return final
    End Function
End Class
