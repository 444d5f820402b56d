' Stand-in for the device's control library (MichyPrima.ManilaDotNetSDK), which can't be had
' here: the three controls that MainForm uses, as plain working Windows Forms controls.

''' <summary>A button that clicks.</summary>
Public Class ManilaButton
    Inherits Button
End Class

''' <summary>A progress bar.</summary>
Public Class ManilaProgressBar
    Inherits ProgressBar
End Class

''' <summary>A header: a line of text across the top of the form.</summary>
Public Class ManilaHeader
    Inherits Label
End Class
