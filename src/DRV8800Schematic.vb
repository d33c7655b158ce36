''' <summary>
''' Dialog form, opened modally from the panel's menu, that shows the DRV8800 schematic picture.
''' </summary>
Public Class DRV8800Schematic

End Class
