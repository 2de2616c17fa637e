' Holds the state and controls of a settings dialog for piece, border, board, display and form
' colours, sound choice, piece border style and background images. Public colour, style,
' image-file and flag fields are the values other code can read or set. The private flags record
' which colour target is being picked and whether texture and first-load handling apply. The
' constructor must run InitializeComponent before any control field is used, and Dispose releases
' the designer's component container.
#Region " Modules "
Imports System.Data.OleDb
Imports System.IO
#End Region

Partial Public Class frmOptions
    Inherits System.Windows.Forms.Form

#Region " Declarations "

#Region " Class Level Variables "
    ''' <summary>
    ''' All five flags start False because VB zero-initialises Boolean fields, so no colour target
    ''' is chosen when the form opens.
    ''' </summary>
    Private MoverIsClicked As Boolean           'Used for selecting Mover color
    Private BorderIsClicked As Boolean          'Used for selecting Border color
    Private DisplayIsClicked As Boolean         'Used for selecting Display color
    Private GameboardIsClicked As Boolean       'Used for selecting Gameboard color
    Private FormIsClicked As Boolean            'Used for selecting Form color
    ''' <summary>
    ''' Starts as Color.Empty, the default value of the Color structure, until code assigns it.
    ''' </summary>
    Private SelectedColor As Color              'Color for selecting ComboBoxes bkd 
#End Region

#Region " Public Variables "
    ''' <summary>
    ''' Public so other code can read or set them; each starts as Color.Empty until assigned, so a
    ''' reader can tell an unset colour by comparing against Color.Empty.
    ''' </summary>
    Public BCMover As Color                     'Selected color of Mover 
    Public BCBorder As Color                    'Selected color of Border
    Public BCGameboard As Color                 'Selected color of Gameboard 
    Public BCDisplay As Color                   'Selected color of Display 
    Public BCForm As Color                      'Selected color of Form
    ''' <summary>
    ''' Starts False, so the portrait case applies until something sets it.
    ''' </summary>
    Public ImageIsLandscape As Boolean          'Flag if image in Display is landscape (vs portrait) tells how to display preview
#End Region

#Region " Private Variables "
    ''' <summary>
    ''' Created by the field initialiser, so each instance of this form gets its own SoundClass
    ''' before the constructor body runs.
    ''' </summary>
    Private Sound As New SoundClass             'Used for play sound buttons
    Private CurSoundFile As String              'Sound file for current image being displayed in picPreview
    ''' <summary>
    ''' Starts False, like every Boolean field here without an initialiser.
    ''' </summary>
    Private CurSoundStatus As Boolean           'The sound status of the current sound file to glean from the database 
    ''' <summary>
    ''' Starts True and stays True until code clears it.
    ''' </summary>
    Private FirstLoad As Boolean = True         'First load of button display, no need for special check on SoundFile button 
    ''' <summary>
    ''' Declared Public, so other code can read and set it. Like the other strings below, it is
    ''' Nothing until assigned.
    ''' </summary>
    Public BStyle As String                     'Piece border style: None, Line or Frame
    Public strBIBorder As String                'Background image file to be displayed behind buttons 
    Public strBIGameboard As String             'Background image file to be displayed behind buttons 
    Public strBIForm As String                  'Background image file to be displayed on Form
    ''' <summary>
    ''' Read once when the form instance is constructed, before InitializeComponent runs. A later
    ''' change to frmSelectPuzzle.strBackgroundsPath is not seen by an instance that already exists.
    ''' </summary>
    Private strBIPath As String = frmSelectPuzzle.strBackgroundsPath
    ''' <summary>
    ''' Unlike the other flags, this one starts True.
    ''' </summary>
    Private TextureIsOn As Boolean = True       'Flag for PictureBoxes
    ''' <summary>
    ''' Public and starts False until other code sets it.
    ''' </summary>
    Public ReleaseIsFreeware As Boolean         'Flag used to determine which form to load
#End Region

