' Holds three helper routines for Module1: a sample standard deviation over the numeric entries of
' a loosely typed array, and two routines that pack numbered module-level variables into arrays.
' StandardDeviation2 works only on its argument and returns a value without touching shared state.
' buildxyzarray and laybuildxyzarray each read a count (xyzseq or layxyzseq) and the matching
' numbered variables, then rebuild one module-level array from them, so the count and the
' variables must be set before either is called. The two builders use separate sets of variables
' and do not depend on each other. Option Strict Off is what lets StandardDeviation2 index its
' Object argument through late binding.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports DevComponents.DotNetBar.Controls
Imports DevComponents.DotNetBar
Imports System.Drawing.SystemIcons
Imports System.Drawing
Imports Microsoft.Win32
Partial Module Module1

    ''' <summary>
    ''' Returns the n-1 (sample) deviation of only those entries IsNumeric accepts, skipping the
    ''' rest; fewer than two numeric entries give 0. Example: {2, "x", 4, 6} counts 3 values
    ''' totalling 12, so the mean is 4; the squared deviations are 4 + 0 + 4 = 8, then 8 / 2 = 4,
    ''' and the result is 2.
    ''' </summary>
    Public Function StandardDeviation2(ByVal NumericArray As Object) As Double
        'This function calculates the standard deviation of a sample.
        'Define Variables
        Dim dblAns As Double, sngSubtotal As Double
        Dim avg As Double, total As Double
        ' cntr is reused three ways: first it holds the UBound result, then the count of numeric
        ' entries, and finally that count minus one as the divisor.
        Dim cntr As Long
        Dim objItem As Object
        ' lngLower and lngUpper bound both passes over the array, so the two passes always visit
        ' the same index range.
        Dim lngOffset As Long, lngUpper As Long, lngLower As Long

        ' Only the UBound call below runs under this handler; if the argument has no upper bound
        ' (for instance it is not an array, or is Nothing), control jumps to ProcError.
        On Error GoTo ProcError

        'set the sample size
        cntr = UBound(NumericArray)

        ' From here on any error is ignored and execution continues with the next statement, so
        ' ProcError can no longer be reached.
        On Error Resume Next

        ' The UBound value above served only as a check that the argument is an array; the counter
        ' restarts at zero to count numeric entries.
        cntr = 0

        'find the lower bound of the array
        objItem = NumericArray(0)
        ' Reading element 0 works as a probe: if it raised an error the scan starts at 1,
        ' otherwise at 0. The On Error statement above cleared Err, so Err.Number here reflects
        ' only that probe. For an empty array UBound is -1, the probe fails, the loop from 1 to -1
        ' never runs, and the result is 0.
        lngLower = IIf(Err.Number = 0, 0, 1)
        lngUpper = UBound(NumericArray)

        'accumulate numeric values
        For lngOffset = lngLower To lngUpper
            objItem = NumericArray(lngOffset)
            ' Text that IsNumeric accepts, such as "3.5", is converted by CDbl and counted;
            ' anything it rejects is left out of both the count and the total, so it does not
            ' shift the mean.
            If IsNumeric(objItem) Then
                cntr = cntr + 1
                total = total + CDbl(objItem)
            End If
        Next lngOffset

        ' At least two numeric entries are needed because the variance divides by count minus one;
        ' with one entry or none the function falls through and returns 0, the default of dblAns.
        If cntr > 1 Then
            'find the average of the numeric values
            avg = total / cntr

            'find total to meet criteria
            For lngOffset = lngLower To lngUpper
                ' The second pass reads the same range again and uses the same IsNumeric test, so
                ' the entries summed here are exactly those that made up the mean.
                objItem = NumericArray(lngOffset)
                If IsNumeric(objItem) Then
                    ' The sum of squared distances from the mean accumulates as a Double. Example:
                    ' values 4 and 6 have mean 5, and the sum is 1 + 1 = 2.
                    sngSubtotal = sngSubtotal + ((CDbl(objItem) - avg) ^ 2)
                End If
            Next lngOffset

            'calculate the standard deviation
            If cntr > 1 Then
                cntr = cntr - 1
                ' Dividing by n-1 rather than n gives the sample rather than the population
                ' deviation; for 4 and 6, sqrt(2 / 1) is about 1.414.
                dblAns = Math.Sqrt(sngSubtotal / cntr)
            End If
        End If

        StandardDeviation2 = dblAns
        ' Leaves before the ProcError label so that a normal return does not run the re-raise
        ' below it.
        Exit Function
