''' <summary>
''' Lets an implementing type expose its debug log text through one read-only property.
''' </summary>
Friend Interface IDebugLoggable
    ReadOnly Property DebuggerLog As String
End Interface
