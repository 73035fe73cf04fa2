''' <summary>
''' Holds devicetype, a process-wide integer that any code can read or set, starting at zero.
''' </summary>
Module Module1

    Public devicetype As Integer = 0

End Module
