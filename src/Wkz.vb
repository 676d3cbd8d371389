''' <summary>
''' Declares no members here; Kalk_AS's "Werkzeug" button shows it as a modal dialog.
''' </summary>
Public Class Wkz

End Class
