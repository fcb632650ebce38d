' Scans the system for installed games. It keeps a list of known game engines, each with a name,
' version, executable name and folder name, the games found as GameScannerGame values, and the
' installed games as strings. IsBusy reports whether a scan is in progress. Dispose(Boolean) is
' Protected Overridable, so a derived scanner can release its own resources and then call the base
' method.
Imports System.Management

Namespace MyGames
    Public Class GameScanner : Implements IDisposable

#Region " PRIVATE NESTED CLASSES "

        ''' <summary>
        ''' Private nested class with ReadOnly fields, so engine entries are fixed once they are
        ''' constructed.
        ''' </summary>
        Private Class GameEngineInfo

            Public ReadOnly Name As String

            Public ReadOnly Version As String

            Public ReadOnly ExeName As String

            Public ReadOnly FolderName As String

        End Class

#End Region

#Region " PRIVATE FIELDS "

        Private gameEngines As List(Of GameEngineInfo)

        ''' <summary>
        ''' Contains the games found by the scanner.
        ''' </summary>
        Private scannedGames As List(Of GameScannerGame)

        ''' <summary>
        ''' Contains the list of installed games.
        ''' </summary>
        Private installedGames As List(Of String)

        ''' <summary>
        ''' Determines whether the current <see cref="GameScanner"/> object is disposed.
        ''' </summary>
        Private isDisposed As Boolean

#End Region

#Region " PRIVATE CONSTANTS "

        ''' <summary>
        ''' Single-element array kept for String.Split, so each split does not build a new separator
        ''' array; splitting "1.2.3" gives three parts.
        ''' </summary>
        Private Shared ReadOnly DotSeparator As Char() = {"."c}

#End Region

#Region " PUBLIC PROPERTIES "

        ''' <summary>
        ''' Determines whether the scanner is currently working.
        ''' </summary>
        Public Property IsBusy() As Boolean

#End Region

#Region " IDISPOSABLE IMPLEMENTATION "

        ''' <summary>
        ''' Releases all the resources used by the <see cref="GameScanner"/> object.
        ''' </summary>
        Public Sub Dispose() Implements IDisposable.Dispose
            Dispose(True)
            ' Skips finalization, because Dispose has already run.
            GC.SuppressFinalize(Me)
        End Sub

        ''' <summary>
        ''' Releases the resources used by the current instance.
        ''' </summary>
        ''' <param name="disposing">
        ''' If True, it releases all the resources used by the current instance of
        ''' this class. If False, it releases only unmanaged resources.
        ''' </param>
        Protected Overridable Sub Dispose(disposing As Boolean)
            ' A second Dispose call returns here with no effect.
            If isDisposed Then
                Return
            End If

            ' An override should call MyBase.Dispose(disposing) so this flag still gets set.
            If disposing Then
                ' Release the current resources.
                isDisposed = True

            End If

        End Sub

#End Region

    End Class

End Namespace
