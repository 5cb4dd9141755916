Option Explicit On
Option Strict On

''' <summary>
''' Main form at startup; controls and wage totals are declared in Form1.Designer.vb.
''' </summary>
Public Class Form1

End Class