ProcError:
        ' Passes a failure of the UBound call back to the caller as an error with the same number,
        ' instead of returning a value.
        Err.Raise(Err.Number)
    End Function
    ''' <summary>
    ''' Rebuilds xyzseries as an array of exactly xyzseq elements holding xyz1 through the xyzseq-th
    ''' variable in order, so index k holds the variable numbered k+1. Each branch uses ReDim
    ''' without Preserve, so earlier contents are discarded. Only counts 1 to 20 are handled; any
    ''' other xyzseq, including 0 or a negative value, matches no branch and leaves xyzseries as it
    ''' was.
    ''' </summary>
    Public Sub buildxyzarray()
        ' The count and the first xyzseq numbered variables must already be set; numbered
        ' variables above the count are ignored even if they hold values.
        If xyzseq = 1 Then
            ' The ReDim bound is the count minus one because the array is zero-based; a count of 1
            ' gives a single element at index 0.
            ReDim xyzseries(0)
            xyzseries(0) = xyz1

        ElseIf xyzseq = 2 Then
            ' Example: xyzseq = 2 gives upper bound 1, with xyzseries(0) = xyz1 and xyzseries(1) =
            ' xyz2.
            ReDim xyzseries(1)
            xyzseries(0) = xyz1
            xyzseries(1) = xyz2

        ElseIf xyzseq = 3 Then
            ' Example: xyzseq = 3 gives upper bound 2, with xyzseries(0), (1), (2) set to xyz1,
            ' xyz2 and xyz3.
            ReDim xyzseries(2)
            xyzseries(0) = xyz1
            xyzseries(1) = xyz2
            xyzseries(2) = xyz3


        ElseIf xyzseq = 4 Then
            ReDim xyzseries(3)
            xyzseries(0) = xyz1
            xyzseries(1) = xyz2
            xyzseries(2) = xyz3
            xyzseries(3) = xyz4

        ElseIf xyzseq = 5 Then
            ReDim xyzseries(4)
            xyzseries(0) = xyz1
            xyzseries(1) = xyz2
            xyzseries(2) = xyz3
            xyzseries(3) = xyz4
            xyzseries(4) = xyz5

        ElseIf xyzseq = 6 Then
            ReDim xyzseries(5)
            xyzseries(0) = xyz1
            xyzseries(1) = xyz2
            xyzseries(2) = xyz3
            xyzseries(3) = xyz4
            xyzseries(4) = xyz5
            xyzseries(5) = xyz6

        ElseIf xyzseq = 7 Then
            ReDim xyzseries(6)
            xyzseries(0) = xyz1
            xyzseries(1) = xyz2
            xyzseries(2) = xyz3
            xyzseries(3) = xyz4
            xyzseries(4) = xyz5
            xyzseries(5) = xyz6
            xyzseries(6) = xyz7

        ElseIf xyzseq = 8 Then
            ReDim xyzseries(7)
            xyzseries(0) = xyz1
            xyzseries(1) = xyz2
            xyzseries(2) = xyz3
            xyzseries(3) = xyz4
            xyzseries(4) = xyz5
            xyzseries(5) = xyz6
            xyzseries(6) = xyz7
            xyzseries(7) = xyz8

        ElseIf xyzseq = 9 Then
            ReDim xyzseries(8)
            xyzseries(0) = xyz1
            xyzseries(1) = xyz2
            xyzseries(2) = xyz3
            xyzseries(3) = xyz4
            xyzseries(4) = xyz5
            xyzseries(5) = xyz6
            xyzseries(6) = xyz7
            xyzseries(7) = xyz8
            xyzseries(8) = xyz9

        ElseIf xyzseq = 10 Then
            ' Each branch repeats every assignment of the branch before it and adds one more, so
            ' the order xyz1, xyz2, and so on is the same in every branch.
            ReDim xyzseries(9)
            xyzseries(0) = xyz1
            xyzseries(1) = xyz2
            xyzseries(2) = xyz3
            xyzseries(3) = xyz4
            xyzseries(4) = xyz5
            xyzseries(5) = xyz6
            xyzseries(6) = xyz7
            xyzseries(7) = xyz8
            xyzseries(8) = xyz9
            xyzseries(9) = xyz10

        ElseIf xyzseq = 11 Then
            ReDim xyzseries(10)
            xyzseries(0) = xyz1
            xyzseries(1) = xyz2
            xyzseries(2) = xyz3
            xyzseries(3) = xyz4
            xyzseries(4) = xyz5
            xyzseries(5) = xyz6
            xyzseries(6) = xyz7
            xyzseries(7) = xyz8
            xyzseries(8) = xyz9
            xyzseries(9) = xyz10
            xyzseries(10) = xyz11

        ElseIf xyzseq = 12 Then
            ReDim xyzseries(11)
            xyzseries(0) = xyz1
            xyzseries(1) = xyz2
            xyzseries(2) = xyz3
            xyzseries(3) = xyz4
            xyzseries(4) = xyz5
            xyzseries(5) = xyz6
            xyzseries(6) = xyz7
            xyzseries(7) = xyz8
            xyzseries(8) = xyz9
            xyzseries(9) = xyz10
            xyzseries(10) = xyz11
            xyzseries(11) = xyz12

        ElseIf xyzseq = 13 Then
            ReDim xyzseries(12)
            xyzseries(0) = xyz1
            xyzseries(1) = xyz2
            xyzseries(2) = xyz3
            xyzseries(3) = xyz4
            xyzseries(4) = xyz5
            xyzseries(5) = xyz6
            xyzseries(6) = xyz7
            xyzseries(7) = xyz8
            xyzseries(8) = xyz9
            xyzseries(9) = xyz10
            xyzseries(10) = xyz11
            xyzseries(11) = xyz12
            xyzseries(12) = xyz13

        ElseIf xyzseq = 14 Then
            ReDim xyzseries(13)
            xyzseries(0) = xyz1
            xyzseries(1) = xyz2
            xyzseries(2) = xyz3
            xyzseries(3) = xyz4
            xyzseries(4) = xyz5
            xyzseries(5) = xyz6
            xyzseries(6) = xyz7
            xyzseries(7) = xyz8
            xyzseries(8) = xyz9
            xyzseries(9) = xyz10
            xyzseries(10) = xyz11
            xyzseries(11) = xyz12
            xyzseries(12) = xyz13
            xyzseries(13) = xyz14

        ElseIf xyzseq = 15 Then
            ReDim xyzseries(14)
            xyzseries(0) = xyz1
            xyzseries(1) = xyz2
            xyzseries(2) = xyz3
            xyzseries(3) = xyz4
            xyzseries(4) = xyz5
            xyzseries(5) = xyz6
            xyzseries(6) = xyz7
            xyzseries(7) = xyz8
            xyzseries(8) = xyz9
            xyzseries(9) = xyz10
            xyzseries(10) = xyz11
            xyzseries(11) = xyz12
            xyzseries(12) = xyz13
            xyzseries(13) = xyz14
            xyzseries(14) = xyz15

        ElseIf xyzseq = 16 Then
            ReDim xyzseries(15)
            xyzseries(0) = xyz1
            xyzseries(1) = xyz2
            xyzseries(2) = xyz3
            xyzseries(3) = xyz4
            xyzseries(4) = xyz5
            xyzseries(5) = xyz6
            xyzseries(6) = xyz7
            xyzseries(7) = xyz8
            xyzseries(8) = xyz9
            xyzseries(9) = xyz10
            xyzseries(10) = xyz11
            xyzseries(11) = xyz12
            xyzseries(12) = xyz13
            xyzseries(13) = xyz14
            xyzseries(14) = xyz15
            xyzseries(15) = xyz16

        ElseIf xyzseq = 17 Then
            ReDim xyzseries(16)
            xyzseries(0) = xyz1
            xyzseries(1) = xyz2
            xyzseries(2) = xyz3
            xyzseries(3) = xyz4
            xyzseries(4) = xyz5
            xyzseries(5) = xyz6
            xyzseries(6) = xyz7
            xyzseries(7) = xyz8
            xyzseries(8) = xyz9
            xyzseries(9) = xyz10
            xyzseries(10) = xyz11
            xyzseries(11) = xyz12
            xyzseries(12) = xyz13
            xyzseries(13) = xyz14
            xyzseries(14) = xyz15
            xyzseries(15) = xyz16
            xyzseries(16) = xyz17

        ElseIf xyzseq = 18 Then
            ReDim xyzseries(17)
            xyzseries(0) = xyz1
            xyzseries(1) = xyz2
            xyzseries(2) = xyz3
            xyzseries(3) = xyz4
            xyzseries(4) = xyz5
            xyzseries(5) = xyz6
            xyzseries(6) = xyz7
            xyzseries(7) = xyz8
            xyzseries(8) = xyz9
            xyzseries(9) = xyz10
            xyzseries(10) = xyz11
            xyzseries(11) = xyz12
            xyzseries(12) = xyz13
            xyzseries(13) = xyz14
            xyzseries(14) = xyz15
            xyzseries(15) = xyz16
            xyzseries(16) = xyz17
            xyzseries(17) = xyz18

        ElseIf xyzseq = 19 Then
            ReDim xyzseries(18)
            xyzseries(0) = xyz1
            xyzseries(1) = xyz2
            xyzseries(2) = xyz3
            xyzseries(3) = xyz4
            xyzseries(4) = xyz5
            xyzseries(5) = xyz6
            xyzseries(6) = xyz7
            xyzseries(7) = xyz8
            xyzseries(8) = xyz9
            xyzseries(9) = xyz10
            xyzseries(10) = xyz11
            xyzseries(11) = xyz12
            xyzseries(12) = xyz13
            xyzseries(13) = xyz14
            xyzseries(14) = xyz15
            xyzseries(15) = xyz16
            xyzseries(16) = xyz17
            xyzseries(17) = xyz18
            xyzseries(18) = xyz19

        ElseIf xyzseq = 20 Then
            ' The largest case: 20 elements with bounds 0 to 19. A count above 20 needs both a new
            ' branch and a new numbered variable, or xyzseries is left unchanged.
            ReDim xyzseries(19)
            xyzseries(0) = xyz1
            xyzseries(1) = xyz2
            xyzseries(2) = xyz3
            xyzseries(3) = xyz4
            xyzseries(4) = xyz5
            xyzseries(5) = xyz6
            xyzseries(6) = xyz7
            xyzseries(7) = xyz8
            xyzseries(8) = xyz9
            xyzseries(9) = xyz10
            xyzseries(10) = xyz11
            xyzseries(11) = xyz12
            xyzseries(12) = xyz13
            xyzseries(13) = xyz14
            xyzseries(14) = xyz15
            xyzseries(15) = xyz16
            xyzseries(16) = xyz17
            xyzseries(17) = xyz18
            xyzseries(18) = xyz19
            xyzseries(19) = xyz20


        End If
    End Sub
    ''' <summary>
    ''' Does the same packing as buildxyzarray, but for the lay-prefixed set: layxyzseq picks how
    ''' many of layxyz1 to layxyz20 go into layxyzseries, which is redimensioned to that count
    ''' without Preserve. A count outside 1 to 20 leaves layxyzseries untouched. It shares no
    ''' variables with buildxyzarray, so the two arrays can have different lengths.
    ''' </summary>
    Public Sub laybuildxyzarray()
        ' layxyzseq and the first layxyzseq numbered lay variables must be set before the call;
        ' variables above the count are not copied.
        If layxyzseq = 1 Then
            ' The upper bound is the count minus one; layxyzseq = 1 gives a single element at
            ' index 0 holding layxyz1.
            ReDim layxyzseries(0)
            layxyzseries(0) = layxyz1

        ElseIf layxyzseq = 2 Then
            ReDim layxyzseries(1)
            layxyzseries(0) = layxyz1
            layxyzseries(1) = layxyz2

        ElseIf layxyzseq = 3 Then
            ' Example: layxyzseq = 3 gives upper bound 2, with layxyzseries(0..2) = layxyz1,
            ' layxyz2, layxyz3.
            ReDim layxyzseries(2)
            layxyzseries(0) = layxyz1
            layxyzseries(1) = layxyz2
            layxyzseries(2) = layxyz3


        ElseIf layxyzseq = 4 Then
            ReDim layxyzseries(3)
            layxyzseries(0) = layxyz1
            layxyzseries(1) = layxyz2
            layxyzseries(2) = layxyz3
            layxyzseries(3) = layxyz4

        ElseIf layxyzseq = 5 Then
            ReDim layxyzseries(4)
            layxyzseries(0) = layxyz1
            layxyzseries(1) = layxyz2
            layxyzseries(2) = layxyz3
            layxyzseries(3) = layxyz4
            layxyzseries(4) = layxyz5

        ElseIf layxyzseq = 6 Then
            ReDim layxyzseries(5)
            layxyzseries(0) = layxyz1
            layxyzseries(1) = layxyz2
            layxyzseries(2) = layxyz3
            layxyzseries(3) = layxyz4
            layxyzseries(4) = layxyz5
            layxyzseries(5) = layxyz6

        ElseIf layxyzseq = 7 Then
            ReDim layxyzseries(6)
            layxyzseries(0) = layxyz1
            layxyzseries(1) = layxyz2
            layxyzseries(2) = layxyz3
            layxyzseries(3) = layxyz4
            layxyzseries(4) = layxyz5
            layxyzseries(5) = layxyz6
            layxyzseries(6) = layxyz7

        ElseIf layxyzseq = 8 Then
            ReDim layxyzseries(7)
            layxyzseries(0) = layxyz1
            layxyzseries(1) = layxyz2
            layxyzseries(2) = layxyz3
            layxyzseries(3) = layxyz4
            layxyzseries(4) = layxyz5
            layxyzseries(5) = layxyz6
            layxyzseries(6) = layxyz7
            layxyzseries(7) = layxyz8

        ElseIf layxyzseq = 9 Then
            ReDim layxyzseries(8)
            layxyzseries(0) = layxyz1
            layxyzseries(1) = layxyz2
            layxyzseries(2) = layxyz3
            layxyzseries(3) = layxyz4
            layxyzseries(4) = layxyz5
            layxyzseries(5) = layxyz6
            layxyzseries(6) = layxyz7
            layxyzseries(7) = layxyz8
            layxyzseries(8) = layxyz9

        ElseIf layxyzseq = 10 Then
            ReDim layxyzseries(9)
            layxyzseries(0) = layxyz1
            layxyzseries(1) = layxyz2
            layxyzseries(2) = layxyz3
            layxyzseries(3) = layxyz4
            layxyzseries(4) = layxyz5
            layxyzseries(5) = layxyz6
            layxyzseries(6) = layxyz7
            layxyzseries(7) = layxyz8
            layxyzseries(8) = layxyz9
            layxyzseries(9) = layxyz10

        ElseIf layxyzseq = 11 Then
            ReDim layxyzseries(10)
            layxyzseries(0) = layxyz1
            layxyzseries(1) = layxyz2
            layxyzseries(2) = layxyz3
            layxyzseries(3) = layxyz4
            layxyzseries(4) = layxyz5
            layxyzseries(5) = layxyz6
            layxyzseries(6) = layxyz7
            layxyzseries(7) = layxyz8
            layxyzseries(8) = layxyz9
            layxyzseries(9) = layxyz10
            layxyzseries(10) = layxyz11

        ElseIf layxyzseq = 12 Then
            ReDim layxyzseries(11)
            layxyzseries(0) = layxyz1
            layxyzseries(1) = layxyz2
            layxyzseries(2) = layxyz3
            layxyzseries(3) = layxyz4
            layxyzseries(4) = layxyz5
            layxyzseries(5) = layxyz6
            layxyzseries(6) = layxyz7
            layxyzseries(7) = layxyz8
            layxyzseries(8) = layxyz9
            layxyzseries(9) = layxyz10
            layxyzseries(10) = layxyz11
            layxyzseries(11) = layxyz12

        ElseIf layxyzseq = 13 Then
            ReDim layxyzseries(12)
            layxyzseries(0) = layxyz1
            layxyzseries(1) = layxyz2
            layxyzseries(2) = layxyz3
            layxyzseries(3) = layxyz4
            layxyzseries(4) = layxyz5
            layxyzseries(5) = layxyz6
            layxyzseries(6) = layxyz7
            layxyzseries(7) = layxyz8
            layxyzseries(8) = layxyz9
            layxyzseries(9) = layxyz10
            layxyzseries(10) = layxyz11
            layxyzseries(11) = layxyz12
            layxyzseries(12) = layxyz13

        ElseIf layxyzseq = 14 Then
            ReDim layxyzseries(13)
            layxyzseries(0) = layxyz1
            layxyzseries(1) = layxyz2
            layxyzseries(2) = layxyz3
            layxyzseries(3) = layxyz4
            layxyzseries(4) = layxyz5
            layxyzseries(5) = layxyz6
            layxyzseries(6) = layxyz7
            layxyzseries(7) = layxyz8
            layxyzseries(8) = layxyz9
            layxyzseries(9) = layxyz10
            layxyzseries(10) = layxyz11
            layxyzseries(11) = layxyz12
            layxyzseries(12) = layxyz13
            layxyzseries(13) = layxyz14

        ElseIf layxyzseq = 15 Then
            ReDim layxyzseries(14)
            layxyzseries(0) = layxyz1
            layxyzseries(1) = layxyz2
            layxyzseries(2) = layxyz3
            layxyzseries(3) = layxyz4
            layxyzseries(4) = layxyz5
            layxyzseries(5) = layxyz6
            layxyzseries(6) = layxyz7
            layxyzseries(7) = layxyz8
            layxyzseries(8) = layxyz9
            layxyzseries(9) = layxyz10
            layxyzseries(10) = layxyz11
            layxyzseries(11) = layxyz12
            layxyzseries(12) = layxyz13
            layxyzseries(13) = layxyz14
            layxyzseries(14) = layxyz15

        ElseIf layxyzseq = 16 Then
            ReDim layxyzseries(15)
            layxyzseries(0) = layxyz1
            layxyzseries(1) = layxyz2
            layxyzseries(2) = layxyz3
            layxyzseries(3) = layxyz4
            layxyzseries(4) = layxyz5
            layxyzseries(5) = layxyz6
            layxyzseries(6) = layxyz7
            layxyzseries(7) = layxyz8
            layxyzseries(8) = layxyz9
            layxyzseries(9) = layxyz10
            layxyzseries(10) = layxyz11
            layxyzseries(11) = layxyz12
            layxyzseries(12) = layxyz13
            layxyzseries(13) = layxyz14
            layxyzseries(14) = layxyz15
            layxyzseries(15) = layxyz16

        ElseIf layxyzseq = 17 Then
            ReDim layxyzseries(16)
            layxyzseries(0) = layxyz1
            layxyzseries(1) = layxyz2
            layxyzseries(2) = layxyz3
            layxyzseries(3) = layxyz4
            layxyzseries(4) = layxyz5
            layxyzseries(5) = layxyz6
            layxyzseries(6) = layxyz7
            layxyzseries(7) = layxyz8
            layxyzseries(8) = layxyz9
            layxyzseries(9) = layxyz10
            layxyzseries(10) = layxyz11
            layxyzseries(11) = layxyz12
            layxyzseries(12) = layxyz13
            layxyzseries(13) = layxyz14
            layxyzseries(14) = layxyz15
            layxyzseries(15) = layxyz16
            layxyzseries(16) = layxyz17

        ElseIf layxyzseq = 18 Then
            ReDim layxyzseries(17)
            layxyzseries(0) = layxyz1
            layxyzseries(1) = layxyz2
            layxyzseries(2) = layxyz3
            layxyzseries(3) = layxyz4
            layxyzseries(4) = layxyz5
            layxyzseries(5) = layxyz6
            layxyzseries(6) = layxyz7
            layxyzseries(7) = layxyz8
            layxyzseries(8) = layxyz9
            layxyzseries(9) = layxyz10
            layxyzseries(10) = layxyz11
            layxyzseries(11) = layxyz12
            layxyzseries(12) = layxyz13
            layxyzseries(13) = layxyz14
            layxyzseries(14) = layxyz15
            layxyzseries(15) = layxyz16
            layxyzseries(16) = layxyz17
            layxyzseries(17) = layxyz18

        ElseIf layxyzseq = 19 Then
            ReDim layxyzseries(18)
            layxyzseries(0) = layxyz1
            layxyzseries(1) = layxyz2
            layxyzseries(2) = layxyz3
            layxyzseries(3) = layxyz4
            layxyzseries(4) = layxyz5
            layxyzseries(5) = layxyz6
            layxyzseries(6) = layxyz7
            layxyzseries(7) = layxyz8
            layxyzseries(8) = layxyz9
            layxyzseries(9) = layxyz10
            layxyzseries(10) = layxyz11
            layxyzseries(11) = layxyz12
            layxyzseries(12) = layxyz13
            layxyzseries(13) = layxyz14
            layxyzseries(14) = layxyz15
            layxyzseries(15) = layxyz16
            layxyzseries(16) = layxyz17
            layxyzseries(17) = layxyz18
            layxyzseries(18) = layxyz19

        ElseIf layxyzseq = 20 Then
            ' The largest case: 20 elements with bounds 0 to 19. Like the branches before it, it
            ' rewrites the whole array, so nothing from an earlier, longer or shorter build
            ' survives.
            ReDim layxyzseries(19)
            layxyzseries(0) = layxyz1
            layxyzseries(1) = layxyz2
            layxyzseries(2) = layxyz3
            layxyzseries(3) = layxyz4
            layxyzseries(4) = layxyz5
            layxyzseries(5) = layxyz6
            layxyzseries(6) = layxyz7
            layxyzseries(7) = layxyz8
            layxyzseries(8) = layxyz9
            layxyzseries(9) = layxyz10
            layxyzseries(10) = layxyz11
            layxyzseries(11) = layxyz12
            layxyzseries(12) = layxyz13
            layxyzseries(13) = layxyz14
            layxyzseries(14) = layxyz15
            layxyzseries(15) = layxyz16
            layxyzseries(16) = layxyz17
            layxyzseries(17) = layxyz18
            layxyzseries(18) = layxyz19
            ' The last element is index 19, filled from layxyz20, which matches the count of 20
            ' minus one.
            layxyzseries(19) = layxyz20


        End If
    End Sub
End Module
