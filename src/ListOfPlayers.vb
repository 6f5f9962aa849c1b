''' <summary>
''' The type of the form's player list (BaL._ListOfPlayers). No code reads a member of it yet.
''' </summary>
Public Class ListOfPlayers
End Class
