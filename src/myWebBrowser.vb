''' <summary>
''' The browser that the Games, Stories and Learning screens embed for their list pages.
''' </summary>
Public Class myWebBrowser
    Inherits System.Windows.Forms.WebBrowser
End Class
