''' <summary>
''' The "E.L.S." calculator button opens the expected losing sequence calculator.
''' </summary>
Public Class els
    Inherits SequenceCalculator.ExpectedLosingSequenceForm
End Class
