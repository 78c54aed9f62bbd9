Imports System.Drawing.Drawing2D
Imports System.IO.Ports

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The class carries the DesignerGenerated attribute, so the default constructor the compiler
    ''' supplies also calls the component-initializing method. Friend makes these three strings, and
    ''' quiet and syncing below, visible to the whole assembly, not just this form.
    ''' </summary>
    Friend formName, appCompany, appName As String
    ''' <summary>
    ''' String fields start as Nothing rather than "". In VB, Nothing = "" compares True, but
    ''' calling a member such as Length on Nothing throws. The same applies to openFileName and
    ''' selectedPortName.
    ''' </summary>
    Private history As String
    Private invertOutputs As Boolean
    ''' <summary>
    ''' Const without an As clause takes Integer from its literal. Valid indices run 0 to numAddr -
    ''' 1 = 23, the same span as the text boxes manualData00 to manualData23 declared below.
    ''' </summary>
    Friend Const numAddr = 24
    ''' <summary>
    ''' Both counters start at 0, as do starts and successfuls further down.
    ''' </summary>
    Private expected, extraExpected As Integer

#Region "Declare constants"
    ''' <summary>
    ''' Each hex literal here is an Integer constant; for example, &amp;H40 = 64 and &amp;H9C = 156.
    ''' </summary>
    Private Const regTemperature = &H9C
    Private Const regCurrentReadback = &H79
    Private Const regCurrentReadback2 = &H7A
    Private Const regEepromDataOut = &HA4
    ''' <summary>
    ''' These are Public, unlike the other register constants, so code outside this class can refer
    ''' to them. Narrowing them to Private turns any such outside reference into a compile error.
    ''' </summary>
    Public Const regTestControl1 = &HA6
    Public Const regTestControl2 = &HA7

    ''' <summary>
    ''' Each EEPROM flag is a distinct power of two (1, 2, 4, 8), so any set of them combines with
    ''' Or and is tested with And without overlap. For example, EpromEnableBit Or EpromWriteBit = 5,
    ''' and 5 And EpromReadBit = 0. A new flag has to take the next free bit, 16, to keep that
    ''' property.
    ''' </summary>
    Private Const EpromEnableBit = 1
    Private Const EpromEraseBit = 2
    Private Const EpromWriteBit = 4
    Private Const EpromReadBit = 8

    ''' <summary>
    ''' Unlike the Const declarations around them, these are instance fields: they start as False
    ''' and can change at run time.
    ''' </summary>
    Private highZ, ignoreNack As Boolean

#End Region

    ''' <summary>
    ''' Array fields like this one start as Nothing and hold no elements until assigned or ReDim'd,
    ''' so indexing one before that throws NullReferenceException. The same applies to tbReadSet,
    ''' longRead, defaultData, mask, butt, buttC, dataPoints2 and dataPoints4.
    ''' </summary>
    Public tbRegSet() As TextBox
    Public tbReadSet() As TextBox
    Private openFileName As String
    Friend quiet As Boolean
    ''' <summary>
    ''' ToolTip1 is not declared WithEvents, so no Handles clause can refer to it, unlike the
    ''' designer-created ToolTip2.
    ''' </summary>
    Private ToolTip1 As ToolTip
    Private formOpened As Boolean
    Private selectedPortName As String
    ''' <summary>
    ''' This stays Nothing until a SerialPort is assigned, and any member call before that throws.
    ''' </summary>
    Private port As SerialPort
    Private adapterOK As Boolean
    Private longRead() As UShort
    Private tabResized As Boolean
    Private defaultData() As Integer
#Region "EEPROM defaults"
    ''' <summary>
    ''' Only indices 0 to 7, 19, 20, 21 and 23 have a field here, not all of 0 to numAddr - 1. Each
    ''' starts at 0 until assigned.
    ''' </summary>
    Private _ee0, _ee1, _ee2, _ee3, _ee4, _ee5, _ee6, _ee7, _ee19, _ee20, _ee21, _ee23 As Integer
#End Region
    Friend syncing As Boolean
    Private UserChanged, eeCheckFailed As Boolean
    ''' <summary>
    ''' Declared As Object, so any value stored here is boxed. Member access, comparison or
    ''' arithmetic on it is late-bound and resolved only at run time, so a wrong type fails then
    ''' rather than at compile time. The same holds for prevEvents, locked, lineWidth and
    ''' lineWidth3.
    ''' </summary>
    Private runPwmLoop As Object
    Private prevEvents As Object
    Private locked As Object
    Private numSamples As Integer
    ''' <summary>
    ''' The four queues are separate and each is Nothing until constructed, so an Enqueue or Count
    ''' on one before that throws.
    ''' </summary>
    Private avg1, avg2, avg3, avg4 As Queue(Of Integer)
    Private userScale As Integer
    ''' <summary>
    ''' This one is Public, so other classes can read the point count. savedPoints2 and savedPoints4
    ''' are separate constants that happen to share the value 2000, so changing one leaves the
    ''' others at 2000.
    ''' </summary>
    Public Const savedPoints As Integer = 2000
    Private angle As Integer
    ''' <summary>
    ''' Point is a structure, so Origin is never Nothing; it starts at (0, 0).
    ''' </summary>
    Private Origin As Point
    Private xAxisLength, yAxisLength As Integer
    Private seconds As Integer
    ''' <summary>
    ''' A Long holds a millisecond count well past Integer's limit of 2,147,483,647 ms, about 24.8
    ''' days. The same goes for lastPaintMs3 and the two ticksToUse fields.
    ''' </summary>
    Private lastPaintMs As Long
    Private lineWidth As Object
    Private ticksToUse As Long
    Private seconds2 As Integer
    Private Const savedPoints2 As Integer = 2000
    ''' <summary>
    ''' This is a Double, unlike the Long lastPaintMs fields, so it can hold fractional
    ''' milliseconds. The same is true of startMs4.
    ''' </summary>
    Private startMs2 As Double
    Private dataPoints2() As Point
    Private numPoints2 As Integer
    Private ref144 As Integer
    Private xAxisLength3, yAxisLength3 As Integer
    Private seconds3 As Integer
    Private lastPaintMs3 As Long
    Private lineWidth3 As Object
    Private ticksToUse3 As Long
    Private seconds4 As Integer
    Private Const savedPoints4 As Integer = 2000
    Private startMs4 As Double
    Private dataPoints4() As Point
    Private numPoints4 As Integer
    Private starts, successfuls As Integer
    Private mask() As String
    Private first2 As Boolean
    Private savePWM As Integer
    Private butt() As RadioButton
    Private buttC() As Boolean
    Private preventChange As Boolean
    ''' <summary>
    ''' Hashtable is non-generic: keys and values are Object, and reading a missing key returns
    ''' Nothing rather than throwing. The field itself is Nothing until a table is created.
    ''' </summary>
    Private myHashes As Hashtable
    Private FileNo As Integer

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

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
