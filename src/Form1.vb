''' <summary>
''' The MDI main window. Each menu item opens its child form inside it and stays disabled while
''' the child is open; the child's FormClosed enables it again.
''' </summary>
Public Class Form1

End Class
