Namespace PWNCMDS
''' <summary>
''' ID box. Form1.showidbox sets its caption and puts the interior or weapon list in TextBox1
''' before showing it modally.
''' </summary>
Public Class Form2

End Class
End Namespace
