''' <summary>
''' Board, which the credits show, adds no members in this part of the class.
''' </summary>
Public Class Board

End Class
