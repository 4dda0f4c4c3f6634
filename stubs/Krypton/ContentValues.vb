' Stand-in for the ComponentFactory.Krypton.Toolkit control library: the Values of a control.
' Text and Heading are the control's own text, Image is its image, and ExtraText or Description is
' written in its lower right corner.

Public Class ContentValues
    Private ReadOnly owner As Control
    Private extra As String = ""

    Public Sub New(owner As Control)
        Me.owner = owner
    End Sub

    Public Property Text As String
        Get
            Return owner.Text
        End Get
        Set(value As String)
            owner.Text = value
        End Set
    End Property

    Public Property Heading As String
        Get
            Return Text
        End Get
        Set(value As String)
            Text = value
        End Set
    End Property

    Public Property ExtraText As String
        Get
            Return extra
        End Get
        Set(value As String)
            extra = value
            owner.Invalidate()
        End Set
    End Property

    Public Property Description As String
        Get
            Return ExtraText
        End Get
        Set(value As String)
            ExtraText = value
        End Set
    End Property

    Public Property Image As Image
        Get
            If TypeOf owner Is ButtonBase Then Return DirectCast(owner, ButtonBase).Image
            Return DirectCast(owner, Label).Image
        End Get
        Set(value As Image)
            If TypeOf owner Is ButtonBase Then
                DirectCast(owner, ButtonBase).Image = value
            Else
                DirectCast(owner, Label).Image = value
            End If
        End Set
    End Property

    Friend Sub DrawExtraText(e As PaintEventArgs)
        TextRenderer.DrawText(e.Graphics, extra, owner.Font, owner.ClientRectangle, owner.ForeColor, TextFormatFlags.Right Or TextFormatFlags.Bottom)
    End Sub
End Class
