Module Module1
    ''' <summary>
    ''' The software lock that every form asks whether the program is registered.
    ''' </summary>
    Public SL As New SoftwareLock.SoftwareLock
End Module
