' Wraps a GroupBox or PictureBox in a ToolStripControlHost so it can sit on a ToolStrip. The
' hosted control's background is repainted with the ProfessionalColors middle gradient each time
' the host paints.
Imports System.Windows.Forms
Imports System.Drawing

Public Class ToolStripGroupBox
    Inherits ToolStripControlHost

#Region "Constructor"

    Public Sub New()
        MyBase.New(New GroupBox())
    End Sub

    Public Sub New(gb As GroupBox)
        MyBase.New(gb)
        Me.AutoSize = False
        Me.Size = gb.Size
        Me.GroupboxControl.BackColor = ProfessionalColors.ToolStripGradientMiddle
    End Sub

#End Region

    Public ReadOnly Property GroupboxControl() As GroupBox
        Get
            Return DirectCast(Control, GroupBox)
        End Get
    End Property

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        MyBase.OnPaint(e)
        Me.GroupboxControl.BackColor = ProfessionalColors.ToolStripGradientMiddle
    End Sub
End Class

Public Class ToolStripPictureBox
    Inherits ToolStripControlHost

#Region "Constructor"

    Public Sub New()
        MyBase.New(New PictureBox())
    End Sub

    Public Sub New(pb As PictureBox)
        MyBase.New(pb)
        Me.AutoSize = False
        Me.Size = pb.Size
        Me.PictureBoxControl.BackColor = ProfessionalColors.ToolStripGradientMiddle
    End Sub

#End Region

    Public ReadOnly Property PictureBoxControl() As PictureBox
        Get
            Return DirectCast(Control, PictureBox)
        End Get
    End Property

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        MyBase.OnPaint(e)
        Me.PictureBoxControl.BackColor = ProfessionalColors.ToolStripGradientMiddle
    End Sub
End Class
