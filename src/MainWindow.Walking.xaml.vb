' Animates a stick figure walking on a rotating treadmill, one animation frame per press of the
' Right arrow key. Rotation transforms are kept in fields, so their angles carry over from one key
' press to the next. WalkForward picks one of four stride phases from three Boolean flags. That
' phase changes the leg and treadmill angles and raises or lowers the figure on its Canvas, and
' MoveArms then swings the arms from the updated leg angles. A full cycle is right leg up, right
' leg down, left leg up, left leg down. The pose snaps to fixed angles at each change of leg so
' that rounding drift does not build up.
Imports System.Windows.Media.Animation
Imports System.Windows.Input
Imports System.Windows
Imports System.Windows.Controls
Imports System.Windows.Media


Partial Public Class MainWindow
    Inherits System.Windows.Window

    ''' <summary>
    ''' Angles are in degrees and only ever change in steps scaled by Speed; negative leg angles
    ''' swing the leg one way from the 0 rest pose.
    ''' </summary>
    Dim RightLegTr As New RotateTransform
    Dim RightForeLegTr As New RotateTransform
    Dim RightFootTr As New RotateTransform

    Dim LeftLegTr As New RotateTransform
    Dim LeftForeLegTr As New RotateTransform
    Dim LeftFootTr As New RotateTransform


    Dim TreadmillerTr As New RotateTransform


    Dim RightArmTr As New RotateTransform
    Dim LeftArmTr As New RotateTransform


    ''' <summary>
    ''' Together these three flags select the phase: the focus flag picks the leg, and the matching
    ''' Up flag picks lifting or lowering it.
    ''' </summary>
    Dim FocusOnRightLeg As Boolean = True
    Dim MoveRightLegUp As Boolean = True
    Dim MoveLeftLegUp As Boolean = True




    ''' <summary>
    ''' Stays True only during the first right stride from rest, so that MoveArms can bring the arms
    ''' from 0 out to their ±25 swing.
    ''' </summary>
    Dim InitPhase As Boolean = True

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub MainWindow_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Input.KeyEventArgs) Handles MyBase.KeyDown
        ' Speed is read from the slider on every press, so moving the slider changes the step size
        ' even in the middle of a stride.
        If e.Key = Key.Right Then
            Speed = SpeedSlider.Value
            WalkForward()
            MoveArms()

        End If
    End Sub


    Private Sub WalkForward()
        If FocusOnRightLeg = True Then
            If MoveRightLegUp = True Then
                RightLegUp()
            Else
                RightLegDown()
            End If
        Else
            If MoveLeftLegUp = True Then
                LeftLegUp()
            Else
                LeftLegDown()
            End If
        End If
        ' The transforms are attached after the phase method runs, so the new angles show on the
        ' named elements.
        RightLeg.RenderTransform = RightLegTr
        RghtFrLegFoot.RenderTransform = RightForeLegTr
        RightFoot.RenderTransform = RightFootTr

        LeftLeg.RenderTransform = LeftLegTr
        LeftFrLegFoot.RenderTransform = LeftForeLegTr
        LeftFoot.RenderTransform = LeftFootTr

        Treadmiller.RenderTransform = TreadmillerTr

        RightArm.RenderTransform = RightArmTr
        LeftArm.RenderTransform = LeftArmTr
    End Sub


    Private Sub RightLegUp()
        ' On the very first press both legs are at 0, so the right leg gets one extra step on top
        ' of the normal one below.
        If RightLegTr.Angle = 0 And LeftLegTr.Angle = 0 Then
            RightLegTr.Angle -= 1 * Speed
        End If
        ' The thigh moves one Speed step per press until it reaches -30.
        If RightLegTr.Angle > -30 Then

            RightLegTr.Angle -= 1 * Speed
            If RightForeLegTr.Angle < 56 Then
                RightForeLegTr.Angle += RhtForeLegShift1 * Speed
            End If
            If LeftForeLegTr.Angle < 1 Then
                LeftForeLegTr.Angle += LeftForeLegShift1 * Speed
                LeftFootTr.Angle -= LeftFootShift1 * Speed

            End If
        End If
        ' Both ifs can run in the same call: at Speed 1, -29 becomes -30 above and then -30.5
        ' here.
        If RightLegTr.Angle <= -30 And RightLegTr.Angle > -34 Then
            RightLegTr.Angle -= 0.5 * Speed
            RightForeLegTr.Angle -= RhtForeLegShift2 * 0.5 * Speed
            RightFootTr.Angle -= RhtFootShift2 * 0.5 * Speed
            LeftLegTr.Angle += LeftLegShift2 * 0.5 * Speed
            LeftForeLegTr.Angle += LeftForeLegShift2 * 0.5 * Speed
            LeftFootTr.Angle -= LeftFootShift2 * 0.5 * Speed

        End If
        TreadmillerTr.Angle -= 3 * Speed
        ' Once the thigh reaches -34 the next press starts RightLegDown.
        If RightLegTr.Angle <= -34 Then
            MoveRightLegUp = False

        End If

    End Sub
    Private Sub RightLegDown()

        ' From -34 to -24 the figure sinks by 0.83375·Speed per frame. At Speed 1 that is about
        ' ten frames, or roughly 8.3 units.
        If RightLegTr.Angle < -24 Then
            RightLegTr.Angle += 1 * Speed


            RightForeLegTr.Angle -= RhtForeLegShift3 * Speed
            RightFootTr.Angle += RhtFootShift3 * Speed
            LeftLegTr.Angle += LeftLegShift3 * Speed
            LeftForeLegTr.Angle += LeftForeLegShift3 * Speed
            LeftFootTr.Angle -= LeftFootShift3 * Speed
            ShiftHumanoidDown()

        End If

        ' From -24 to 0 it rises by 0.4002·Speed per frame. Twenty-four frames at Speed 1 give
        ' about 9.6 units, which does not equal the descent, so Top is reset below.
        If RightLegTr.Angle < 0 And RightLegTr.Angle >= -24 Then

            RightLegTr.Angle += 1 * Speed


            RightForeLegTr.Angle -= RhtForeLegShift4 * Speed
            RightFootTr.Angle -= RhtFootShift4 * Speed
            LeftLegTr.Angle -= LeftLegShift4 * Speed
            LeftForeLegTr.Angle += LeftForeLegShift4 * Speed
            LeftFootTr.Angle += LeftFootShift4 * Speed

            ShiftHumanoidUp()
        End If

        TreadmillerTr.Angle -= 3 * Speed

        ' Snaps the stride end to a fixed pose and hands control to the left leg. The left thigh
        ' is placed at -30, so LeftLegUp starts inside its -30..-34 band. MoveRightLegUp stays
        ' False until LeftLegDown resets it.
        If RightLegTr.Angle >= 0 Then
            FocusOnRightLeg = False
            RightLegTr.Angle = 0
            RightForeLegTr.Angle = 1
            RightFootTr.Angle = -1
            LeftLegTr.Angle = -30
            LeftForeLegTr.Angle = 56
            LeftFootTr.Angle = 0
            Canvas.SetTop(Humanoid, Y_Pos)

        End If

    End Sub


    ''' <summary>
    ''' This phase has no first band below -30, because RightLegDown always leaves the left thigh at
    ''' exactly -30.
    ''' </summary>
    Private Sub LeftLegUp()


        If LeftLegTr.Angle <= -30 And LeftLegTr.Angle > -34 Then
            LeftLegTr.Angle -= 0.5 * Speed
            ' The Rht* shifts drive the left limbs and the Left* shifts drive the right limbs,
            ' which mirrors the right stride.
            LeftForeLegTr.Angle -= RhtForeLegShift2 * 0.5 * Speed
            LeftFootTr.Angle -= RhtFootShift2 * 0.5 * Speed
            RightLegTr.Angle += LeftLegShift2 * 0.5 * Speed
            RightForeLegTr.Angle += LeftForeLegShift2 * 0.5 * Speed
            RightFootTr.Angle -= LeftFootShift2 * 0.5 * Speed

        End If
        TreadmillerTr.Angle -= 3 * Speed
        If LeftLegTr.Angle <= -34 Then
            MoveLeftLegUp = False

        End If

    End Sub
    Private Sub LeftLegDown()

        If LeftLegTr.Angle < -24 Then
            LeftLegTr.Angle += 1 * Speed


            LeftForeLegTr.Angle -= RhtForeLegShift3 * Speed
            LeftFootTr.Angle += RhtFootShift3 * Speed
            RightLegTr.Angle += LeftLegShift3 * Speed
            RightForeLegTr.Angle += LeftForeLegShift3 * Speed
            RightFootTr.Angle -= LeftFootShift3 * Speed
            ShiftHumanoidDown()

        End If

        If LeftLegTr.Angle < 0 And LeftLegTr.Angle >= -24 Then

            LeftLegTr.Angle += 1 * Speed


            LeftForeLegTr.Angle -= RhtForeLegShift4 * Speed
            LeftFootTr.Angle -= RhtFootShift4 * Speed
            RightLegTr.Angle -= LeftLegShift4 * Speed
            RightForeLegTr.Angle += LeftForeLegShift4 * Speed
            RightFootTr.Angle += LeftFootShift4 * Speed

            ShiftHumanoidUp()
        End If

        TreadmillerTr.Angle -= 3 * Speed

        ' Ends the full cycle by resetting all three flags and mirroring the snap pose, with the
        ' right thigh at -30. The next RightLegUp therefore skips its -30 band and its both-zero
        ' nudge.
        If LeftLegTr.Angle >= 0 Then
            FocusOnRightLeg = True
            MoveRightLegUp = True
            MoveLeftLegUp = True
            LeftLegTr.Angle = 0
            LeftForeLegTr.Angle = 1
            LeftFootTr.Angle = -1
            RightLegTr.Angle = -30
            RightForeLegTr.Angle = 56
            RightFootTr.Angle = 0
            Canvas.SetTop(Humanoid, Y_Pos)
        End If

    End Sub
    Private Sub ShiftHumanoidDown()
        ' Canvas Top grows downward, so adding to it lowers the figure.
        Canvas.SetTop(Humanoid, Canvas.GetTop(Humanoid) + 0.8337500000000001 * Speed)

    End Sub

    Private Sub ShiftHumanoidUp()
        Canvas.SetTop(Humanoid, Canvas.GetTop(Humanoid) - 0.40020000000000006 * Speed)

    End Sub

    Private Sub MainWindow_Loaded(ByVal sender As System.Object, ByVal e As System.Windows.RoutedEventArgs) Handles MyBase.Loaded
        ' The resting Top is captured once here, and the stride-end snaps restore the figure to
        ' it.
        Y_Pos = Canvas.GetTop(Humanoid)
    End Sub
    Private Sub MoveArms()
        ' The first branch is driven only by the right leg, because the first stride always starts
        ' with the right leg.
        If InitPhase = True Then
            If MoveRightLegUp = True Then
                If RightLegTr.Angle > -30 Then
                    RightArmTr.Angle += ARM_SHIFT * Speed
                    LeftArmTr.Angle -= ARM_SHIFT * Speed
                ElseIf RightLegTr.Angle <= -30 And RightLegTr.Angle > -34 Then
                    RightArmTr.Angle += ARM_SHIFT * Speed
                    LeftArmTr.Angle -= ARM_SHIFT * Speed

                End If
            Else
                If RightLegTr.Angle < -24 Then
                    RightArmTr.Angle += ARM_SHIFT * Speed
                    LeftArmTr.Angle -= ARM_SHIFT * Speed
                Else
                    ' At exactly -24 nothing happens, and the snap waits for the next frame.
                    If RightLegTr.Angle > -24 Then
                        RightArmTr.Angle = 25
                        LeftArmTr.Angle = -25
                        InitPhase = False
                    End If
                End If
            End If
        Else
            ' After the first stride the arms swing opposite the leg in focus. They move half-rate
            ' in the narrow lift band and full-rate on the way down, and they reverse direction
            ' once the thigh passes -24.
            If FocusOnRightLeg = True Then
                If MoveRightLegUp = True Then
                    If RightLegTr.Angle <= -30 And RightLegTr.Angle > -34 Then
                        RightArmTr.Angle += ARM_SHIFT_2 * 0.5 * Speed
                        LeftArmTr.Angle -= ARM_SHIFT_2 * 0.5 * Speed
                    End If
                Else
                    If RightLegTr.Angle < -24 Then
                        RightArmTr.Angle += ARM_SHIFT_2 * Speed
                        LeftArmTr.Angle -= ARM_SHIFT_2 * Speed
                    Else
                        If RightLegTr.Angle < 0 And RightLegTr.Angle >= -24 Then
                            RightArmTr.Angle -= ARM_SHIFT_2 * Speed
                            LeftArmTr.Angle += ARM_SHIFT_2 * Speed
                        End If
                    End If
                End If
            Else
                If MoveLeftLegUp = True Then
                    If LeftLegTr.Angle <= -30 And LeftLegTr.Angle > -34 Then
                        RightArmTr.Angle -= ARM_SHIFT_2 * 0.5 * Speed
                        LeftArmTr.Angle += ARM_SHIFT_2 * 0.5 * Speed
                    End If
                Else
                    If LeftLegTr.Angle < -24 Then
                        RightArmTr.Angle -= ARM_SHIFT_2 * Speed
                        LeftArmTr.Angle += ARM_SHIFT_2 * Speed
                    Else
                        If LeftLegTr.Angle < 0 And LeftLegTr.Angle >= -24 Then
                            RightArmTr.Angle += ARM_SHIFT_2 * Speed
                            LeftArmTr.Angle -= ARM_SHIFT_2 * Speed
                        End If
                    End If
                End If
            End If

        End If
    End Sub
End Class
