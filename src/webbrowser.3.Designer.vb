Partial Class webbrowser
    Inherits System.Windows.Forms.Form

    Protected WithEvents Browser As System.Windows.Forms.WebBrowser
End Class
