''' <summary>Opened by Form1; nothing more of it is known. A plain empty form.</summary>
Public Class Form4
    Inherits System.Windows.Forms.Form
End Class
