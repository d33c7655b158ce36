''' <summary>
''' Dialog form, opened modally from the panel's menu, that shows the DRV8801 schematic picture.
''' </summary>
Public Class DRV8801Schematic

End Class
