' Groups the record shapes used for the service, process, startup, registry, network, memory and
' settings data, together with shared state for the class. All records are value types whose
' fields start as Nothing until filled in. The list fields inside them hold references, so copies
' of a record share the same list. Network data nests two levels deep: a memory record holds
' network groups, and each group holds network entries.
Imports System.Management
Imports System.Xml

Friend Class GameDataCatalog

    ''' <summary>
    ''' ReadOnly, so it can only be assigned in a constructor of this class.
    ''' </summary>
    Private ReadOnly _document As XmlDocument
    ''' <summary>
    ''' Shared and not ReadOnly, so one instance replacing it changes it for every instance.
    ''' </summary>
    Private Shared _enumOptions As EnumerationOptions
    ''' <summary>
    ''' ReadOnly Shared arrays can be assigned only where declared or in a Shared constructor;
    ''' ReadOnly fixes the array reference, not its elements.
    ''' </summary>
    Private Shared ReadOnly _table1 As String()
    Private Shared ReadOnly _table2 As String()
    Private Shared ReadOnly _table3 As String()
    Private Shared ReadOnly _table4 As String()
    Private Shared ReadOnly _table5 As String()
    Private Shared ReadOnly _table6 As String()
    Private Shared ReadOnly _table7 As String()
    Private Shared ReadOnly _table8 As String()

    ''' <summary>
    ''' The four lists are Nothing in a new value, so each must be created with New List(Of String)
    ''' before Add is called.
    ''' </summary>
    Public Structure ServiceGroup
        Public Items1 As List(Of String)
        Public Items2 As List(Of String)
        Public Items3 As List(Of String)
        Public Items4 As List(Of String)
        Public Text1 As String
        Public Text2 As String
        Public Text3 As String
        Public Text4 As String
        Public Text5 As String
        Public Text6 As String
        Public Text7 As String
        Public Text8 As String
        Public Text9 As String
        Public Text10 As String
    End Structure

    Public Structure ProcessGroup
        Public Text1 As String
        Public Text2 As String
        Public Text3 As String
        Public Text4 As String
        Public Text5 As String
        Public Text6 As String
        Public Text7 As String
        Public Text8 As String
        Public Text9 As String
        Public Text10 As String
        Public Text11 As String
        Public Text12 As String
        Public Text13 As String
        Public Text14 As String
        Public Text15 As String
        Public Text16 As String
    End Structure

    ''' <summary>
    ''' Entries holds structures, so Entries(0).Name = x is rejected by the compiler; copy the entry
    ''' to a variable, change it and store it back with Entries(0) = copy.
    ''' </summary>
    Public Structure NetworkGroup
        Public Name As String
        Public Text1 As String
        Public Entries As List(Of GameDataCatalog.NetworkEntry)
    End Structure

    Public Structure RegistryGroup
        Public Text1 As String
        Public Text2 As String
        Public Text3 As String
        Public Text4 As String
        Public Text5 As String
        Public Text6 As String
        Public Text7 As String
        Public Text8 As String
        Public Text9 As String
        Public Text10 As String
        Public Text11 As String
        Public Text12 As String
        Public Text13 As String
        Public Text14 As String
        Public Text15 As String
        Public Text16 As String
        Public Text17 As String
        Public Text18 As String
        Public Text19 As String
        Public Text20 As String
        Public Text21 As String
        Public Text22 As String
    End Structure

    Public Structure RegistryEntry
        Public Key As String
        Public Value As String
    End Structure

    Public Structure NetworkEntry
        Public Name As String
        Public Text1 As String
        Public Text2 As String
        Public Text3 As String
        Public Text4 As String
        Public Text5 As String
        Public Text6 As String
        Public Text7 As String
    End Structure

    Public Structure StartupGroup
        Public Text1 As String
        Public Text2 As String
        Public Text3 As String
        Public Text4 As String
        Public Text5 As String
        Public Text6 As String
        Public Text7 As String
        Public Text8 As String
        Public Text9 As String
        Public Text10 As String
        Public Text11 As String
    End Structure

    ''' <summary>
    ''' Assigning one MemoryGroup to another copies its strings but leaves both pointing at the same
    ''' Items and NetworkGroups lists, so adding a group through either copy shows in both.
    ''' </summary>
    Public Structure MemoryGroup
        Public Items As List(Of String)
        Public Text1 As String
        Public Text2 As String
        Public Text3 As String
        Public Text4 As String
        Public Text5 As String
        Public Text6 As String
        Public Text7 As String
        Public Text8 As String
        Public Text9 As String
        Public Text10 As String
        Public Text11 As String
        Public Text12 As String
        Public Text13 As String
        Public Text14 As String
        Public Text15 As String
        Public NetworkGroups As List(Of GameDataCatalog.NetworkGroup)
    End Structure

    ''' <summary>
    ''' Items starts as Nothing like the other list fields and must be created before use.
    ''' </summary>
    Public Structure ServiceEntry
        Public Text1 As String
        Public Text2 As String
        Public Text3 As String
        Public Text4 As String
        Public Text5 As String
        Public Text6 As String
        Public Text7 As String
        Public Text8 As String
        Public Items As List(Of String)
    End Structure

    Public Structure ProcessEntry
        Public Text1 As String
        Public Text2 As String
        Public Text3 As String
        Public Text4 As String
        Public Text5 As String
        Public Text6 As String
        Public Text7 As String
    End Structure

    ''' <summary>
    ''' A record of sixteen strings with no list field, so a copy of it is fully independent.
    ''' </summary>
    Public Structure SettingsGroup
        Public Text1 As String
        Public Text2 As String
        Public Text3 As String
        Public Text4 As String
        Public Text5 As String
        Public Text6 As String
        Public Text7 As String
        Public Text8 As String
        Public Text9 As String
        Public Text10 As String
        Public Text11 As String
        Public Text12 As String
        Public Text13 As String
        Public Text14 As String
        Public Text15 As String
        Public Text16 As String
    End Structure
End Class
