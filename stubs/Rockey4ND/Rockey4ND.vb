' Stand-in for the Rockey4ND licence dongle's control (a USB device that can't be had here).
' It answers every call as a machine with no dongle plugged in: the search finds none (lp1
' stays 0) and every call returns an error code. It never answers as a dongle would, so the
' program's licence check (Module1.CheckKeyPro) stays in force.
Namespace Rockey4NDControl
    Public Class Rockey4ND
        Private Const NoDongle As UInt16 = 1

        Public Function Rockey(ByVal [function] As UInt16, ByRef handle As UInt16, ByRef lp1 As UInt32, ByRef lp2 As UInt32, ByRef p1 As UInt16, ByRef p2 As UInt16, ByRef p3 As UInt16, ByRef p4 As UInt16, ByVal buffer As Byte()) As UInt16
            handle = 0
            lp1 = 0
            lp2 = 0
            Return NoDongle
        End Function
    End Class
End Namespace

Namespace Rockey4ND
    ' The dongle's type as the open call reports it; no dongle, so only Unknown.
    Public Enum RY4TYPE
        Unknown = 0
    End Enum
End Namespace
