''' <summary>
''' Settings that the model dialogs share (frmModel.sharedSettings); no member of it is used yet.
''' </summary>
Public Class sharedSettingsCLS

End Class
