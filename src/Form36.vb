''' <summary>Opened by Form1; nothing more of it is known. A plain empty form.</summary>
Public Class Form36
    Inherits System.Windows.Forms.Form
End Class
