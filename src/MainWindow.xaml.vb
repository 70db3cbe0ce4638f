Imports System
Imports System.Windows
Imports System.Windows.Controls
Imports System.Windows.Markup
Imports System.Windows.Media
Imports System.Windows.Resources
Imports System.IO
Imports System.Windows.Shapes

''' <summary>
''' Interaction logic for MainWindow.xaml
''' </summary>
Partial Public Class MainWindow
    Inherits System.Windows.Window

    'These are the RotateTransforms that will be applied to the Cannvases to rotate them at the desired points for the desired angles.

    ''' <summary>
    ''' Starts at 0 and holds whole numbers only. A fractional value from a Double source such as
    ''' Slider.Value has to be converted before it fits here.
    ''' </summary>
    Dim Speed As Integer
    ''' <summary>
    ''' Starts at 0.0 until assigned.
    ''' </summary>
    Dim Y_Pos As Double
    ''' <summary>
    ''' These literals carry the full precision of a Double. Shortening them to fewer digits changes
    ''' every value derived from them. Being Const, they cannot be changed at run time.
    ''' </summary>
    Const ARM_SHIFT As Double = 0.5681818181818182
    Const ARM_SHIFT_2 As Double = 1.3157894736842106

    ''' <summary>
    ''' WithEvents lets methods bind to these objects' events with Handles clauses. Assigning a
    ''' different object to one of these fields detaches those handlers from the old object and
    ''' attaches them to the new one. Setting a field to Nothing leaves its Handles methods with no
    ''' source at all. Friend makes every field here assignable from anywhere in the assembly, not
    ''' only from this class. This one has the class's own type.
    ''' </summary>
    Friend WithEvents Window As MainWindow
    Friend WithEvents LayoutRoot As System.Windows.Controls.Canvas
    ''' <summary>
    ''' Because one field is named Window, an unqualified Window anywhere in this class means that
    ''' field and not the System.Windows.Window type. That is why the Inherits clause spells out the
    ''' base type. The five BgrndRidgeRct fields are numbered 1 to 5 with no gaps, so a counter over
    ''' them runs from 1 to 5 inclusive. A Rectangle draws only its Fill and Stroke, and rounds its
    ''' corners only when RadiusX and RadiusY are set. With Fill and Stroke both unset it still
    ''' takes layout space but shows nothing.
    ''' </summary>
    Friend WithEvents BgrndRidgeRct1 As System.Windows.Shapes.Rectangle
    Friend WithEvents BgrndRidgeRct2 As System.Windows.Shapes.Rectangle
    Friend WithEvents BgrndRidgeRct3 As System.Windows.Shapes.Rectangle
    Friend WithEvents BgrndRidgeRct4 As System.Windows.Shapes.Rectangle
    Friend WithEvents BgrndRidgeRct5 As System.Windows.Shapes.Rectangle
    ''' <summary>
    ''' SpeedGroup is a Viewbox, which holds exactly one Child and scales it to the space it is
    ''' given. With the default Uniform stretch the aspect ratio is kept. Stroke thickness scales
    ''' along with the geometry, so thin lines inside it grow or shrink when the box is resized.
    ''' </summary>
    Friend WithEvents SpeedGroup As System.Windows.Controls.Viewbox
    Friend WithEvents SpeedGroupBckgrnd As System.Windows.Shapes.Rectangle
    ''' <summary>
    ''' A Canvas gives its children no layout of its own. Each child sits at its Canvas.Left and
    ''' Canvas.Top offsets, and one with neither set lands at the top-left corner. Offsets are
    ''' measured from the canvas that holds the child, so moving this canvas moves anything inside
    ''' it without touching the children's own offsets. A Canvas does not clip children that run
    ''' past its edges by default.
    ''' </summary>
    Friend WithEvents HumanoidCanvas As System.Windows.Controls.Canvas
    ''' <summary>
    ''' Neck is a Viewbox field, not a shape, as are Head, Ear and Eye further down. A Viewbox has
    ''' no Fill, Stroke or Data, so colour and geometry changes have to go through the Path and
    ''' Ellipse fields rather than the box.
    ''' </summary>
    Friend WithEvents Neck As System.Windows.Controls.Viewbox
    ''' <summary>
    ''' Every shape from here on is declared with its full namespace. Only Path in this list is
    ''' ambiguous, because of the System.IO import.
    ''' </summary>
    Friend WithEvents NeckMain As System.Windows.Shapes.Path
    ''' <summary>
    ''' The fields ending in Shine, Shdw, Shadow or Shne are ordinary Path shapes like the rest. The
    ''' suffix carries no behaviour, so each draws only what its own Fill, Stroke and Data say.
    ''' </summary>
    Friend WithEvents NeckMainShine As System.Windows.Shapes.Path
    ''' <summary>
    ''' NeckLine1W through NeckLine4B come in four numbered pairs, each declared W first and B
    ''' second. The StomLine fields further down use the opposite order, B before W, and one of them
    ''' is spelled StomLine1w in lower case.
    ''' </summary>
    Friend WithEvents NeckLine1W As System.Windows.Shapes.Path
    Friend WithEvents NeckLine1B As System.Windows.Shapes.Path
    Friend WithEvents NeckLine2W As System.Windows.Shapes.Path
    Friend WithEvents NeckLine2B As System.Windows.Shapes.Path
    Friend WithEvents NeckLine3W As System.Windows.Shapes.Path
    Friend WithEvents NeckLine3B As System.Windows.Shapes.Path
    Friend WithEvents NeckLine4W As System.Windows.Shapes.Path
    Friend WithEvents NeckLine4B As System.Windows.Shapes.Path
    Friend WithEvents Head As System.Windows.Controls.Viewbox
    ''' <summary>
    ''' A Path draws nothing until its Data holds a Geometry. That geometry is given in the path's
    ''' own coordinates, and any Viewbox containing the path then scales the result.
    ''' </summary>
    Friend WithEvents HeadPart1 As System.Windows.Shapes.Path
    Friend WithEvents HeadPart2 As System.Windows.Shapes.Path
    Friend WithEvents JawShadow1 As System.Windows.Shapes.Path
    Friend WithEvents JawShadow2 As System.Windows.Shapes.Path
    Friend WithEvents HeadShadow1 As System.Windows.Shapes.Path
    Friend WithEvents HeadShine As System.Windows.Shapes.Path
    Friend WithEvents Ear As System.Windows.Controls.Viewbox
    ''' <summary>
    ''' Ear1 and Ear2 are Ellipse shapes, while Ear3 is a Path. An Ellipse takes its outline only
    ''' from its size and has no Data. Code that handles all three through one variable can
    ''' therefore use only what the shared Shape base class offers, such as Fill, Stroke and
    ''' StrokeThickness.
    ''' </summary>
    Friend WithEvents Ear1 As System.Windows.Shapes.Ellipse
    Friend WithEvents Ear2 As System.Windows.Shapes.Ellipse
    Friend WithEvents Ear3 As System.Windows.Shapes.Path
    Friend WithEvents Eye As System.Windows.Controls.Viewbox
    ''' <summary>
    ''' All four eye fields are Path shapes, EyeBall included despite its name. Unlike the ear
    ''' parts, they can be handled through a single Path-typed variable.
    ''' </summary>
    Friend WithEvents EyeBrowShadow As System.Windows.Shapes.Path
    Friend WithEvents EyeSock As System.Windows.Shapes.Path
    Friend WithEvents EyeBall As System.Windows.Shapes.Path
    Friend WithEvents EyeBallShine As System.Windows.Shapes.Path
    Friend WithEvents LeftBicep As System.Windows.Controls.Viewbox
    ''' <summary>
    ''' The bicep's shadow and shine numbers interleave in declaration order: Shdw1, Shine1, Shdw2,
    ''' Shine2, Shine3, Shine4, Shdw3, Shdw4. The order of field declarations has no effect on
    ''' drawing. Inside a panel, later children and higher Panel.ZIndex values draw on top.
    ''' </summary>
    Friend WithEvents LeftBicepMain As System.Windows.Shapes.Path
    Friend WithEvents LeftBicep2 As System.Windows.Shapes.Path
    Friend WithEvents LeftBicepShdw1 As System.Windows.Shapes.Path
    Friend WithEvents LeftBicepShine1 As System.Windows.Shapes.Path
    Friend WithEvents LeftBicepShdw2 As System.Windows.Shapes.Path
    Friend WithEvents LeftBicepShine2 As System.Windows.Shapes.Path
    Friend WithEvents LeftBicepShine3 As System.Windows.Shapes.Path
    Friend WithEvents LeftBicepShine4 As System.Windows.Shapes.Path
    Friend WithEvents LeftBicepShdw3 As System.Windows.Shapes.Path
    Friend WithEvents LeftBicepShdw4 As System.Windows.Shapes.Path
    Friend WithEvents LeftShoulder As System.Windows.Controls.Viewbox
    ''' <summary>
    ''' The left shoulder uses the Shld abbreviation, while the right side spells ShoulderMain,
    ''' ShoulderShadow and ShoulderMainShine. A right-side name therefore cannot be derived from a
    ''' left-side one by swapping Left for Right.
    ''' </summary>
    Friend WithEvents LeftShldMain As System.Windows.Shapes.Path
    Friend WithEvents LeftShldShdw As System.Windows.Shapes.Path
    Friend WithEvents LeftShldMainShine As System.Windows.Shapes.Path
    Friend WithEvents LeftShldJoint As System.Windows.Controls.Viewbox
    ''' <summary>
    ''' Compare LeftShldJntPnt1 to LeftShldJntPnt5 further down. They differ only in the Jnt
    ''' spelling, so a rename here must keep the two groups distinct.
    ''' </summary>
    Friend WithEvents LeftShldJointPnt1 As System.Windows.Shapes.Path
    Friend WithEvents LeftShldJointPnt2 As System.Windows.Shapes.Path
    Friend WithEvents LeftShldJointPnt3 As System.Windows.Shapes.Path
    Friend WithEvents LeftShldJointPnt4 As System.Windows.Shapes.Path
    Friend WithEvents LeftShldJointPnt5 As System.Windows.Shapes.Path
    ''' <summary>
    ''' LeftFArmHand, LeftForearm, LeftElbow, LeftElbowJoint and LeftHand are all Viewbox fields. A
    ''' Viewbox accepts exactly one Child, so any of them can hold several shapes only through a
    ''' single panel placed inside it.
    ''' </summary>
    Friend WithEvents LeftFArmHand As System.Windows.Controls.Viewbox
    Friend WithEvents LeftForearm As System.Windows.Controls.Viewbox
    Friend WithEvents LeftFrArmMain As System.Windows.Shapes.Path
    Friend WithEvents LeftFrArmShdw1 As System.Windows.Shapes.Path
    Friend WithEvents LeftFrArmShdw2 As System.Windows.Shapes.Path
    Friend WithEvents LeftFrArmShine1 As System.Windows.Shapes.Path
    Friend WithEvents LeftFrArmShine2 As System.Windows.Shapes.Path
    Friend WithEvents LeftFrArmShine3 As System.Windows.Shapes.Path
    Friend WithEvents LeftFrArmShine4 As System.Windows.Shapes.Path
    Friend WithEvents LeftFrArmShine5 As System.Windows.Shapes.Path
    Friend WithEvents LeftFrArmShine6 As System.Windows.Shapes.Path
    ''' <summary>
    ''' The numbered forearm paths on this side are LeftForearm1, 2, 3, 6 and 7, declared in the
    ''' order 2, 3, 6, 7, 1. The right side uses Forearm1, 2, 3, 4, 6 and 7, so the two sides do not
    ''' line up number for number.
    ''' </summary>
    Friend WithEvents LeftForearm2 As System.Windows.Shapes.Path
    Friend WithEvents LeftForearm3 As System.Windows.Shapes.Path
    Friend WithEvents LeftForearm6 As System.Windows.Shapes.Path
    Friend WithEvents LeftForearm7 As System.Windows.Shapes.Path
    Friend WithEvents LeftForearm1 As System.Windows.Shapes.Path
    ''' <summary>
    ''' Both forearms carry six numbered shadows and six numbered shines, 1 to 6 each. These sets do
    ''' match across the sides even though the prefixes differ, LeftFrArm here and Forearm on the
    ''' right.
    ''' </summary>
    Friend WithEvents LeftFrArmShdw3 As System.Windows.Shapes.Path
    Friend WithEvents LeftFrArmShdw4 As System.Windows.Shapes.Path
    Friend WithEvents LeftFrArmShdw5 As System.Windows.Shapes.Path
    Friend WithEvents LeftFrArmShdw6 As System.Windows.Shapes.Path
    Friend WithEvents LeftElbow As System.Windows.Controls.Viewbox
    ''' <summary>
    ''' Elbows, knees and foot joints each have four numbered round parts. All four are Ellipse
    ''' shapes for elbows and knees. In the two foot sets the fourth member, LF4 or RF4, is a Path,
    ''' so a loop from 1 to 4 there cannot treat every member as an Ellipse.
    ''' </summary>
    Friend WithEvents LeftElbow1 As System.Windows.Shapes.Ellipse
    Friend WithEvents LeftElbow2 As System.Windows.Shapes.Ellipse
    Friend WithEvents LeftElbow3 As System.Windows.Shapes.Ellipse
    Friend WithEvents LeftElbow4 As System.Windows.Shapes.Ellipse
    Friend WithEvents LeftElbowJoint As System.Windows.Controls.Viewbox
    ''' <summary>
    ''' These names differ from LeftShldJointPnt1 to LeftShldJointPnt5 only by Jnt against Joint.
    ''' That difference is the only thing keeping the two groups apart, so normalising the spelling
    ''' would collide them.
    ''' </summary>
    Friend WithEvents LeftShldJntPnt1 As System.Windows.Shapes.Path
    Friend WithEvents LeftShldJntPnt2 As System.Windows.Shapes.Path
    Friend WithEvents LeftShldJntPnt3 As System.Windows.Shapes.Path
    Friend WithEvents LeftShldJntPnt4 As System.Windows.Shapes.Path
    Friend WithEvents LeftShldJntPnt5 As System.Windows.Shapes.Path
    ''' <summary>
    ''' LeftWristBand and LeftWristShine1 keep the Left prefix, but the matching right-side fields
    ''' are WristBand and WristShine1 with no side prefix.
    ''' </summary>
    Friend WithEvents LeftWristBand As System.Windows.Shapes.Path
    Friend WithEvents LeftWristShine1 As System.Windows.Shapes.Path
    Friend WithEvents LeftHand As System.Windows.Controls.Viewbox
    ''' <summary>
    ''' Each finger is followed directly by its Joint path, from LeftFinger4 down to
    ''' LeftFinger1Joint. The thumb pieces are split up: LeftThumb2 comes before finger 1, then
    ''' LeftThumbJoint1, LeftThumb1 and LeftThumbJoint2. Thumb and joint numbers therefore do not
    ''' pair the way the finger ones do.
    ''' </summary>
    Friend WithEvents LeftFinger4 As System.Windows.Shapes.Path
    Friend WithEvents LeftFinger4Joint As System.Windows.Shapes.Path
    Friend WithEvents LeftFinger3 As System.Windows.Shapes.Path
    Friend WithEvents LeftFinger3Joint As System.Windows.Shapes.Path
    Friend WithEvents LeftFinger2 As System.Windows.Shapes.Path
    Friend WithEvents LeftFinger2Joint As System.Windows.Shapes.Path
    Friend WithEvents LeftThumb2 As System.Windows.Shapes.Path
    Friend WithEvents LeftFinger1 As System.Windows.Shapes.Path
    Friend WithEvents LeftFinger1Joint As System.Windows.Shapes.Path
    Friend WithEvents LeftThumbJoint1 As System.Windows.Shapes.Path
    Friend WithEvents LeftThumb1 As System.Windows.Shapes.Path
    Friend WithEvents LeftThumbJoint2 As System.Windows.Shapes.Path
    ''' <summary>
    ''' The palm spells its extras both ways: LftPalmShine against LeftPalmShine1, and LeftPalmShdw1
    ''' against LeftPalmShadow1 and LeftPalmShadow2. Renaming LeftPalmShdw1 to the longer spelling
    ''' would clash with LeftPalmShadow1.
    ''' </summary>
    Friend WithEvents LeftPalm As System.Windows.Shapes.Path
    Friend WithEvents LftPalmShine As System.Windows.Shapes.Path
    Friend WithEvents LeftThumbShine2 As System.Windows.Shapes.Path
    Friend WithEvents LeftThumbShine1 As System.Windows.Shapes.Path
    ''' <summary>
    ''' The joint shadows run downward from 4 to 1, matching the order the fingers are declared. The
    ''' right hand's RghtFngr joint shadows use the same downward order.
    ''' </summary>
    Friend WithEvents LeftFngr4JntShdw As System.Windows.Shapes.Path
    Friend WithEvents LeftFngr3JntShdw As System.Windows.Shapes.Path
    Friend WithEvents LeftFngr2JntShdw As System.Windows.Shapes.Path
    Friend WithEvents LeftFngr1JntShdw As System.Windows.Shapes.Path
    Friend WithEvents LeftThumbShdw1 As System.Windows.Shapes.Path
    Friend WithEvents LeftThumbShdw2 As System.Windows.Shapes.Path
    Friend WithEvents LeftPalmShine1 As System.Windows.Shapes.Path
    Friend WithEvents LeftPalmShdw1 As System.Windows.Shapes.Path
    Friend WithEvents LeftPalmShadow1 As System.Windows.Shapes.Path
    ''' <summary>
    ''' LeftFrFinger1 to LeftFrFinger4 are four Viewboxes, each followed by an A part and its shine,
    ''' a Red part, and a B part and its shine. Group 1 spells LeftFrFngr1AShine and
    ''' LeftFrFngr1BShne. Groups 2 to 4 use LftFrFngr plus the number and AShine or BShine. A name
    ''' built as LeftFrFinger, the number and Red does not match any field for group 4.
    ''' </summary>
    Friend WithEvents LeftFrFinger1 As System.Windows.Controls.Viewbox
    Friend WithEvents LeftFrFinger1A As System.Windows.Shapes.Path
    Friend WithEvents LeftFrFngr1AShine As System.Windows.Shapes.Path
    Friend WithEvents LeftFrFinger1Red As System.Windows.Shapes.Path
    Friend WithEvents LeftFrFinger1B As System.Windows.Shapes.Path
    Friend WithEvents LeftFrFngr1BShne As System.Windows.Shapes.Path
    Friend WithEvents LeftFrFinger2 As System.Windows.Controls.Viewbox
    Friend WithEvents LeftFrFinger2A As System.Windows.Shapes.Path
    Friend WithEvents LftFrFngr2AShine As System.Windows.Shapes.Path
    Friend WithEvents LeftFrFinger2Red As System.Windows.Shapes.Path
    Friend WithEvents LeftFrFinger2B As System.Windows.Shapes.Path
    Friend WithEvents LftFrFngr2BShine As System.Windows.Shapes.Path
    Friend WithEvents LeftFrFinger3 As System.Windows.Controls.Viewbox
    Friend WithEvents LeftFrFinger3A As System.Windows.Shapes.Path
    Friend WithEvents LftFrFngr3AShine As System.Windows.Shapes.Path
    Friend WithEvents LeftFrFinger3Red As System.Windows.Shapes.Path
    Friend WithEvents LeftFrFinger3B As System.Windows.Shapes.Path
    Friend WithEvents LftFrFngr3BShine As System.Windows.Shapes.Path
    Friend WithEvents LeftFrFinger4 As System.Windows.Controls.Viewbox
    Friend WithEvents LeftFrFinger4A As System.Windows.Shapes.Path
    Friend WithEvents LftFrFngr4AShine As System.Windows.Shapes.Path
    ''' <summary>
    ''' The _0 suffix keeps this name distinct from LeftFrFinger3Red under LeftFrFinger3. The suffix
    ''' is needed because field names must be unique within the class.
    ''' </summary>
    Friend WithEvents LeftFrFinger3Red_0 As System.Windows.Shapes.Path
    Friend WithEvents LeftFrFinger4B As System.Windows.Shapes.Path
    Friend WithEvents LftFrFngr4BShine As System.Windows.Shapes.Path
    ''' <summary>
    ''' LeftPalmShadow2 is declared after the four finger groups, far from LeftPalmShadow1. Grouping
    ''' fields by their position in this list would separate the two.
    ''' </summary>
    Friend WithEvents LeftPalmShadow2 As System.Windows.Shapes.Path
    ''' <summary>
    ''' Visual Basic ignores case in identifiers, so LeftLegCanvas written anywhere in this class
    ''' resolves to this same field. The lower-case c matters only where the name is compared as a
    ''' string. The right side's field is spelled RightLegCanvas.
    ''' </summary>
    Friend WithEvents LeftLegcanvas As System.Windows.Controls.Canvas
    Friend WithEvents LeftThigh As System.Windows.Controls.Viewbox
    Friend WithEvents LeftThighMain As System.Windows.Shapes.Path
    Friend WithEvents LeftThighShine1 As System.Windows.Shapes.Path
    Friend WithEvents LeftThigh1 As System.Windows.Shapes.Path
    Friend WithEvents LeftThigh1Shine As System.Windows.Shapes.Path
    Friend WithEvents LeftThigh1Shdw As System.Windows.Shapes.Path
    Friend WithEvents LeftThighShdw2 As System.Windows.Shapes.Path
    ''' <summary>
    ''' LTJointPnt1 sits among the thigh shapes, before LeftThigh3, and has no suffix. The joint
    ''' group below starts with LTJointPnt1_1 but continues with LTJointPnt2 to LTJointPnt5
    ''' unsuffixed.
    ''' </summary>
    Friend WithEvents LTJointPnt1 As System.Windows.Shapes.Path
    Friend WithEvents LeftThigh3 As System.Windows.Shapes.Path
    ''' <summary>
    ''' LAssShdw1 and LAssShdw2 pair with AssShdw1 and AssShdw2 on the right, where the names carry
    ''' no side letter at all.
    ''' </summary>
    Friend WithEvents LAssShdw1 As System.Windows.Shapes.Path
    Friend WithEvents LAssShdw2 As System.Windows.Shapes.Path
    Friend WithEvents LeftThighJoint As System.Windows.Controls.Viewbox
    ''' <summary>
    ''' The _1 suffix keeps this name distinct from LTJointPnt1 declared under LeftThigh. Two fields
    ''' with the same name cannot coexist in one class.
    ''' </summary>
    Friend WithEvents LTJointPnt1_1 As System.Windows.Shapes.Path
    Friend WithEvents LTJointPnt2 As System.Windows.Shapes.Path
    Friend WithEvents LTJointPnt3 As System.Windows.Shapes.Path
    Friend WithEvents LTJointPnt4 As System.Windows.Shapes.Path
    Friend WithEvents LTJointPnt5 As System.Windows.Shapes.Path
    ''' <summary>
    ''' This is one of six Canvas fields in the class, together with LayoutRoot, HumanoidCanvas,
    ''' LeftLegcanvas, RightLegCanvas and RhtFrLegFtCnvs. All the other containers are Viewboxes,
    ''' which scale their content rather than position it by offsets.
    ''' </summary>
    Friend WithEvents LftFrLegFtCnvs As System.Windows.Controls.Canvas
    Friend WithEvents LeftForeLeg As System.Windows.Controls.Viewbox
    Friend WithEvents LeftFrLegMain As System.Windows.Shapes.Path
    ''' <summary>
    ''' The fore-leg shines are numbered 2, 3 and 4 with no 1, while the shadows run from 1 to 7.
    ''' The right fore-leg uses the same numbers, so a shine loop for either leg starts at 2.
    ''' </summary>
    Friend WithEvents LeftFrLeg1 As System.Windows.Shapes.Path
    Friend WithEvents LeftFrLegShdw1 As System.Windows.Shapes.Path
    Friend WithEvents LeftFrLegShdw2 As System.Windows.Shapes.Path
    Friend WithEvents LeftFrLegShine2 As System.Windows.Shapes.Path
    Friend WithEvents LeftFrLeg2 As System.Windows.Shapes.Path
    Friend WithEvents LeftFrLegShdw3 As System.Windows.Shapes.Path
    Friend WithEvents LeftFrLegShdw4 As System.Windows.Shapes.Path
    Friend WithEvents LeftFrLegShdw5 As System.Windows.Shapes.Path
    Friend WithEvents LeftFrLegShdw6 As System.Windows.Shapes.Path
    Friend WithEvents LeftFrLegShine3 As System.Windows.Shapes.Path
    Friend WithEvents LeftFrLegShine4 As System.Windows.Shapes.Path
    Friend WithEvents LeftFrLegShdw7 As System.Windows.Shapes.Path
    Friend WithEvents LeftKneeJoint As System.Windows.Controls.Viewbox
    ''' <summary>
    ''' LL1 to LL4 are Ellipse shapes. The five LLJointPnt paths that follow under LLJoint are Path
    ''' shapes, so the two sets need different types when handled together.
    ''' </summary>
    Friend WithEvents LL1 As System.Windows.Shapes.Ellipse
    Friend WithEvents LL2 As System.Windows.Shapes.Ellipse
    Friend WithEvents LL3 As System.Windows.Shapes.Ellipse
    Friend WithEvents LL4 As System.Windows.Shapes.Ellipse
    Friend WithEvents LLJoint As System.Windows.Controls.Viewbox
    Friend WithEvents LLJointPnt1 As System.Windows.Shapes.Path
    Friend WithEvents LLJointPnt2 As System.Windows.Shapes.Path
    Friend WithEvents LLJointPnt3 As System.Windows.Shapes.Path
    Friend WithEvents LLJointPnt4 As System.Windows.Shapes.Path
    Friend WithEvents LLJointPnt5 As System.Windows.Shapes.Path
    ''' <summary>
    ''' The left foot includes LeftFootGroove1 and LeftFootGroove2, which have no right-foot
    ''' counterpart. The right side instead declares FootThing1 and FootThing2 after its joint
    ''' points.
    ''' </summary>
    Friend WithEvents LeftFoot1 As System.Windows.Shapes.Path
    Friend WithEvents LeftFoot1Shine As System.Windows.Shapes.Path
    Friend WithEvents LeftFoot2 As System.Windows.Shapes.Path
    Friend WithEvents LeftFoot2Shine As System.Windows.Shapes.Path
    Friend WithEvents LeftFootShdw1 As System.Windows.Shapes.Path
    Friend WithEvents LeftToeLine1 As System.Windows.Shapes.Path
    Friend WithEvents LeftToeLine2 As System.Windows.Shapes.Path
    Friend WithEvents LeftSoleLine1 As System.Windows.Shapes.Path
    Friend WithEvents LeftSoleLine2 As System.Windows.Shapes.Path
    Friend WithEvents LeftFootGroove1 As System.Windows.Shapes.Path
    Friend WithEvents LeftFootGroove2 As System.Windows.Shapes.Path
    Friend WithEvents LeftFootJoint As System.Windows.Controls.Viewbox
    Friend WithEvents LF1 As System.Windows.Shapes.Ellipse
    Friend WithEvents LF2 As System.Windows.Shapes.Ellipse
    Friend WithEvents LF3 As System.Windows.Shapes.Ellipse
    Friend WithEvents LF4 As System.Windows.Shapes.Path
    Friend WithEvents LFJoint As System.Windows.Controls.Viewbox
    ''' <summary>
    ''' Every JointPnt or JntPnt group in this class has exactly five Path members. There are ten
    ''' such groups, counting LTJointPnt1_1 with LTJointPnt2 to 5 and the suffixed ShouldJointPnt1_5
    ''' to ShouldJointPnt5_9 as groups.
    ''' </summary>
    Friend WithEvents LFJointPnt1 As System.Windows.Shapes.Path
    Friend WithEvents LFJointPnt2 As System.Windows.Shapes.Path
    Friend WithEvents LFJointPnt3 As System.Windows.Shapes.Path
    Friend WithEvents LFJointPnt4 As System.Windows.Shapes.Path
    Friend WithEvents LFJointPnt5 As System.Windows.Shapes.Path
    Friend WithEvents Trunk As System.Windows.Controls.Viewbox
    Friend WithEvents TrunkMain As System.Windows.Shapes.Path
    Friend WithEvents ChestShadow As System.Windows.Shapes.Path
    Friend WithEvents ChestShadow2 As System.Windows.Shapes.Path
    Friend WithEvents ChestShine As System.Windows.Shapes.Path
    Friend WithEvents ShoulderSocket As System.Windows.Controls.Viewbox
    ''' <summary>
    ''' SSP1, SSPRed and SSPBlack are three Path fields declared together after ShoulderSocket.
    ''' Their Red and Black suffixes do not set any colour; the Fill and Stroke on each shape decide
    ''' that.
    ''' </summary>
    Friend WithEvents SSP1 As System.Windows.Shapes.Path
    Friend WithEvents SSPRed As System.Windows.Shapes.Path
    Friend WithEvents SSPBlack As System.Windows.Shapes.Path
    Friend WithEvents CollarBoneShadow As System.Windows.Shapes.Path
    Friend WithEvents TrapeziumShine As System.Windows.Shapes.Path
    Friend WithEvents TrunkBackShine As System.Windows.Shapes.Path
    Friend WithEvents ShoulderShine As System.Windows.Shapes.Path
    ''' <summary>
    ''' TunkLine1 is spelled without the r, unlike the Trunk-prefixed fields around it, so a text
    ''' search for Trunk does not find it.
    ''' </summary>
    Friend WithEvents TunkLine1 As System.Windows.Shapes.Path
    Friend WithEvents TrunkShine2 As System.Windows.Shapes.Path
    Friend WithEvents StomachLine As System.Windows.Shapes.Path
    Friend WithEvents ShoulBladeShadow As System.Windows.Shapes.Path
    Friend WithEvents TrunkBackShadow As System.Windows.Shapes.Path
    Friend WithEvents Abdomen As System.Windows.Shapes.Path
    Friend WithEvents AbdomenShine As System.Windows.Shapes.Path
    Friend WithEvents Pelvis As System.Windows.Shapes.Path
    Friend WithEvents Pelvis2 As System.Windows.Shapes.Path
    Friend WithEvents StomPelShine As System.Windows.Shapes.Path
    ''' <summary>
    ''' StomachLines is a Viewbox, while StomachLine, declared a little earlier, is a Path. The two
    ''' names differ only by the final s, so a typo silently switches between two objects of
    ''' different types.
    ''' </summary>
    Friend WithEvents StomachLines As System.Windows.Controls.Viewbox
    Friend WithEvents StomLine1B As System.Windows.Shapes.Path
    Friend WithEvents StomLine1w As System.Windows.Shapes.Path
    Friend WithEvents StomLine2B As System.Windows.Shapes.Path
    Friend WithEvents StomLine2W As System.Windows.Shapes.Path
    Friend WithEvents StomLine3B As System.Windows.Shapes.Path
    Friend WithEvents StomLine3W As System.Windows.Shapes.Path
    Friend WithEvents StomLine4B As System.Windows.Shapes.Path
    Friend WithEvents StomLine4W As System.Windows.Shapes.Path
    Friend WithEvents StomLine5B As System.Windows.Shapes.Path
    Friend WithEvents StomLine5W As System.Windows.Shapes.Path
    Friend WithEvents StomLine6B As System.Windows.Shapes.Path
    Friend WithEvents StomLine6W As System.Windows.Shapes.Path
    Friend WithEvents BackShadow1 As System.Windows.Shapes.Path
    Friend WithEvents BackShadow2 As System.Windows.Shapes.Path
    Friend WithEvents RightLegCanvas As System.Windows.Controls.Canvas
    Friend WithEvents RightThigh As System.Windows.Controls.Viewbox
    ''' <summary>
    ''' The right thigh mixes Rht and Right prefixes. RhtthighShdw2 has a lower-case t, which the
    ''' compiler ignores. RhtThigh1Shine2 stands where the left thigh has LTJointPnt1, so the two
    ''' thigh lists are not mirror images.
    ''' </summary>
    Friend WithEvents RightThighMain As System.Windows.Shapes.Path
    Friend WithEvents RhtThighShine1 As System.Windows.Shapes.Path
    Friend WithEvents RightThigh1 As System.Windows.Shapes.Path
    Friend WithEvents RhtThigh1Shine As System.Windows.Shapes.Path
    Friend WithEvents RhtThigh1Shdw As System.Windows.Shapes.Path
    Friend WithEvents RhtthighShdw2 As System.Windows.Shapes.Path
    Friend WithEvents RhtThigh1Shine2 As System.Windows.Shapes.Path
    Friend WithEvents RightThigh3 As System.Windows.Shapes.Path
    Friend WithEvents AssShdw1 As System.Windows.Shapes.Path
    Friend WithEvents AssShdw2 As System.Windows.Shapes.Path
    ''' <summary>
    ''' ThighZest, BicepZest and ForearmZest each hold the same three-part Ridge, Blue and BlueShine
    ''' pattern. All three are on the right side of the figure, and the left side declares no Zest
    ''' group.
    ''' </summary>
    Friend WithEvents ThighZest As System.Windows.Controls.Viewbox
    Friend WithEvents ThighRidge As System.Windows.Shapes.Path
    Friend WithEvents ThighBlue As System.Windows.Shapes.Path
    Friend WithEvents ThighBlueShine As System.Windows.Shapes.Path
    Friend WithEvents RightThighJoint As System.Windows.Controls.Viewbox
    Friend WithEvents RTJointPnt1 As System.Windows.Shapes.Path
    Friend WithEvents RTJointPnt2 As System.Windows.Shapes.Path
    Friend WithEvents RTJointPnt3 As System.Windows.Shapes.Path
    Friend WithEvents RTJointPnt4 As System.Windows.Shapes.Path
    Friend WithEvents RTJointPnt5 As System.Windows.Shapes.Path
    Friend WithEvents RhtFrLegFtCnvs As System.Windows.Controls.Canvas
    Friend WithEvents RightForeLeg As System.Windows.Controls.Viewbox
    ''' <summary>
    ''' RhtFreLegMain uses Rht and Fre, while the rest of this fore leg uses Rght and Fr. A prefix
    ''' search for RghtFrLeg misses the main shape.
    ''' </summary>
    Friend WithEvents RhtFreLegMain As System.Windows.Shapes.Path
    Friend WithEvents RghtFrLeg1 As System.Windows.Shapes.Path
    Friend WithEvents RghtFrLegShdw1 As System.Windows.Shapes.Path
    Friend WithEvents RghtFrLegShdw2 As System.Windows.Shapes.Path
    Friend WithEvents RghtFrLegShine2 As System.Windows.Shapes.Path
    Friend WithEvents RghtFrLeg2 As System.Windows.Shapes.Path
    Friend WithEvents RghtFrLegShdw3 As System.Windows.Shapes.Path
    Friend WithEvents RghtFrLegShdw4 As System.Windows.Shapes.Path
    Friend WithEvents RghtFrLegShdw5 As System.Windows.Shapes.Path
    Friend WithEvents RghtFrLegShdw6 As System.Windows.Shapes.Path
    Friend WithEvents RghtFrLegShine3 As System.Windows.Shapes.Path
    Friend WithEvents RghtFrLegShine4 As System.Windows.Shapes.Path
    Friend WithEvents RghtFrLegShdw7 As System.Windows.Shapes.Path
    Friend WithEvents RightKneeJoint As System.Windows.Controls.Viewbox
    ''' <summary>
    ''' RL1 to RL4 are Ellipse shapes, like LL1 to LL4 on the left knee. The five RLJointPnt paths
    ''' under RLJoint follow the same five-point pattern as every other joint group.
    ''' </summary>
    Friend WithEvents RL1 As System.Windows.Shapes.Ellipse
    Friend WithEvents RL2 As System.Windows.Shapes.Ellipse
    Friend WithEvents RL3 As System.Windows.Shapes.Ellipse
    Friend WithEvents RL4 As System.Windows.Shapes.Ellipse
    Friend WithEvents RLJoint As System.Windows.Controls.Viewbox
    Friend WithEvents RLJointPnt1 As System.Windows.Shapes.Path
    Friend WithEvents RLJointPnt2 As System.Windows.Shapes.Path
    Friend WithEvents RLJointPnt3 As System.Windows.Shapes.Path
    Friend WithEvents RLJointPnt4 As System.Windows.Shapes.Path
    Friend WithEvents RLJointPnt5 As System.Windows.Shapes.Path
    Friend WithEvents RightFoot1 As System.Windows.Shapes.Path
    Friend WithEvents RightFoot1Shine As System.Windows.Shapes.Path
    Friend WithEvents RightFoot2 As System.Windows.Shapes.Path
    Friend WithEvents RightFoot2Shine As System.Windows.Shapes.Path
    Friend WithEvents RightFootShdw1 As System.Windows.Shapes.Path
    Friend WithEvents RightToeLine1 As System.Windows.Shapes.Path
    Friend WithEvents RightToeLine2 As System.Windows.Shapes.Path
    Friend WithEvents RightSoleLine1 As System.Windows.Shapes.Path
    Friend WithEvents RightSoleLine2 As System.Windows.Shapes.Path
    Friend WithEvents RightFootJoint As System.Windows.Controls.Viewbox
    Friend WithEvents RF1 As System.Windows.Shapes.Ellipse
    Friend WithEvents RF2 As System.Windows.Shapes.Ellipse
    Friend WithEvents RF3 As System.Windows.Shapes.Ellipse
    Friend WithEvents RF4 As System.Windows.Shapes.Path
    Friend WithEvents RFJoint As System.Windows.Controls.Viewbox
    Friend WithEvents RFJointPnt1 As System.Windows.Shapes.Path
    Friend WithEvents RFJointPnt2 As System.Windows.Shapes.Path
    Friend WithEvents RFJointPnt3 As System.Windows.Shapes.Path
    Friend WithEvents RFJointPnt4 As System.Windows.Shapes.Path
    Friend WithEvents RFJointPnt5 As System.Windows.Shapes.Path
    Friend WithEvents FootThing1 As System.Windows.Shapes.Path
    Friend WithEvents FootThing2 As System.Windows.Shapes.Path
    Friend WithEvents RightBicep As System.Windows.Controls.Viewbox
    ''' <summary>
    ''' The right bicep's main shape is BiceMain, without the p, while its other parts use Bicep
    ''' with no side prefix. The left bicep uses the LeftBicep prefix and the Shdw abbreviation.
    ''' </summary>
    Friend WithEvents BiceMain As System.Windows.Shapes.Path
    Friend WithEvents Bicep2 As System.Windows.Shapes.Path
    Friend WithEvents BicepShadow1 As System.Windows.Shapes.Path
    Friend WithEvents BicepShine1 As System.Windows.Shapes.Path
    Friend WithEvents BicepShadow2 As System.Windows.Shapes.Path
    Friend WithEvents BicepShine2 As System.Windows.Shapes.Path
    Friend WithEvents BicepShine3 As System.Windows.Shapes.Path
    Friend WithEvents BicepShine4 As System.Windows.Shapes.Path
    Friend WithEvents BicepShadow3 As System.Windows.Shapes.Path
    Friend WithEvents BicepShadow4 As System.Windows.Shapes.Path
    Friend WithEvents BicepZest As System.Windows.Controls.Viewbox
    Friend WithEvents BicepRidge As System.Windows.Shapes.Path
    Friend WithEvents BicepBlue As System.Windows.Shapes.Path
    Friend WithEvents BicepBlueShine As System.Windows.Shapes.Path
    Friend WithEvents Shoulder As System.Windows.Controls.Viewbox
    ''' <summary>
    ''' The right shoulder mixes Shoulder, Should and Shld spellings: ShoulderMain, ShouldBlack,
    ''' ShouldShine, ShouldJoint and ShldGroove. Each spelling has to be matched exactly where names
    ''' are compared as strings.
    ''' </summary>
    Friend WithEvents ShoulderMain As System.Windows.Shapes.Path
    Friend WithEvents ShoulderShadow As System.Windows.Shapes.Path
    Friend WithEvents ShoulderMainShine As System.Windows.Shapes.Path
    Friend WithEvents ShouldBlack As System.Windows.Shapes.Path
    Friend WithEvents Shoulder1 As System.Windows.Shapes.Path
    Friend WithEvents Shoulder1Shine As System.Windows.Shapes.Path
    Friend WithEvents Shoulder1Shadow As System.Windows.Shapes.Path
    Friend WithEvents ShouldShine As System.Windows.Shapes.Path
    Friend WithEvents ShouldJoint As System.Windows.Controls.Viewbox
    Friend WithEvents ShouldJointPnt1 As System.Windows.Shapes.Path
    Friend WithEvents ShouldJointPnt2 As System.Windows.Shapes.Path
    Friend WithEvents ShouldJointPnt3 As System.Windows.Shapes.Path
    Friend WithEvents ShouldJointPnt4 As System.Windows.Shapes.Path
    Friend WithEvents ShouldJointPnt5 As System.Windows.Shapes.Path
    Friend WithEvents ShldGroove As System.Windows.Shapes.Path
    Friend WithEvents ShldGrooveShdw As System.Windows.Shapes.Path
    Friend WithEvents RightFArmHand As System.Windows.Controls.Viewbox
    ''' <summary>
    ''' RightFArmHand and RightForearm mirror LeftFArmHand and LeftForearm as Viewbox fields. The
    ''' shapes under them drop the Right prefix, as in ForeArmMain, ForearmShadow1 and Forearm1.
    ''' </summary>
    Friend WithEvents RightForearm As System.Windows.Controls.Viewbox
    Friend WithEvents ForeArmMain As System.Windows.Shapes.Path
    Friend WithEvents ForearmShadow1 As System.Windows.Shapes.Path
    Friend WithEvents ForearmShadow2 As System.Windows.Shapes.Path
    Friend WithEvents ForearmShine1 As System.Windows.Shapes.Path
    Friend WithEvents ForearmShine2 As System.Windows.Shapes.Path
    Friend WithEvents ForearmShine3 As System.Windows.Shapes.Path
    Friend WithEvents ForearmShine4 As System.Windows.Shapes.Path
    Friend WithEvents ForearmShine5 As System.Windows.Shapes.Path
    Friend WithEvents ForearmShine6 As System.Windows.Shapes.Path
    ''' <summary>
    ''' The right forearm's numbered paths are declared 2, 3, 4, 6, 7 and then 1, using the numbers
    ''' 1, 2, 3, 4, 6 and 7. Loops over them cannot assume a contiguous range.
    ''' </summary>
    Friend WithEvents Forearm2 As System.Windows.Shapes.Path
    Friend WithEvents Forearm3 As System.Windows.Shapes.Path
    Friend WithEvents Forearm4 As System.Windows.Shapes.Path
    Friend WithEvents Forearm6 As System.Windows.Shapes.Path
    Friend WithEvents Forearm7 As System.Windows.Shapes.Path
    Friend WithEvents Forearm1 As System.Windows.Shapes.Path
    Friend WithEvents ForearmShadow3 As System.Windows.Shapes.Path
    Friend WithEvents ForearmShadow4 As System.Windows.Shapes.Path
    Friend WithEvents ForearmShadow5 As System.Windows.Shapes.Path
    Friend WithEvents ForearmShadow6 As System.Windows.Shapes.Path
    Friend WithEvents ForearmZest As System.Windows.Controls.Viewbox
    ''' <summary>
    ''' The _2, _3 and _4 suffixes separate these from BicepRidge, BicepBlue and BicepBlueShine
    ''' under BicepZest. Renaming either group to match the other would cause a duplicate-member
    ''' error.
    ''' </summary>
    Friend WithEvents BicepRidge_2 As System.Windows.Shapes.Path
    Friend WithEvents BicepBlue_3 As System.Windows.Shapes.Path
    Friend WithEvents BicepBlueShine_4 As System.Windows.Shapes.Path
    Friend WithEvents RightElbow As System.Windows.Controls.Viewbox
    ''' <summary>
    ''' Elbow1 to Elbow4 and ElbowJoint carry no Right prefix, unlike LeftElbow1 to LeftElbow4 and
    ''' LeftElbowJoint on the other side.
    ''' </summary>
    Friend WithEvents Elbow1 As System.Windows.Shapes.Ellipse
    Friend WithEvents Elbow2 As System.Windows.Shapes.Ellipse
    Friend WithEvents Elbow3 As System.Windows.Shapes.Ellipse
    Friend WithEvents Elbow4 As System.Windows.Shapes.Ellipse
    Friend WithEvents ElbowJoint As System.Windows.Controls.Viewbox
    ''' <summary>
    ''' The _5 to _9 suffixes keep these names distinct from ShouldJointPnt1 to ShouldJointPnt5
    ''' above. A field name can occur only once in a class, so dropping the suffix would stop the
    ''' class from compiling.
    ''' </summary>
    Friend WithEvents ShouldJointPnt1_5 As System.Windows.Shapes.Path
    Friend WithEvents ShouldJointPnt2_6 As System.Windows.Shapes.Path
    Friend WithEvents ShouldJointPnt3_7 As System.Windows.Shapes.Path
    Friend WithEvents ShouldJointPnt4_8 As System.Windows.Shapes.Path
    Friend WithEvents ShouldJointPnt5_9 As System.Windows.Shapes.Path
    Friend WithEvents WristBand As System.Windows.Shapes.Path
    Friend WithEvents WristShine1 As System.Windows.Shapes.Path
    Friend WithEvents RightHand As System.Windows.Controls.Viewbox
    ''' <summary>
    ''' The right hand adds RightBackHand, RghtBckHndShine, four RightKnuckleShdw paths and a Shine
    ''' per finger, none of which have left-hand counterparts. The finger, joint and thumb fields do
    ''' follow the same declaration order as the left hand.
    ''' </summary>
    Friend WithEvents RightFinger4 As System.Windows.Shapes.Path
    Friend WithEvents RightFinger4Joint As System.Windows.Shapes.Path
    Friend WithEvents RightFinger3 As System.Windows.Shapes.Path
    Friend WithEvents RightFinger3Joint As System.Windows.Shapes.Path
    Friend WithEvents RightFinger2 As System.Windows.Shapes.Path
    Friend WithEvents RightFinger2Joint As System.Windows.Shapes.Path
    Friend WithEvents RightThumb2 As System.Windows.Shapes.Path
    Friend WithEvents RightFinger1 As System.Windows.Shapes.Path
    Friend WithEvents RightFinger1Joint As System.Windows.Shapes.Path
    Friend WithEvents RightThumbJoint1 As System.Windows.Shapes.Path
    Friend WithEvents RightThumb1 As System.Windows.Shapes.Path
    Friend WithEvents RightThumbJoint2 As System.Windows.Shapes.Path
    Friend WithEvents RightBackHand As System.Windows.Shapes.Path
    Friend WithEvents RghtBckHndShine As System.Windows.Shapes.Path
    Friend WithEvents RightKnuckleShdw1 As System.Windows.Shapes.Path
    Friend WithEvents RightKnuckleShdw2 As System.Windows.Shapes.Path
    Friend WithEvents RightKnuckleShdw3 As System.Windows.Shapes.Path
    Friend WithEvents RightKnuckleShdw4 As System.Windows.Shapes.Path
    Friend WithEvents RightThumbShine2 As System.Windows.Shapes.Path
    Friend WithEvents RightFinger4Shine As System.Windows.Shapes.Path
    Friend WithEvents RightFinger3Shine As System.Windows.Shapes.Path
    Friend WithEvents RightFinger2Shine As System.Windows.Shapes.Path
    Friend WithEvents RightFinger1Shine As System.Windows.Shapes.Path
    Friend WithEvents RightThumbShine1 As System.Windows.Shapes.Path
    Friend WithEvents RghtFngr4JntShdw As System.Windows.Shapes.Path
    Friend WithEvents RghtFngr3JntShdw As System.Windows.Shapes.Path
    Friend WithEvents RghtFngr2JntShdw As System.Windows.Shapes.Path
    Friend WithEvents RghtFngr1JntShdw As System.Windows.Shapes.Path
    Friend WithEvents RightThumbShdw1 As System.Windows.Shapes.Path
    Friend WithEvents RightThumbShdw2 As System.Windows.Shapes.Path
    Friend WithEvents Treadmill As System.Windows.Controls.Viewbox
    ''' <summary>
    ''' Of the six TM_Circle fields, TM_Circle1, 3, 4 and 5 are Ellipse shapes, while TM_Circle2 and
    ''' TM_Circle6 are Path shapes despite their names. Code that expects every TM_Circle to be an
    ''' Ellipse fails on those two.
    ''' </summary>
    Friend WithEvents TM_Surface1 As System.Windows.Shapes.Path
    Friend WithEvents TM_Surface2 As System.Windows.Shapes.Path
    Friend WithEvents TM_Circle1 As System.Windows.Shapes.Ellipse
    Friend WithEvents TM_Circle2 As System.Windows.Shapes.Path
    Friend WithEvents T1 As System.Windows.Shapes.Rectangle
    Friend WithEvents T2 As System.Windows.Shapes.Rectangle
    Friend WithEvents TM_Circle3 As System.Windows.Shapes.Ellipse
    Friend WithEvents TM_Circle4 As System.Windows.Shapes.Ellipse
    Friend WithEvents TM_Circle5 As System.Windows.Shapes.Ellipse
    ''' <summary>
    ''' TM_Part1 has its own shadow, TM_Part1Shdw, while TM_Part2, TM_Part3, TM_Line1 and TM_Line2
    ''' have none. These are all Path shapes whose outlines come only from their Data.
    ''' </summary>
    Friend WithEvents TM_Part1 As System.Windows.Shapes.Path
    Friend WithEvents TM_Part1Shdw As System.Windows.Shapes.Path
    Friend WithEvents TM_Part2 As System.Windows.Shapes.Path
    Friend WithEvents TM_Part3 As System.Windows.Shapes.Path
    Friend WithEvents TM_Line1 As System.Windows.Shapes.Path
    Friend WithEvents TM_Line2 As System.Windows.Shapes.Path
    Friend WithEvents TM_Circle6 As System.Windows.Shapes.Path
    Friend WithEvents Taldelio_Labs As System.Windows.Controls.Viewbox
    ''' <summary>
    ''' The letter paths here are declared out of alphabetical order. Two letters appear twice with
    ''' 1 and 2 suffixes, and in both cases the 2 copy is declared before the 1 copy.
    ''' </summary>
    Friend WithEvents MeshL_M As System.Windows.Shapes.Path
    Friend WithEvents MeshL_E As System.Windows.Shapes.Path
    Friend WithEvents MeshL_S2 As System.Windows.Shapes.Path
    Friend WithEvents MeshL_H As System.Windows.Shapes.Path
    Friend WithEvents MeshL_A2 As System.Windows.Shapes.Path
    Friend WithEvents MeshL_C As System.Windows.Shapes.Path
    Friend WithEvents MeshL_K As System.Windows.Shapes.Path
    Friend WithEvents MeshL_L As System.Windows.Shapes.Path
    Friend WithEvents MeshL_A1 As System.Windows.Shapes.Path
    Friend WithEvents MeshL_B As System.Windows.Shapes.Path
    Friend WithEvents MeshL_S1 As System.Windows.Shapes.Path
    Friend WithEvents WPF As System.Windows.Controls.Viewbox
    ''' <summary>
    ''' WPF_W, WPF_P and WPF_F are three Path fields whose shapes come from their Data. Changing the
    ''' letters means changing that geometry, since a Path holds no text.
    ''' </summary>
    Friend WithEvents WPF_W As System.Windows.Shapes.Path
    Friend WithEvents WPF_P As System.Windows.Shapes.Path
    Friend WithEvents WPF_F As System.Windows.Shapes.Path
    ''' <summary>
    ''' MLabsLogo2 and MLabsLogo hold parallel parts, but their suffixes do not line up. This group
    ''' uses ML_LogoBckgrnd1, ML_LogoWhite1 and ML_LogoBlck2, while the other uses ML_LogoBckgrnd,
    ''' ML_LogoWhite and ML_LogoBlck1. One name cannot be made from the other by adding a fixed
    ''' suffix.
    ''' </summary>
    Friend WithEvents MLabsLogo2 As System.Windows.Controls.Viewbox
    Friend WithEvents ML_LogoBckgrnd1 As System.Windows.Shapes.Path
    Friend WithEvents ML_LogoWhite1 As System.Windows.Shapes.Path
    Friend WithEvents ML_LogoBlck2 As System.Windows.Shapes.Path
    ''' <summary>
    ''' ML1 with ML_M1 and ML_L1 pairs with ML and its ML_M and ML_L declared later. Here the 1
    ''' suffix is used consistently, unlike in the logo groups.
    ''' </summary>
    Friend WithEvents ML1 As System.Windows.Controls.Viewbox
    Friend WithEvents ML_M1 As System.Windows.Shapes.Path
    Friend WithEvents ML_L1 As System.Windows.Shapes.Path
    Friend WithEvents Lab_TV As System.Windows.Controls.Viewbox
    ''' <summary>
    ''' This field is named after the Image control type. In this class's code, Image in an
    ''' expression means this field, so the type needs its full namespace.
    ''' </summary>
    Friend WithEvents Image As System.Windows.Controls.Image
    ''' <summary>
    ''' Every TV_ part is a Path. TV_Shine is declared after the CP_TV_Logo group rather than with
    ''' the other TV_ fields, so the declaration list does not keep the television parts together.
    ''' </summary>
    Friend WithEvents TV_Bgrnd As System.Windows.Shapes.Path
    Friend WithEvents TV_FrontEdge As System.Windows.Shapes.Path
    Friend WithEvents TV_FrontEdgeShine1 As System.Windows.Shapes.Path
    Friend WithEvents TV_FrontEdgeShine2 As System.Windows.Shapes.Path
    Friend WithEvents TV_InnerEdge As System.Windows.Shapes.Path
    Friend WithEvents TV_Screen As System.Windows.Shapes.Path
    Friend WithEvents MLabsLogo As System.Windows.Controls.Viewbox
    Friend WithEvents ML_LogoBckgrnd As System.Windows.Shapes.Path
    Friend WithEvents ML_LogoWhite As System.Windows.Shapes.Path
    Friend WithEvents ML_LogoBlck1 As System.Windows.Shapes.Path
    Friend WithEvents ML As System.Windows.Controls.Viewbox
    Friend WithEvents ML_M As System.Windows.Shapes.Path
    Friend WithEvents ML_L As System.Windows.Shapes.Path
    Friend WithEvents CP_TV_Logo As System.Windows.Controls.Viewbox
    ''' <summary>
    ''' CP_C and CP_P are the two Path fields declared under CP_TV_Logo. As with the other lettered
    ''' groups, their outlines live entirely in each path's Data.
    ''' </summary>
    Friend WithEvents CP_C As System.Windows.Shapes.Path
    Friend WithEvents CP_P As System.Windows.Shapes.Path
    Friend WithEvents TV_Shine As System.Windows.Shapes.Path
    ''' <summary>
    ''' Intsructions has its letters transposed, unlike Instr1, Instr2 and InstrBullet2. Visual
    ''' Basic ignores only case, not spelling, so Instructions written anywhere in this class would
    ''' not compile.
    ''' </summary>
    Friend WithEvents Intsructions As System.Windows.Controls.Viewbox
    Friend WithEvents Instr1 As System.Windows.Controls.Viewbox
    ''' <summary>
    ''' System.IO and System.Windows.Shapes are both imported, and each has a type named Path. An
    ''' unqualified Path as a type is therefore ambiguous, which is why every shape field spells out
    ''' System.Windows.Shapes.Path. Inside this class, an unqualified Path in an expression also
    ''' names this field rather than either type, so System.IO.Path must be written in full here.
    ''' </summary>
    Friend WithEvents Path As System.Windows.Shapes.Path
    ''' <summary>
    ''' Numbering starts at _0 because the unsuffixed Path is already taken by the field above.
    ''' Rectangle_34, Rectangle_45, Rectangle_61 and Rectangle_69 share the same counter, so the
    ''' Path numbers skip those values.
    ''' </summary>
    Friend WithEvents Path_0 As System.Windows.Shapes.Path
    ''' <summary>
    ''' Path_0 through Path_79 leave gaps. The numbers no Path_ field uses are 5, 15, 25, 29, 34,
    ''' 35, 37, 45, 46, 56, 61, 62, 69 and 70. Any loop over these names has to skip those values.
    ''' </summary>
    Friend WithEvents Path_1 As System.Windows.Shapes.Path
    Friend WithEvents Path_2 As System.Windows.Shapes.Path
    Friend WithEvents Path_3 As System.Windows.Shapes.Path
    Friend WithEvents Path_4 As System.Windows.Shapes.Path
    Friend WithEvents Path_6 As System.Windows.Shapes.Path
    Friend WithEvents Path_7 As System.Windows.Shapes.Path
    Friend WithEvents Path_8 As System.Windows.Shapes.Path
    Friend WithEvents Path_9 As System.Windows.Shapes.Path
    Friend WithEvents Path_10 As System.Windows.Shapes.Path
    Friend WithEvents Path_11 As System.Windows.Shapes.Path
    Friend WithEvents Path_12 As System.Windows.Shapes.Path
    Friend WithEvents Path_13 As System.Windows.Shapes.Path
    Friend WithEvents Path_14 As System.Windows.Shapes.Path
    Friend WithEvents Path_16 As System.Windows.Shapes.Path
    Friend WithEvents Path_17 As System.Windows.Shapes.Path
    Friend WithEvents Path_18 As System.Windows.Shapes.Path
    Friend WithEvents Path_19 As System.Windows.Shapes.Path
    Friend WithEvents Path_20 As System.Windows.Shapes.Path
    Friend WithEvents Path_21 As System.Windows.Shapes.Path
    Friend WithEvents Path_22 As System.Windows.Shapes.Path
    Friend WithEvents Path_23 As System.Windows.Shapes.Path
    Friend WithEvents Path_24 As System.Windows.Shapes.Path
    Friend WithEvents Path_26 As System.Windows.Shapes.Path
    Friend WithEvents Path_27 As System.Windows.Shapes.Path
    Friend WithEvents Path_28 As System.Windows.Shapes.Path
    ''' <summary>
    ''' This field has the same name as the Rectangle shape type. Inside this class, an unqualified
    ''' Rectangle in an expression refers to this field, so the type must be written with its
    ''' namespace, as the declarations do.
    ''' </summary>
    Friend WithEvents Rectangle As System.Windows.Shapes.Rectangle
    ''' <summary>
    ''' Path_30 to Path_33 follow the unsuffixed Rectangle field and continue the Path numbering
    ''' from Path_28, passing over 29.
    ''' </summary>
    Friend WithEvents Path_30 As System.Windows.Shapes.Path
    Friend WithEvents Path_31 As System.Windows.Shapes.Path
    Friend WithEvents Path_32 As System.Windows.Shapes.Path
    Friend WithEvents Path_33 As System.Windows.Shapes.Path
    ''' <summary>
    ''' This takes its number from the same counter as the Path_ fields. That is why Path_34 does
    ''' not exist.
    ''' </summary>
    Friend WithEvents Rectangle_34 As System.Windows.Shapes.Rectangle
    ''' <summary>
    ''' Path_36 stands alone between Rectangle_34 and Instr2. It is the only Path_ field declared in
    ''' that stretch.
    ''' </summary>
    Friend WithEvents Path_36 As System.Windows.Shapes.Path
    ''' <summary>
    ''' Instr1 and Instr2 each group a run of the numbered Path_ fields. The numbering runs on
    ''' across both groups instead of restarting.
    ''' </summary>
    Friend WithEvents Instr2 As System.Windows.Controls.Viewbox
    ''' <summary>
    ''' Path_38 to Path_44 follow Instr2 and run without gaps. Rectangle_45 comes next and breaks
    ''' the run.
    ''' </summary>
    Friend WithEvents Path_38 As System.Windows.Shapes.Path
    Friend WithEvents Path_39 As System.Windows.Shapes.Path
    Friend WithEvents Path_40 As System.Windows.Shapes.Path
    Friend WithEvents Path_41 As System.Windows.Shapes.Path
    Friend WithEvents Path_42 As System.Windows.Shapes.Path
    Friend WithEvents Path_43 As System.Windows.Shapes.Path
    Friend WithEvents Path_44 As System.Windows.Shapes.Path
    Friend WithEvents Rectangle_45 As System.Windows.Shapes.Rectangle
    ''' <summary>
    ''' Path_47 to Path_55 run without gaps. The count then passes over 56 and resumes at Path_57.
    ''' </summary>
    Friend WithEvents Path_47 As System.Windows.Shapes.Path
    Friend WithEvents Path_48 As System.Windows.Shapes.Path
    Friend WithEvents Path_49 As System.Windows.Shapes.Path
    Friend WithEvents Path_50 As System.Windows.Shapes.Path
    Friend WithEvents Path_51 As System.Windows.Shapes.Path
    Friend WithEvents Path_52 As System.Windows.Shapes.Path
    Friend WithEvents Path_53 As System.Windows.Shapes.Path
    Friend WithEvents Path_54 As System.Windows.Shapes.Path
    Friend WithEvents Path_55 As System.Windows.Shapes.Path
    Friend WithEvents Path_57 As System.Windows.Shapes.Path
    Friend WithEvents Path_58 As System.Windows.Shapes.Path
    Friend WithEvents Path_59 As System.Windows.Shapes.Path
    Friend WithEvents Path_60 As System.Windows.Shapes.Path
    Friend WithEvents Rectangle_61 As System.Windows.Shapes.Rectangle
    ''' <summary>
    ''' Path_63 to Path_68 lie between Rectangle_61 and Rectangle_69. Neither Rectangle_61's number
    ''' nor 62 is used by a Path field.
    ''' </summary>
    Friend WithEvents Path_63 As System.Windows.Shapes.Path
    Friend WithEvents Path_64 As System.Windows.Shapes.Path
    Friend WithEvents Path_65 As System.Windows.Shapes.Path
    Friend WithEvents Path_66 As System.Windows.Shapes.Path
    Friend WithEvents Path_67 As System.Windows.Shapes.Path
    Friend WithEvents Path_68 As System.Windows.Shapes.Path
    Friend WithEvents Rectangle_69 As System.Windows.Shapes.Rectangle
    ''' <summary>
    ''' Path_71 to Path_79 are the last numbered paths and run without gaps. The count passes over
    ''' 69, taken by Rectangle_69, and 70.
    ''' </summary>
    Friend WithEvents Path_71 As System.Windows.Shapes.Path
    Friend WithEvents Path_72 As System.Windows.Shapes.Path
    Friend WithEvents Path_73 As System.Windows.Shapes.Path
    Friend WithEvents Path_74 As System.Windows.Shapes.Path
    Friend WithEvents Path_75 As System.Windows.Shapes.Path
    Friend WithEvents Path_76 As System.Windows.Shapes.Path
    Friend WithEvents Path_77 As System.Windows.Shapes.Path
    Friend WithEvents Path_78 As System.Windows.Shapes.Path
    Friend WithEvents Path_79 As System.Windows.Shapes.Path
    ''' <summary>
    ''' InstrBullet2 is the only InstrBullet field, so its 2 does not count fields of that name.
    ''' Code that loops from InstrBullet1 would find no field for 1.
    ''' </summary>
    Friend WithEvents InstrBullet2 As System.Windows.Shapes.Path

End Class
