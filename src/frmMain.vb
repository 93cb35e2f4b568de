''' <summary>
''' Designer partial declares the controls WithEvents, so handlers here can use Handles.
''' </summary>
Public Class frmMain

End Class
