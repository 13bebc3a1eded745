Partial Class albevanDBChecker
    Inherits System.ComponentModel.Component

    'Required by the Component Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents agentChecker As System.Windows.Forms.Timer
    Friend WithEvents agentOpenChecker As System.Windows.Forms.Timer
    Friend WithEvents agentCheckDates As System.Windows.Forms.Timer
    Friend WithEvents agentOCL As System.Windows.Forms.Timer

End Class
