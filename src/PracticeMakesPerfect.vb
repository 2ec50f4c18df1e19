''' <summary>
''' Shown by a quiz screen on the fifth wrong answer.
''' </summary>
Public Class PracticeMakesPerfect
End Class
