' Form9's hand-written half, empty, so the designer part supplies all its controls and Dispose.
Public Class Form9

End Class
