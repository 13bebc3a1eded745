Imports mivaDor

''' <summary>
''' Uses the libraries as a caller does: a borderless form with an albevanHeader as its title bar,
''' a menu item that opens ltfdbConn's frmRegisterInfo, a label, a link and a picture button.
''' Each event writes one line to the console.
''' </summary>
Module Example

    ''' <summary>
    ''' Sets up the demo form and its controls, wires each event to a console line, then runs the
    ''' form until it closes.
    ''' </summary>
    Sub Main()
        Application.EnableVisualStyles()
        ' With no border the window has no system caption; the albevanHeader docked at the top
        ' stands in for it.
        Dim form As New Form With {.FormBorderStyle = FormBorderStyle.None, .ClientSize = New Size(420, 230), .Text = "mivaDor example"}

        Dim header As New albevanHeader With {.Dock = DockStyle.Top, .title = "mivaDor example", .BackColor = Color.LightSteelBlue}
        ' Hands the header the form it acts on, in the same way the header tests do before they
        ' use its close, minimise and drag.
        header.parentDialog = form
        AddHandler header.closed, Sub() Console.WriteLine("header: closed")
        AddHandler header.reduced, Sub() Console.WriteLine("header: reduced")
        ' x and y are the dialog's new location, the same point that the header drag test compares
        ' with Form.Location.
        AddHandler header.moveControl, Sub(sender, x, y) Console.WriteLine("header: moved to " & x & "," & y)

        Dim menu As New albevanMenuItem With {.Location = New Point(10, 45), .albevan_MenuText = "Registration", .albevan_Description = "Opens the registration dialog"}
        AddHandler menu.onMenuClicked, Sub()
                                           Console.WriteLine("menu item: clicked")
                                           ' The dialog is modal over form, and Using disposes it
                                           ' once it closes, so each click builds a fresh
                                           ' frmRegisterInfo.
                                           Using dlg As New ltfdbConn.frmRegisterInfo With {.Text = "Registration"}
                                               dlg.ShowDialog(form)
                                           End Using
                                       End Sub

        ' albevan_IsLink is needed because the label's LinkClicked handler raises
        ' onDataLink_Clicked only while that flag is True.
        Dim label As New albevanLabel With {.Location = New Point(10, 95), .albevan_titleText = "Site", .albevan_dataText = "localhost", .albevan_squareColor = Color.SteelBlue, .albevan_IsLink = True}
        AddHandler label.onDataLink_Clicked, Sub(sender) Console.WriteLine("label: data link clicked")
        ' double_Click is raised from both the title and the data label.
        AddHandler label.double_Click, Sub(sender) Console.WriteLine("label: double-clicked")

        Dim link As New albevanLabelLink With {.Location = New Point(10, 125), .linkTitle = "Help", .linkDescription = "Read how the controls work"}
        AddHandler link.linkClicked, Sub(sender, description, text) Console.WriteLine("link: clicked " & text)

        ' Two plain bitmaps, one cleared to each colour, act as the normal picture and the hover
        ' picture.
        Dim picture As New Bitmap(32, 32), over As New Bitmap(32, 32)
        Graphics.FromImage(picture).Clear(Color.SteelBlue)
        Graphics.FromImage(over).Clear(Color.LightSteelBlue)
        Dim button As New albevanButton With {.Location = New Point(10, 180), .picture = picture, .overPicture = over}
        ' isControlMode is False for a plain click, as the button test checks.
        AddHandler button.button_clicked, Sub(sender, isControlMode) Console.WriteLine("button: clicked, Ctrl " & isControlMode)

        ' Only the header is docked; every other control stays at the fixed Location set above.
        form.Controls.AddRange({menu, label, link, button, header})
        ' Run returns when the form closes, which the header's close link does.
        Application.Run(form)
    End Sub

End Module
