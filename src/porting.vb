''' <summary>
''' Exposes the Inp32 port read from inpout32.dll as the shared PortIn function.
''' </summary>
Public Class porting

    Private Declare Function Inp32 Lib "inpout32.dll" (ByVal PortAddress As Short) As Short

    Public Shared Function PortIn(ByVal port As Integer) As Integer
        Return Inp32(port)
    End Function

End Class
