''' <summary>
''' Holds the keyframe angles for a four-phase walking cycle of two legs, and derives from them how
''' far each other joint turns per degree the right leg turns in each phase. Module fields
''' initialise in declaration order, so the angle arrays must stay above the ratios that read them.
''' </summary>
Module MovementCalculations
    '++--++--++--++--++--++--++--++--++--++--++--++--++--++--++--++--++--++--++--++--++--++--++--++--++--
    'VARIABLES:
    '++--++--++--++--++--++--++--++--++--++--++--++--++--++--++--++--++--++--++--++--++--++--++--++--++--
    'walking parameter values
    '0=initial pos, 1=mid pos, 2=final pos, 3=return initial pos
    Public RhtLegAngles() As Integer = {-30, -34, -24, 0}
    Public RhtForeLegAngles() As Integer = {56, 26, 18, 1}
    Public RhtFootAngles() As Integer = {0, -4, 6, -1}

    ''' <summary>
    ''' The left leg's phase 3 values (-30, 56, 0) mirror the right leg's phase 0 values.
    ''' </summary>
    Public LeftLegAngles() As Integer = {0, 2, 10, -30}
    Public LeftForeLegAngles() As Integer = {1, 2, 10, 56}
    Public LeftFootAngles() As Integer = {-1, -3, -19, 0}

    ''' <summary>
    ''' Phase 1 compares each joint's starting angle with the right leg's starting angle, e.g. |56 /
    ''' -30| ≈ 1.87.
    ''' </summary>
    Public RhtForeLegShift1 As Double = Math.Abs(RhtForeLegAngles(0) / RhtLegAngles(0))
    Public LeftForeLegShift1 As Double = Math.Abs(LeftForeLegAngles(0) / RhtLegAngles(0))
    ''' <summary>
    ''' This ratio has no Abs, so its sign is kept: -1 / -30 ≈ 0.033.
    ''' </summary>
    Public LeftFootShift1 As Double = LeftFootAngles(0) / RhtLegAngles(0)

    ''' <summary>
    ''' Right leg travel in phase 2 is |-34 - (-30)| = 4, so the right foreleg ratio is |26 - 56| /
    ''' 4 = 7.5.
    ''' </summary>
    Public PhaseShift2 As Double = Math.Abs(RhtLegAngles(1) - RhtLegAngles(0))
    Public RhtForeLegShift2 As Double = Math.Abs(RhtForeLegAngles(1) - RhtForeLegAngles(0)) / PhaseShift2
    Public RhtFootShift2 As Double = Math.Abs(RhtFootAngles(1) - RhtFootAngles(0)) / PhaseShift2
    Public LeftLegShift2 As Double = (LeftLegAngles(1) - LeftLegAngles(0)) / PhaseShift2
    Public LeftForeLegShift2 As Double = (LeftForeLegAngles(1) - LeftForeLegAngles(0)) / PhaseShift2
    Public LeftFootShift2 As Double = Math.Abs(LeftFootAngles(1) - LeftFootAngles(0)) / PhaseShift2

    ''' <summary>
    ''' Phase 3 travel is 10. Equal angles here would make the divisor zero.
    ''' </summary>
    Public PhaseShift3 As Double = Math.Abs(RhtLegAngles(2) - RhtLegAngles(1))
    Public RhtForeLegShift3 As Double = Math.Abs(RhtForeLegAngles(2) - RhtForeLegAngles(1)) / PhaseShift3
    Public RhtFootShift3 As Double = (RhtFootAngles(2) - RhtFootAngles(1)) / PhaseShift3
    Public LeftLegShift3 As Double = (LeftLegAngles(2) - LeftLegAngles(1)) / PhaseShift3
    Public LeftForeLegShift3 As Double = (LeftForeLegAngles(2) - LeftForeLegAngles(1)) / PhaseShift3
    Public LeftFootShift3 As Double = Math.Abs(LeftFootAngles(2) - LeftFootAngles(1)) / PhaseShift3

    ''' <summary>
    ''' There is no Abs here, and the value is 0 - (-24) = 24. The left foreleg ratio is then (56 -
    ''' 10) / 24 ≈ 1.92.
    ''' </summary>
    Public PhaseShift4 As Double = RhtLegAngles(3) - RhtLegAngles(2)
    Public RhtForeLegShift4 As Double = Math.Abs(RhtForeLegAngles(3) - RhtForeLegAngles(2)) / PhaseShift4
    Public RhtFootShift4 As Double = Math.Abs(RhtFootAngles(3) - RhtFootAngles(2)) / PhaseShift4
    Public LeftLegShift4 As Double = Math.Abs(LeftLegAngles(3) - LeftLegAngles(2)) / PhaseShift4
    Public LeftForeLegShift4 As Double = (LeftForeLegAngles(3) - LeftForeLegAngles(2)) / PhaseShift4
    Public LeftFootShift4 As Double = (LeftFootAngles(3) - LeftFootAngles(2)) / PhaseShift4
End Module
