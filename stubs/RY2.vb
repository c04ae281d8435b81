' STAND-IN for the USB licence dongle's driver library (RY2_Find, RY2_Open, RY2_Read), called by
' Sprawdz_ROCK. The dongle is a device these machines lack: this stand-in finds no dongle, opens
' none and reads nothing, so the program always goes on in demo mode.
Module RY2
    ''' <summary>Number of dongles found: none.</summary>
    Public Function RY2_Find() As Integer
        Return 0
    End Function

    ''' <summary>Opens the dongle with the given number and ID; negative when none opens.</summary>
    Public Function RY2_Open(Nr As Integer, Id As Integer, ByRef Uchwyt As Long) As Integer
        Return -1
    End Function

    ''' <summary>Reads one block of the opened dongle into Buf; negative when nothing is read.</summary>
    Public Function RY2_Read(Uchwyt As Integer, Blok As Integer, ByRef Buf As String) As Integer
        Return -1
    End Function
End Module
