''' <summary>
''' Declares a Windows form that the launcher's menu opens as a child window.
''' </summary>
Public Class form21
    Inherits System.Windows.Forms.Form
End Class
