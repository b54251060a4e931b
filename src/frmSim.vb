<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmSim
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' A Const in a class with no access modifier is Private to frmSim. Its value is fixed at
    ''' compile time, so changing it takes a rebuild.
    ''' </summary>
    Const SimURL As String = "http://www.sim-pages.example/builds/Flyff.aspx"


    'Frees up the code area for long support functions
#Region "Support Constants & Holders"
    'Array constants
    Const MAX_ATR As Integer = 73
    ''' <summary>
    ''' The F suffix makes this a Single literal. 0.6 has no exact binary form and is stored as
    ''' about 0.60000002, so a product can land a hair off a whole number. Truncating with Fix or
    ''' Int instead of rounding can then shift the result by one.
    ''' </summary>
    Const PVP_MULT As Single = 0.6F
    ''' <summary>
    ''' This is stored as about 0.10000000149. Adding it to a Single ten times in a loop need not
    ''' give exactly 1, so comparisons against whole numbers need rounding first.
    ''' </summary>
    Const LINK_MULT As Single = 0.1F

    'Non-refinement object holders
    Private hidJob, hidHero, hidHands, hidHandSocks1, hidHandSocks2, hidGender As ListItem
#End Region

    ''' <summary>
    ''' Declared with empty parentheses and no size, this array is Nothing until a ReDim or an
    ''' assignment gives it storage, rather than having zero length. Indexing it, reading Length or
    ''' running For Each over it before then throws NullReferenceException.
    ''' </summary>
    Private bonusLabel() As Label
    ''' <summary>
    ''' Like bonusLabel, this is Nothing until it is sized. The two arrays are separate fields and
    ''' nothing ties their lengths together, so an index shared between them is valid only up to the
    ''' shorter one.
    ''' </summary>
    Private bonusText() As TextBox
    ''' <summary>
    ''' A plain Boolean field starts as False. It is an ordinary field, not an object used with
    ''' SyncLock, so it gives no mutual exclusion between threads by itself.
    ''' </summary>
    Private LOCK As Boolean

End Class
