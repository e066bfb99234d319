' Stand-in for the commercial docking and controls library (no registry serves it): the shared types.
Namespace Infragistics.Win

    ' How a control is drawn; its BackColor colours the control it is handed to.
    Public Class Appearance
        Public Property BackColor As Color
    End Class

    ' A setting that is on, off, or left to the default.
    Public Enum DefaultableBoolean
        [Default]
        [True]
        [False]
    End Enum

End Namespace
