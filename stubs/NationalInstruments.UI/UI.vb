' Stand-in for the NI Measurement Studio Windows Forms controls: the types that Form1 names in
' the NationalInstruments.UI namespace.
Namespace NationalInstruments.UI

    Public Enum CaptionPosition
        Top
    End Enum

    Public Class ActionEventArgs
        Inherits EventArgs
    End Class

End Namespace
