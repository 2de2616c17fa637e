' Declares the controls and the state fields for a sliding and rotating picture puzzle form laid
' out as a 6-by-9 grid of 54 cells, along with its constructor and disposal. The designer-managed
' region holds one picture box per cell, named pc1 to pc54, plus panels, buttons, labels, timers
' and image lists. Shared fields expose the grid size, cell dimension and per-cell position and
' piece arrays to every instance. Private fields track play state, timing, undo and redo history,
' colours and layout spacings. Several fields are initialized from other forms' values when the
' form is constructed.
Option Strict Off
Option Explicit On

Imports System
Imports System.Drawing
Imports Microsoft.VisualBasic
Imports Microsoft.Win32

Partial Public Class frmGBSqr54
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' InitializeComponent must run before any control field is touched, because it is what creates
    ''' and assigns the WithEvents controls.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on an explicit dispose, not when called from a
        ' finalizer, and only if the designer created the container.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base call always runs so the form's own window handle and child controls are
        ' released even when there is no component container.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each control is declared WithEvents so that handlers with Handles clauses attach
    ''' automatically whenever the designer assigns the field.
    ''' </summary>
    Friend WithEvents pnlBorder As System.Windows.Forms.Panel
    Friend WithEvents pnlImage As System.Windows.Forms.Panel
    ''' <summary>
    ''' There are 54 cell picture boxes, pc1 through pc54, one for each of the nCells cells; the
    ''' declaration order here is not their grid order.
    ''' </summary>
    Friend WithEvents pc1 As System.Windows.Forms.PictureBox
    Friend WithEvents pc3 As System.Windows.Forms.PictureBox
    Friend WithEvents pc2 As System.Windows.Forms.PictureBox
    Friend WithEvents pc9 As System.Windows.Forms.PictureBox
    Friend WithEvents pc8 As System.Windows.Forms.PictureBox
    Friend WithEvents pc7 As System.Windows.Forms.PictureBox
    Friend WithEvents pc6 As System.Windows.Forms.PictureBox
    Friend WithEvents pc4 As System.Windows.Forms.PictureBox
    Friend WithEvents pc5 As System.Windows.Forms.PictureBox
    Friend WithEvents pc13 As System.Windows.Forms.PictureBox
    Friend WithEvents pc14 As System.Windows.Forms.PictureBox
    Friend WithEvents pc11 As System.Windows.Forms.PictureBox
    Friend WithEvents pc12 As System.Windows.Forms.PictureBox
    Friend WithEvents pc10 As System.Windows.Forms.PictureBox
    Friend WithEvents pc54 As System.Windows.Forms.PictureBox
    Friend WithEvents pc53 As System.Windows.Forms.PictureBox
    Friend WithEvents pc52 As System.Windows.Forms.PictureBox
    Friend WithEvents pc51 As System.Windows.Forms.PictureBox
    Friend WithEvents pc49 As System.Windows.Forms.PictureBox
    Friend WithEvents pc50 As System.Windows.Forms.PictureBox
    Friend WithEvents pc47 As System.Windows.Forms.PictureBox
    Friend WithEvents pc48 As System.Windows.Forms.PictureBox
    Friend WithEvents pc46 As System.Windows.Forms.PictureBox
    Friend WithEvents pc45 As System.Windows.Forms.PictureBox
    Friend WithEvents pc44 As System.Windows.Forms.PictureBox
    Friend WithEvents pc43 As System.Windows.Forms.PictureBox
    Friend WithEvents pc42 As System.Windows.Forms.PictureBox
    Friend WithEvents pc40 As System.Windows.Forms.PictureBox
    Friend WithEvents pc41 As System.Windows.Forms.PictureBox
    Friend WithEvents pc38 As System.Windows.Forms.PictureBox
    Friend WithEvents pc39 As System.Windows.Forms.PictureBox
    Friend WithEvents pc37 As System.Windows.Forms.PictureBox
    Friend WithEvents pc36 As System.Windows.Forms.PictureBox
    Friend WithEvents pc35 As System.Windows.Forms.PictureBox
    Friend WithEvents pc34 As System.Windows.Forms.PictureBox
    Friend WithEvents pc33 As System.Windows.Forms.PictureBox
    Friend WithEvents pc31 As System.Windows.Forms.PictureBox
    Friend WithEvents pc32 As System.Windows.Forms.PictureBox
    Friend WithEvents pc29 As System.Windows.Forms.PictureBox
    Friend WithEvents pc30 As System.Windows.Forms.PictureBox
    Friend WithEvents pc28 As System.Windows.Forms.PictureBox
    Friend WithEvents pc27 As System.Windows.Forms.PictureBox
    Friend WithEvents pc26 As System.Windows.Forms.PictureBox
    Friend WithEvents pc25 As System.Windows.Forms.PictureBox
    Friend WithEvents pc24 As System.Windows.Forms.PictureBox
    Friend WithEvents pc22 As System.Windows.Forms.PictureBox
    Friend WithEvents pc23 As System.Windows.Forms.PictureBox
    Friend WithEvents pc20 As System.Windows.Forms.PictureBox
    Friend WithEvents pc21 As System.Windows.Forms.PictureBox
    Friend WithEvents pc19 As System.Windows.Forms.PictureBox
    Friend WithEvents pc18 As System.Windows.Forms.PictureBox
    Friend WithEvents pc17 As System.Windows.Forms.PictureBox
    Friend WithEvents pc16 As System.Windows.Forms.PictureBox
    Friend WithEvents pc15 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' These are four extra picture boxes whose name suffixes match the four compass directions.
    ''' </summary>
    Friend WithEvents pcMN As System.Windows.Forms.PictureBox
    Friend WithEvents pcMS As System.Windows.Forms.PictureBox
    Friend WithEvents pcMW As System.Windows.Forms.PictureBox
    Friend WithEvents pcME As System.Windows.Forms.PictureBox
    Friend WithEvents btnPause As System.Windows.Forms.Button
    Friend WithEvents btnRedo As System.Windows.Forms.Button
    Friend WithEvents btnSolve As System.Windows.Forms.Button
    Friend WithEvents btnUndo As System.Windows.Forms.Button
    Friend WithEvents pnlButtons As System.Windows.Forms.Panel
    Friend WithEvents lblShape As System.Windows.Forms.Label
    Friend WithEvents lblMoves As System.Windows.Forms.Label
    Friend WithEvents lblCompletion As System.Windows.Forms.Label
    Friend WithEvents lblTimeSpan As System.Windows.Forms.Label
    Friend WithEvents lblImageName As System.Windows.Forms.Label
    ''' <summary>
    ''' The two timers are separate, so the two ticking jobs can be started and stopped on their
    ''' own.
    ''' </summary>
    Friend WithEvents TimerSq As System.Windows.Forms.Timer
    Friend WithEvents TimerSolve As System.Windows.Forms.Timer
    Friend WithEvents btnOptions As System.Windows.Forms.Button
    Friend WithEvents pcPreview As System.Windows.Forms.PictureBox
    Friend WithEvents btnShuffle As System.Windows.Forms.Button
    Friend WithEvents lblRemarks As System.Windows.Forms.Label
    Friend WithEvents pnlGBSqr As System.Windows.Forms.Panel
    Friend WithEvents btnNewGame As System.Windows.Forms.Button
    Friend WithEvents btnHelp As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents pnlDisplay As System.Windows.Forms.Panel
    Friend WithEvents picImage As System.Windows.Forms.PictureBox
    Friend WithEvents lblFooter As System.Windows.Forms.Label
    Friend WithEvents lblHeader As System.Windows.Forms.Label
    Friend WithEvents pnlFooter As System.Windows.Forms.Panel
    Friend WithEvents pnlHeader As System.Windows.Forms.Panel
    Friend WithEvents btnLoad As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents pnlProgressBar As System.Windows.Forms.Panel
    Friend WithEvents lblPBar As System.Windows.Forms.Label
    Friend WithEvents pnlPBar As System.Windows.Forms.Panel
    Friend WithEvents picPBar As System.Windows.Forms.PictureBox
    Friend WithEvents picPBarBack As System.Windows.Forms.PictureBox
    Friend WithEvents lblPBarValue As System.Windows.Forms.Label
    Friend WithEvents pnlCtrlBox As System.Windows.Forms.Panel
    Friend WithEvents ImageListBtnCB As System.Windows.Forms.ImageList
    Friend WithEvents picLogo As System.Windows.Forms.PictureBox
    Friend WithEvents ImageListTitle As System.Windows.Forms.ImageList
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents btnBestTime As System.Windows.Forms.Button
    Friend WithEvents lblWindowMode As System.Windows.Forms.Label
    Friend WithEvents PnlPicImage As System.Windows.Forms.Panel
