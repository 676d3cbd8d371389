''' <summary>
''' Declares no members here; Kalk_AS's "Sicherheits -Ausrüstung" button shows it modally.
''' </summary>
Public Class SafG

End Class
