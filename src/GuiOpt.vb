''' <summary>
''' Options dialog whose MAL, STLog and SUL boxes MedGui reads around launching.
''' </summary>
Public Class GuiOpt
End Class
