''' <summary>
''' The report designer placed in the content panel: the design panel and its dock manager.
''' </summary>
Public Class DesignView

End Class
