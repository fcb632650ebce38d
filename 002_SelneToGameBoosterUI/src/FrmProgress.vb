' Progress window whose designer part adds a label and a progress bar, plus one native handle.
Imports SelneTo.FlatUI

Public NotInheritable Class FrmProgress

    Private ProgressHandle As IntPtr

End Class
