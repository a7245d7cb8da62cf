' Empty partial half of the main window; InitializeComponent in the designer half builds all its
' controls.
Public Class Form1

End Class
