Imports Xunit

''' <summary>
''' Each rate, times its phase's hip travel, must carry a joint from one key angle to the next in
''' the direction (+= or -=) in which MainWindow.Walking.xaml.vb applies it.
''' </summary>
Public Class MovementCalculationsTests

    ''' <summary>
    ''' direction is +1 or -1 for the += or -= used in the walking code, so rate times travel is a
    ''' joint's whole change over one phase; comparing to 9 decimal places absorbs rounding in those
    ''' products.
    ''' </summary>
    Private Shared Sub AssertCarried(fromAngle As Double, direction As Integer, rate As Double, travel As Double, toAngle As Double)
        Assert.Equal(toAngle, fromAngle + direction * rate * travel, 9)
    End Sub

    <Fact>
    Public Sub FirstStrideBringsJointsFromRestToTheirFirstKeyAngles()
        ' The first stride turns the hip from rest at 0 down to RhtLegAngles(0), so travel is that
        ' span as a positive number, e.g. 30 for a key angle of -30.
        Dim travel As Double = 0 - RhtLegAngles(0)
        AssertCarried(0, 1, RhtForeLegShift1, travel, RhtForeLegAngles(0))
        AssertCarried(0, 1, LeftForeLegShift1, travel, LeftForeLegAngles(0))
        AssertCarried(0, -1, LeftFootShift1, travel, LeftFootAngles(0))
    End Sub

    <Fact>
    Public Sub PhasesTwoToFourCarryEveryJointToItsNextKeyAngle()
        ' RightLegUp, hip from index 0 to 1
        AssertCarried(RhtLegAngles(0), -1, 1, PhaseShift2, RhtLegAngles(1))
        ' RightLegUp scales the hip and the joints by the same 0.5, so each joint still moves rate
        ' degrees per hip degree and PhaseShift2 serves as travel.
        AssertCarried(RhtForeLegAngles(0), -1, RhtForeLegShift2, PhaseShift2, RhtForeLegAngles(1))
        AssertCarried(RhtFootAngles(0), -1, RhtFootShift2, PhaseShift2, RhtFootAngles(1))
        AssertCarried(LeftLegAngles(0), 1, LeftLegShift2, PhaseShift2, LeftLegAngles(1))
        AssertCarried(LeftForeLegAngles(0), 1, LeftForeLegShift2, PhaseShift2, LeftForeLegAngles(1))
        AssertCarried(LeftFootAngles(0), -1, LeftFootShift2, PhaseShift2, LeftFootAngles(1))

        ' RightLegDown below -24, hip from index 1 to 2
        AssertCarried(RhtLegAngles(1), 1, 1, PhaseShift3, RhtLegAngles(2))
        AssertCarried(RhtForeLegAngles(1), -1, RhtForeLegShift3, PhaseShift3, RhtForeLegAngles(2))
        AssertCarried(RhtFootAngles(1), 1, RhtFootShift3, PhaseShift3, RhtFootAngles(2))
        AssertCarried(LeftLegAngles(1), 1, LeftLegShift3, PhaseShift3, LeftLegAngles(2))
        AssertCarried(LeftForeLegAngles(1), 1, LeftForeLegShift3, PhaseShift3, LeftForeLegAngles(2))
        AssertCarried(LeftFootAngles(1), -1, LeftFootShift3, PhaseShift3, LeftFootAngles(2))

        ' RightLegDown from -24, hip from index 2 to 3
        AssertCarried(RhtLegAngles(2), 1, 1, PhaseShift4, RhtLegAngles(3))
        AssertCarried(RhtForeLegAngles(2), -1, RhtForeLegShift4, PhaseShift4, RhtForeLegAngles(3))
        AssertCarried(RhtFootAngles(2), -1, RhtFootShift4, PhaseShift4, RhtFootAngles(3))
        ' Direction -1 matches the -= on LeftLegTr in RightLegDown's block from -24, where the
        ' trailing hip turns back after moving forward with += below -24.
        AssertCarried(LeftLegAngles(2), -1, LeftLegShift4, PhaseShift4, LeftLegAngles(3))
        AssertCarried(LeftForeLegAngles(2), 1, LeftForeLegShift4, PhaseShift4, LeftForeLegAngles(3))
        AssertCarried(LeftFootAngles(2), 1, LeftFootShift4, PhaseShift4, LeftFootAngles(3))
    End Sub

End Class
