''' <summary>
''' Kalk_AS opens this class modally from its fifth picture box.
''' </summary>
Public Class Kalulation_finalmask

End Class
