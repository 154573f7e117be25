'Stand-in for the HTML editor control of the description field, whose browser engine does not run under Mono.
'It keeps the description's HTML in BodyHTML and shows it as plain text.
Public Class HtmlEditor
    Inherits TextBox

    Public Sub New()
        Multiline = True
    End Sub

    Public Property BodyHTML As String
        Get
            Return Text
        End Get
        Set(value As String)
            Text = value
        End Set
    End Property
End Class
