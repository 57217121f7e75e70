''' <summary>
''' Declares the class EditTex; this declaration adds no members of its own.
''' </summary>
Class EditTex

End Class
