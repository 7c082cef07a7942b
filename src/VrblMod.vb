''' <summary>
''' Holds a shared record ID string that the whole application can reach.
''' </summary>
Module VrblMod
    Public AvRecID As String
End Module