#End Region

    ''' <summary>
    ''' InitializeComponent creates and lays out every WithEvents control declared below. Any code
    ''' that touches those controls must run after this call, or it will find them Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only on an explicit Dispose call, not during finalisation. Managed
        ' components are released only in that case.
        If disposing Then
            ' The container can be Nothing when no designer component needed one, so the check
            ' avoids a NullReferenceException.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' Runs whether or not disposing is True, so the base Form still frees its window handle
        ' and child controls.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses attach to these controls when the designer assigns them.
    ''' Friend scope makes them reachable from other classes in the same assembly.
    ''' </summary>
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents rbtSoundOff As System.Windows.Forms.RadioButton
    Friend WithEvents btnMover As System.Windows.Forms.Button
    Friend WithEvents btnBorder As System.Windows.Forms.Button
    ''' <summary>
    ''' These numbered PictureBoxes have no role given here; any meaning they carry comes from how
    ''' the designer places and uses them.
    ''' </summary>
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox20 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox21 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox22 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox23 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox24 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox25 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox26 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox27 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox28 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox29 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox30 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox31 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox32 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox33 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox34 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox35 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox36 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox37 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox38 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox39 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox40 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox41 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox42 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox43 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox44 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox45 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox46 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox47 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox48 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox49 As System.Windows.Forms.PictureBox
    Friend WithEvents btnDisplay As System.Windows.Forms.Button
    Friend WithEvents rbtSoundSoft As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' The panels and labels from here on group the colour, sound, options and preview areas. Their
    ''' layout comes from InitializeComponent.
    ''' </summary>
    Friend WithEvents pnlColor As System.Windows.Forms.Panel
    Friend WithEvents lblColor As System.Windows.Forms.Label
    Friend WithEvents pnlSound As System.Windows.Forms.Panel
    Friend WithEvents lblSound As System.Windows.Forms.Label
    Friend WithEvents pnlOptions As System.Windows.Forms.Panel
    Friend WithEvents lblOptions As System.Windows.Forms.Label
    Friend WithEvents rbtSoundShutter As System.Windows.Forms.RadioButton
    Friend WithEvents rbtSoundWater As System.Windows.Forms.RadioButton
    Friend WithEvents rbtSoundClick As System.Windows.Forms.RadioButton
    Friend WithEvents rbtSoundMetal As System.Windows.Forms.RadioButton
    Friend WithEvents rbtSoundTyping As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' The five pic controls pair with the btnMover, btnBorder, btnDisplay, btnGameboard and
    ''' btnForm buttons, matching the five Is-Clicked flags and BC colour fields.
    ''' </summary>
    Friend WithEvents picMover As System.Windows.Forms.PictureBox
    Friend WithEvents picBorder As System.Windows.Forms.PictureBox
    Friend WithEvents picDisplay As System.Windows.Forms.PictureBox
    Friend WithEvents btnGameboard As System.Windows.Forms.Button
    Friend WithEvents picGameboard As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox51 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox50 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents lblPieceBorder As System.Windows.Forms.Label
    ''' <summary>
    ''' The three border radio buttons match the three BStyle values: None, Line and Frame.
    ''' </summary>
    Friend WithEvents rbtBorderLine As System.Windows.Forms.RadioButton
    Friend WithEvents rbtBorderNone As System.Windows.Forms.RadioButton
    Friend WithEvents rbtBorderFrame As System.Windows.Forms.RadioButton
    Friend WithEvents picForm As System.Windows.Forms.PictureBox
    Friend WithEvents btnForm As System.Windows.Forms.Button
    ''' <summary>
    ''' A checkbox whose state other code can read because it is Friend.
    ''' </summary>
    Friend WithEvents chkSave As System.Windows.Forms.CheckBox
    Friend WithEvents btnDefault As System.Windows.Forms.Button
    Friend WithEvents pnlPalette As System.Windows.Forms.Panel
    Friend WithEvents lblPreview As System.Windows.Forms.Label
    Friend WithEvents pnlForm As System.Windows.Forms.Panel
    Friend WithEvents pnlColorSettings As System.Windows.Forms.Panel
    Friend WithEvents pnlOtherSettings As System.Windows.Forms.Panel
    Friend WithEvents lblColorSettingsTab2 As System.Windows.Forms.Label
    Friend WithEvents lblOtherSettingsTab2 As System.Windows.Forms.Label
    ''' <summary>
    ''' Each tab has two labels, Tab1 and Tab2, for the colour and other-settings tabs. The
    ''' tabColorSettings and tabOtherSettings panels below hold them.
    ''' </summary>
    Friend WithEvents lblColorSettingsTab1 As System.Windows.Forms.Label
    Friend WithEvents lblOtherSettingsTab1 As System.Windows.Forms.Label
    Friend WithEvents tabColorSettings As System.Windows.Forms.Panel
    Friend WithEvents tabOtherSettings As System.Windows.Forms.Panel
    ''' <summary>
    ''' The four pnlM panels are named N, S, E and W; their arrangement is set by the designer.
    ''' </summary>
    Friend WithEvents pnlMN As System.Windows.Forms.Panel
    Friend WithEvents pnlMS As System.Windows.Forms.Panel
    Friend WithEvents pnlME As System.Windows.Forms.Panel
    Friend WithEvents pnlMW As System.Windows.Forms.Panel
    Friend WithEvents pnlSoundAndPcBorder As System.Windows.Forms.Panel
    Friend WithEvents pnlPcBorder As System.Windows.Forms.Panel
    Friend WithEvents pnlOwnColor As System.Windows.Forms.Panel
    Friend WithEvents pnlGameboard As System.Windows.Forms.Panel
    Friend WithEvents pnlBorder As System.Windows.Forms.Panel
    ''' <summary>
    ''' The preview box pairs with CurSoundFile and ImageIsLandscape above, which describe what is
    ''' shown in it.
    ''' </summary>
    Friend WithEvents picPreview As System.Windows.Forms.PictureBox
    Friend WithEvents pnlDisplay As System.Windows.Forms.Panel
    Friend WithEvents pnlButtons As System.Windows.Forms.Panel
    ''' <summary>
    ''' These buttons name fixed colour themes, grouped in pnlBuiltInThemes, with chkboxTextured
    ''' beside them. TextureIsOn starts True to match.
    ''' </summary>
    Friend WithEvents btnNavy As System.Windows.Forms.Button
    Friend WithEvents btnMaroon As System.Windows.Forms.Button
    Friend WithEvents btnPurple As System.Windows.Forms.Button
    Friend WithEvents btnMarbleWheat As System.Windows.Forms.Button
    Friend WithEvents btnSlateBlue As System.Windows.Forms.Button
    Friend WithEvents chkboxTextured As System.Windows.Forms.CheckBox
    Friend WithEvents lblThemes As System.Windows.Forms.Label
    Friend WithEvents btnSilver As System.Windows.Forms.Button
    Friend WithEvents btnDarkTeal As System.Windows.Forms.Button
    Friend WithEvents btnBlack As System.Windows.Forms.Button
    Friend WithEvents btnGold As System.Windows.Forms.Button
    Friend WithEvents pnlBuiltInThemes As System.Windows.Forms.Panel
    ''' <summary>
    ''' The last sound option, alongside rbtSoundOff through rbtSoundTyping. Radio buttons in one
    ''' container allow only one to be checked at a time.
    ''' </summary>
    Friend WithEvents rbtSoundBird As System.Windows.Forms.RadioButton

End Class
