''' <summary>
''' Never shown: its labels hold the game's flags as "0" or "1" (Label9 map, Label10 flashlight, Label11 swipe card,
''' Label12 star map, Label13 engine repaired, Label14 power, Label15 ship tilted).
''' </summary>
Public Class Form8

End Class
