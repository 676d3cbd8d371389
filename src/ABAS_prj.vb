''' <summary>
''' Declares no members here; Kalk_AS's project picture shows it as a modal dialog.
''' </summary>
Public Class ABAS_prj

End Class
