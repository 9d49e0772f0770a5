''' <summary>
''' The base of every task panel that the main window shows.
''' </summary>
Public Class TaskPanelBase
    Inherits System.Windows.Forms.UserControl

End Class
