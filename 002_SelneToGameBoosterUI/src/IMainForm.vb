' Declares the one close-handling member that a main window must implement.
Public Interface IMainForm
    Sub OnMainFormClose()
End Interface
