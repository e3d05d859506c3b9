''' <summary>
''' The library's hidden form. BExGlobal creates it once at start-up, stores it as DefInstance and
''' reads its Handle, which makes the form create its window.
''' </summary>
Public Class frmHtmlMessage
    Inherits Form

    Public Shared DefInstance As frmHtmlMessage
End Class
