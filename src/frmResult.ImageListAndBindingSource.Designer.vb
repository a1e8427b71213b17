Partial Class frmResult
    Inherits System.Windows.Forms.Form

    Public WithEvents ImageListResultMenu As System.Windows.Forms.ImageList
    Public WithEvents TestBindingSource As System.Windows.Forms.BindingSource
End Class
