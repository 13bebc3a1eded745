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

    ''' <summary>
    ''' Answers the next modal dialog as a user would: types fileName, if given, in its file name
    ''' box, then presses the button captioned button.
    ''' </summary>
    Sub AnswerNextDialog(ByVal button As String, Optional ByVal fileName As String = Nothing)
        Dim t As New Timer With {.Interval = 300}
        AddHandler t.Tick, Sub()
                               t.Stop()
                               Dim dlg = Application.OpenForms(Application.OpenForms.Count - 1)
                               If fileName IsNot Nothing Then
                                   dlg.Controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = fileName
                               End If
                               dlg.Controls.OfType(Of Button)().First(Function(b) b.Text = button).PerformClick()
                           End Sub
        t.Start()
    End Sub

    Function TempFolderWith(ByVal ParamArray files() As String) As String
        Dim folder = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString())
        IO.Directory.CreateDirectory(folder)
        For Each f In files
            IO.File.WriteAllText(IO.Path.Combine(folder, f), "")
        Next
        Return folder
    End Function
End Module
