Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives controls as a user does: a control on a shown form, and its protected On... methods,
''' which raise the real events.
''' </summary>
Module Ui
    Function Host(ByVal ctl As Control) As Form
        Dim f As New Form With {.ClientSize = New Size(500, 400)}
        f.Controls.Add(ctl)
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    Sub Raise(ByVal ctl As Control, ByVal method As String, ByVal e As EventArgs)
        ctl.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(ctl, {e})
    End Sub

    Sub Click(ByVal lnk As LinkLabel)
        Raise(lnk, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(lnk.Links(0)))
    End Sub
End Module
