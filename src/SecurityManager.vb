' The activation key algorithm is the vendor's and is not to be had here, so CheckKey refuses
' every key: the program stays on its trial until a real key check is put in its place.
Public Class SecurityManager

    ' A number derived from this machine's name and processor count.
    Public Function GetSerial() As Long
        Dim serial As Long = 0
        For Each c As Char In Environment.MachineName & Environment.ProcessorCount
            serial = (serial * 31 + AscW(c)) Mod 100000000
        Next
        Return serial
    End Function

    Public Function CheckKey(ByVal key As Long) As Boolean
        Return False
    End Function

End Class
