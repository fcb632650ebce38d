Imports System.Runtime.InteropServices

''' <summary>
''' Specifies which type of data should be monitored for changes.
''' </summary>
<Flags>
Public Enum RegistryChangeFilters
    ''' <summary>
    ''' Monitors changes in the presence, addition or deletion of
    ''' subkeys within the key.
    ''' </summary>
    [Keys] = 1

    ''' <summary>
    ''' Monitors changes to the key attributes.
    ''' </summary>
    [Attributes] = 2

    ''' <summary>
    ''' Monitors changes to key values.
    ''' </summary>
    [Values] = 4

    ''' <summary>
    ''' Monitors changes in key security.
    ''' </summary>
    [Security] = 8
End Enum
