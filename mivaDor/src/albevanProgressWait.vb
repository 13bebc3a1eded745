' Declares the progress-wait class with no members of its own here.
Imports System.Runtime.CompilerServices
Imports System.Windows.Forms.Form
Public Class albevanProgressWait

End Class