#End Region
        
    ' Product's Distinctive Information
    ' Modify whenever new build is released
    Private strCompanyName As String = "Syralia Corporation"
    Private strProductName As String = "Syreza Puzzle"
    ''' <summary>
    ''' Copied once at construction; a later reassignment of Start.Syreza.strProductVersion is not
    ''' seen by this form.
    ''' </summary>
    Private strProductVersion As String = Start.Syreza.strProductVersion
    ''' <summary>
    ''' These four version-part strings start as Nothing and are given no value here.
    ''' </summary>
    Private strProductMajorPart, strProductMinorPart, strProductBuildPart, strProductPrivatePart As String

    ''' <summary>
    ''' vbCrLf splits the spaced-out title across two lines.
    ''' </summary>
    Private Const strTitle As String = "J U Z Z E L" & vbCrLf & "P U Z Z L E"
    Private Const strDescription As String = "The Mind Juggler"
    Private Const strCopyright As String = "Copyright © 2017"
    Private Const strAuthorName As String = "Daniel R. Sample"
    Private Const strTrademark As String = ""
    Private Const strRemarks As String = "F R E E W A R E   R E L E A S E"
    Private Const strInternetAddress As String = "http://www.mindpuzzle.example"

    ''' <summary>
    ''' This holds the full path of the image now in play.
    ''' </summary>
    Private strImagePathFilename As String  ' current SyrezaImage

    ''' <summary>
    ''' The standard width and height are kept apart from the maximum ones in nMaxW and nMaxH.
    ''' </summary>
    Private nStdW, nStdH As Integer             ' Standard Dimensions
    Private nMaxW, nMaxH As Integer

    ' MDIViewGBSqr54 variables 

    Public Shared GBWidth, GBHeight As Integer
    ''' <summary>
    ''' These are the four difficulty labels; the numbers in their names, 4, 9, 16 and 25, are the
    ''' squares of 2 through 5.
    ''' </summary>
    Public Const Sq54Pc4 As String = "Simple Square"
    Public Const Sq54Pc9 As String = "Standard Square"
    Public Const Sq54Pc16 As String = "Extreme Square"
    Public Const Sq54Pc25 As String = "Genius Square"
    Public Const nShort As Integer = 6
    Public Const nLong As Integer = 9
    ''' <summary>
    ''' The grid has 6 times 9, which is 54, cells, the same as the count of the pc picture boxes.
    ''' </summary>
    Public Const nCells As Integer = nShort * nLong
    ''' <summary>
    ''' Because these are Shared, all instances of the form read and write the same values.
    ''' </summary>
    Public Shared nRows, nCols As Integer
    ''' <summary>
    ''' In VB the array bound is the top index, so pos and pc each hold 55 slots, 0 through 54,
    ''' which leaves room to index cells from 1 to 54.
    ''' </summary>
    Public Shared pos(nCells) As GridPosition
    Public Shared pc(nCells) As SquarePiece

    ''' <summary>
    ''' This is built once per instance during construction from frmSelectPuzzle.strImagesPath, so a
    ''' later change to that path is not picked up; for example "C:\Img\" gives "C:\Img\Square\" on
    ''' Windows.
    ''' </summary>
    Private strSquareImagesPath As String = frmSelectPuzzle.strImagesPath & "Square" & IO.Path.DirectorySeparatorChar
    ''' <summary>
    ''' Field initializers run in textual order, so this depends on strSquareImagesPath being
    ''' declared above it.
    ''' </summary>
    Private strSquareStartImage As String = strSquareImagesPath & "Syreza Square.png"
    Private imgSquareStart As Image

    Private Shape As String
    Private ImageName As String
    Private imgOpen As Image
    Private ImageIsLandscape As Boolean
    Private nCellDimL As Integer
    Private nCellDimP As Integer
    ''' <summary>
    ''' The cell size is Shared so other code can size pieces without holding a reference to the
    ''' form; nCellDimL and nCellDimP hold separate landscape and portrait sizes.
    ''' </summary>
    Public Shared nCellDim As Integer
    Public Shared moverW, moverH, moverT As Integer
    Public Shared moverNSides As Integer   'number of sides which are movers
    ''' <summary>
    ''' Each rotation step is 90 degrees, so four steps in the same direction bring a piece back to
    ''' where it started.
    ''' </summary>
    Private Const degRot As Integer = 90
    Private PosClicked As Integer
    Private RotationIsCW As Boolean
    ''' <summary>
    ''' Both flags start False, so a new form begins neither playing nor paused.
    ''' </summary>
    Private SqIsPlaying As Boolean = False
    Private SqIsPaused As Boolean = False
    Private RedoIsClicked As Boolean
    Private UndoIsClicked As Boolean
    Private SolveIsClicked As Boolean
    Private ShufflingIsActive As Boolean
    Private nMoves As Integer
    ''' <summary>
    ''' Completion is a Single, so it can hold fractional percentages.
    ''' </summary>
    Private pCompletion As Single
    Private tTimeSpan As TimeSpan
    ''' <summary>
    ''' The start time, the start span and the previous span are kept apart so elapsed time can be
    ''' carried across pauses; ClockIsAdjusted starts False.
    ''' </summary>
    Private tTimeSpanStart As TimeSpan
    Private tTimeStart As Date
    Private tTimeEnd As Date
    Private tTimeSpanPrev As TimeSpan
    Private ClockIsAdjusted As Boolean = False
    ''' <summary>
    ''' sMove is bounded by sMoves, so it holds 55 entries, 0 through 54.
    ''' </summary>
    Private Const sMoves As Integer = 54
    Private sMove(sMoves) As GameMoves
    ''' <summary>
    ''' The general move history has 100,001 entries and is allocated in full with every form
    ''' instance, whether or not it is used.
    ''' </summary>
    Private gMove(100000) As GameMoves
    ''' <summary>
    ''' pMoves together with the three maximum counters track positions within the move history for
    ''' undo and redo.
    ''' </summary>
    Private pMoves As Integer
    Private rMovesMax As Integer
    Private uMovesMax As Integer
    Private nMovesMax As Integer
    ''' <summary>
    ''' These layout spacings are compile-time constants, so changing them means rebuilding.
    ''' </summary>
    Private Const Border As Integer = 10
    Private Const Margin As Integer = 10
    Private Const FormBorder As Integer = 4
    Private BCForm As Color
    Private BCGameboard As Color
    Private BCBorder As Color
    Private BCDisplay As Color
    Private BCpnlImage As Color
    Private BCMover As Color
    ''' <summary>
    ''' The sound player and the two dialog forms below are created once per instance and reused
    ''' rather than built on each use.
    ''' </summary>
    Private Sound As New SoundClass
    Private SoundIsEnabled As Boolean
    Private PcBorderStyle As String
    Private Ask As New frmAskBox
    Private Info As New frmMsgBox
    ''' <summary>
    ''' The window mode starts at 1 for every new instance.
    ''' </summary>
    Private intWindowMode As Integer = 1
    Private strBIForm, strBIGameboard, strBIBorder As String
    ''' <summary>
    ''' The title image index starts at 0, which is the first entry of an image list.
    ''' </summary>
    Private intTitleImageIndex As Integer = 0
    Private ReleaseIsFreeware As Boolean = True
    Private CompletionLimit As Integer = 30     ' only 30% of puzzle is playable in Freeware release.
    ''' <summary>
    ''' Like the version string, the activation code is copied once at construction.
    ''' </summary>
    Private strProductActivationCode As String = Start.Syreza.strProductActivationCode

    ''' <summary>
    ''' The # suffix makes 1.0 a Double literal, which Option Strict Off lets narrow into this
    ''' Decimal constant.
    ''' </summary>
    Private Const perStdSizeW As Decimal = 1.0#
    ''' <summary>
    ''' As a ratio, 0.75 is 3 to 4; for example, 400 × 0.75 = 300.
    ''' </summary>
    Private Const decStdProportion As Decimal = 0.75D

End Class
