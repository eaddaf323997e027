''' <summary>
''' Second companion chart, shown from Mdi's File menu and closed by cls, the Exit button and the
''' Hanuman screens.
''' </summary>
Public Class KsnS

End Class
