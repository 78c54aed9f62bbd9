Imports System.IO.Ports

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MainForm

    ''' <summary>
    ''' The declaration gives formName, appCompany and appName Friend access, so any code in the
    ''' same assembly can read or set them, not just this form.
    ''' </summary>
    Friend formName, appCompany, appName As String
    Private history As String
    Private invertOutputs As Boolean
    ''' <summary>
    ''' Valid indices run 0 to numAddr - 1 = 23, the same span as the text boxes manualData00 to
    ''' manualData23.
    ''' </summary>
    Friend Const numAddr = 24
    Private expected, extraExpected As Integer

#Region "Declare constants"
    ''' <summary>
    ''' These hex constants are declared side by side with the EEPROM bit flags below, but they are
    ''' separate values and are never combined with them.
    ''' </summary>
    Private Const regTemperature = &H9C
    Private Const regCurrentReadback = &H79
    Private Const regCurrentReadback2 = &H7A
    Private Const regEepromDataOut = &HA4
    ''' <summary>
    ''' regTestControl1 and regTestControl2 are the only Public constants in this group, so code
    ''' outside the assembly can use them. Their values, &amp;HA6 and &amp;HA7, are consecutive.
    ''' </summary>
    Public Const regTestControl1 = &HA6
    Public Const regTestControl2 = &HA7

    ''' <summary>
    ''' Each flag is a distinct power of two, so flags can be combined with Or and tested with And
    ''' without overlapping. For example, EpromEnableBit Or EpromReadBit = 1 + 8 = 9, and 9 And
    ''' EpromWriteBit = 0.
    ''' </summary>
    Private Const EpromEnableBit = 1
    Private Const EpromEraseBit = 2
    Private Const EpromWriteBit = 4
    Private Const EpromReadBit = 8

    ''' <summary>
    ''' Like the other Boolean fields, highZ and ignoreNack start as False until code assigns them.
    ''' </summary>
    Private highZ, ignoreNack As Boolean

#End Region

    ''' <summary>
    ''' These arrays are declared without bounds, so they stay Nothing until an array is assigned.
    ''' Indexing them before that throws a NullReferenceException.
    ''' </summary>
    Public tbRegSet() As TextBox
    Public tbReadSet() As TextBox
    Private openFileName As String
    Friend quiet As Boolean
    Private ToolTip1 As ToolTip
    Private formOpened As Boolean
    Private selectedPortName As String
    ''' <summary>
    ''' The port's type is SerialPort from the imported System.IO.Ports namespace, and the field
    ''' starts as Nothing.
    ''' </summary>
    Private port As SerialPort
    Private adapterOK As Boolean
    Private longRead() As UShort
    Private tabResized As Boolean
    Private defaultData() As Integer
#Region "EEPROM defaults"
    ''' <summary>
    ''' Only words 0 to 7, 19, 20, 21 and 23 have a field here, not all of 0 to numAddr - 1.
    ''' </summary>
    Private _ee0, _ee1, _ee2, _ee3, _ee4, _ee5, _ee6, _ee7, _ee19, _ee20, _ee21, _ee23 As Integer
#End Region
    Friend syncing As Boolean
    Private UserChanged, eeCheckFailed As Boolean
    ''' <summary>
    ''' Fields typed Object, such as this one, prevEvents, locked and lineWidth, can hold a value of
    ''' any type, and value types are boxed when stored.
    ''' </summary>
    Private runPwmLoop As Object
    Private prevEvents As Object
    Private locked As Object
    Private numSamples As Integer
    ''' <summary>
    ''' Each queue stays Nothing until it is created with New, so calling Enqueue or Count on it
    ''' before then fails.
    ''' </summary>
    Private avg1, avg2, avg3, avg4 As Queue(Of Integer)
    Private userScale As Integer
    ''' <summary>
    ''' savedPoints is Public. angleSavedPoints and lockSavedPoints are separate Private constants
    ''' with the same value of 2000, so each of the three can change independently.
    ''' </summary>
    Public Const savedPoints As Integer = 2000
    Private angle As Integer
    Private Origin As Point
    Private xAxisLength, yAxisLength As Integer
    Private seconds As Integer
    Private lastPaintMs As Long
    Private lineWidth As Object
    Private ticksToUse As Long
    Private angleSeconds As Integer
    Private Const angleSavedPoints As Integer = 2000
    Private angleStartMs As Double
    ''' <summary>
    ''' angleDataPoints and lockDataPoints are unsized Point arrays that stay Nothing until they are
    ''' allocated.
    ''' </summary>
    Private angleDataPoints() As Point
    Private angleNumPoints As Integer
    Private ref144 As Integer
    Private lockXAxisLength, lockYAxisLength As Integer
    Private seconds3 As Integer
    Private lockLastPaintMs As Long
    Private lockLineWidth As Object
    Private ticksToUse3 As Long
    Private lockSeconds As Integer
    Private Const lockSavedPoints As Integer = 2000
    Private lockStartMs As Double
    Private lockDataPoints() As Point
    Private lockNumPoints As Integer
    Private starts, successfuls As Integer
    Private mask() As String
    Private first2 As Boolean
    Private savePWM As Integer
    Private cissButtons() As RadioButton
    Private cissButtonsChecked() As Boolean
    Private preventChange As Boolean
    Private myHashes As Hashtable
    Private FileNo As Integer

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring the controls WithEvents lets handlers with Handles clauses attach to them.
    ''' Assigning a new control to one of these fields moves those handlers to the new instance.
    ''' </summary>
    Friend WithEvents Button31 As Button
    Friend WithEvents Button32 As Button
    Friend WithEvents Button33 As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents Button5 As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents Label75 As Label
    Friend WithEvents Label35 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents xferEEtoShadow As Button
    Friend WithEvents btnWriteShadowAll As Button
    Friend WithEvents btnWriteEEAll As Button
    Friend WithEvents Label20 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents btnReadShadowAll As Button
    Friend WithEvents Label16 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents btnReadEEAll As Button
    Friend WithEvents Button69 As Button
    Friend WithEvents Button70 As Button
    Friend WithEvents Button71 As Button
    Friend WithEvents Button72 As Button
    Friend WithEvents Button73 As Button
    Friend WithEvents Button74 As Button
    Friend WithEvents Button75 As Button
    Friend WithEvents Button76 As Button
    Friend WithEvents Button77 As Button
    Friend WithEvents Button78 As Button
    Friend WithEvents Button79 As Button
    Friend WithEvents Button80 As Button
    Friend WithEvents Button81 As Button
    Friend WithEvents Button82 As Button
    Friend WithEvents Button83 As Button
    Friend WithEvents Button84 As Button
    Friend WithEvents Button85 As Button
    Friend WithEvents Button86 As Button
    Friend WithEvents Button87 As Button
    Friend WithEvents Button88 As Button
    Friend WithEvents Button65 As Button
    Friend WithEvents Button66 As Button
    Friend WithEvents Button67 As Button
    Friend WithEvents Button68 As Button
    Friend WithEvents Button57 As Button
    Friend WithEvents Button58 As Button
    Friend WithEvents Button59 As Button
    Friend WithEvents Button60 As Button
    Friend WithEvents Button61 As Button
    Friend WithEvents Button62 As Button
    Friend WithEvents Button63 As Button
    Friend WithEvents Button64 As Button
End Class
