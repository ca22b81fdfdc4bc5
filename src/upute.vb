''' <summary>
''' Help window opened by the instructions button, holding two rich-text boxes of rules.
''' </summary>
Public Class upute

End Class
