Partial Class webbrowser
    Inherits System.Windows.Forms.Form

    Protected WithEvents PrimaryBrowser As System.Windows.Forms.WebBrowser
    Protected WithEvents SecondaryBrowser As System.Windows.Forms.WebBrowser

End Class
