''' <summary>
''' Adds or subtracts two Int16 values and returns the result as a 32-bit Integer.
''' </summary>
Public Class NumberMachine

    Function DoAddition(ByVal x As Int16, ByVal y As Int16) As Integer
        ' Widening x first makes the arithmetic 32-bit, so 32767 + 1 gives 32768 instead of
        ' overflowing Int16.
        Return CInt(x) + y
    End Function
    Function DoSubtraction(ByVal x As Int16, ByVal y As Int16) As Integer
        ' The widest gap, 32767 - (-32768) = 65535, still fits in Integer.
        Return CInt(x) - y
    End Function

End Class
