Partial Class albevanCommandButton
    Inherits System.Windows.Forms.Button

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

End Class
