''' <summary>
''' The drawing list in the top row of the drawing-processing dialog.
''' </summary>
Public Class CtlDwgProc
    Inherits System.Windows.Forms.UserControl

End Class
