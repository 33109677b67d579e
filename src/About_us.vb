''' <summary>
''' A window with no code of its own; Form2's Button4 shows it, and Form2's Timer1 fades it in until
''' fully opaque.
''' </summary>
Public Class About_us

End Class
