Partial Class frmTest
    Inherits System.Windows.Forms.Form

    Public WithEvents ImageListTest As System.Windows.Forms.ImageList
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents CalCO2TextBox As System.Windows.Forms.TextBox
    Public WithEvents CalCO2Label As System.Windows.Forms.Label
End Class
