''' <summary>
''' Adds no code to its designer-declared spinner, label, close box and tooltip.
''' </summary>
Friend Class ProgressForm

End Class
