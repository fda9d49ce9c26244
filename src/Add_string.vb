''' <summary>
''' Carries the font and text of the symbol that frmSabtE stamps on the diagram; it is never shown.
''' </summary>
Public Class Add_string
    Inherits Form

    Public Sub New(ByVal font As Font, ByVal text As String)
        Me.Font = font
        Me.Text = text
    End Sub
End Class
