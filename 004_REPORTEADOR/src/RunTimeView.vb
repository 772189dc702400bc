''' <summary>
''' Declares an empty public class with no state and no members of its own.
''' </summary>
Public Class RunTimeView

End Class
