''' <summary>
''' Shown when Household Items is checked; ClearAll unchecks its boxes and zeroes the pots count.
''' </summary>
Public Class FrmHouseholdItems

End Class
