Public Class albevanLabelCTRL
    Inherits Label
    Shared albevanLabelLink_IC_AllobjectList As New System.Collections.Generic.List(Of WeakReference) ' liste de type weakreference definie dans l'espace de nom systeme.collection.generic

    ''' <summary>
    ''' WithEvents lets handler methods bind to this timer with Handles clauses.
    ''' </summary>
    Private WithEvents scaleWatcherAgent As Timer
    Dim isTopDockFirstCall As Boolean


End Class
