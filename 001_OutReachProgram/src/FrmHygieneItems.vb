''' <summary>
''' Shown when Hygiene Items is checked; ClearAll unchecks its boxes and zeroes both counts.
''' </summary>
Public Class FrmHygieneItems

End Class
