' Declares a Windows Forms child window of MDIForm1: its designer controls, a set of calculation
' fields, and Win32 declarations for locale, profile, shell, window, clipboard and drawing calls.
' The constructor builds the controls, attaches the form to MDIForm1, shows that parent, and then
' runs Form_Initialize_Renamed. texttag clears the Tag of every input box so that a later click
' can set its own marker. CaptureRectangle copies a screen area to the clipboard through managed
' drawing calls, and RunShellExecute opens a file through the shell with the desktop as owner.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds designer-created components so Dispose can release them together; it stays Nothing
    ''' when the designer adds none, which is why Dispose checks it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' WithEvents lets handlers elsewhere in the partial class bind to these controls through
    ''' Handles clauses.
    ''' </summary>
    Public WithEvents Picture4 As System.Windows.Forms.PictureBox
    Public WithEvents Picture6 As System.Windows.Forms.PictureBox
    Public WithEvents Picture3 As System.Windows.Forms.PictureBox
    Public WithEvents Picture5 As System.Windows.Forms.PictureBox
    Public WithEvents Text21 As System.Windows.Forms.TextBox
    Public WithEvents Picture11 As System.Windows.Forms.PictureBox
    Public WithEvents Picture10 As System.Windows.Forms.PictureBox
    Public WithEvents Picture7 As System.Windows.Forms.PictureBox
    Public WithEvents Picture2 As System.Windows.Forms.PictureBox
    Public WithEvents Picture1 As System.Windows.Forms.PictureBox
    Public WithEvents Text19 As System.Windows.Forms.TextBox
    Public WithEvents Text18 As System.Windows.Forms.TextBox
    Public WithEvents Text17 As System.Windows.Forms.TextBox
    Public WithEvents Text16 As System.Windows.Forms.TextBox
    Public WithEvents Text15 As System.Windows.Forms.TextBox
    Public WithEvents Text14 As System.Windows.Forms.TextBox
    Public WithEvents Text13 As System.Windows.Forms.TextBox
    Public WithEvents Text12 As System.Windows.Forms.TextBox
    Public WithEvents Text11 As System.Windows.Forms.TextBox
    Public WithEvents Text10 As System.Windows.Forms.TextBox
    Public WithEvents Text9 As System.Windows.Forms.TextBox
    Public WithEvents Text8 As System.Windows.Forms.TextBox
    Public WithEvents Text7 As System.Windows.Forms.TextBox
    Public WithEvents Text6 As System.Windows.Forms.TextBox
    Public WithEvents Text5 As System.Windows.Forms.TextBox
    Public WithEvents Text2 As System.Windows.Forms.TextBox
    Public WithEvents Text4 As System.Windows.Forms.TextBox
    Public WithEvents Text3 As System.Windows.Forms.TextBox
    Public WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Public WithEvents Label23 As System.Windows.Forms.Label
    Public WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Public WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Public WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Public WithEvents Label25 As System.Windows.Forms.Label
    Public WithEvents Label27 As System.Windows.Forms.Label
    Public WithEvents Label28 As System.Windows.Forms.Label
    Public WithEvents Label29 As System.Windows.Forms.Label
    Public WithEvents Label30 As System.Windows.Forms.Label
    Public WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Public WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Public WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Public WithEvents Timer1 As System.Windows.Forms.Timer
    Public WithEvents Timer2 As System.Windows.Forms.Timer
    Public WithEvents Timer3 As System.Windows.Forms.Timer
    Public WithEvents Timer4 As System.Windows.Forms.Timer
    Public WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Public WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Public WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Public WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Public WithEvents Label26 As System.Windows.Forms.Label
    Public WithEvents Button2 As System.Windows.Forms.Button
    Public WithEvents Label31 As System.Windows.Forms.Label
    Public WithEvents TextBox1 As System.Windows.Forms.TextBox
    Public WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Public WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Public WithEvents TextBox2 As System.Windows.Forms.TextBox

    '-------------------------------------------Sin este Codigo no funciona la Impresora---------------------
    Public Const LOCALE_USER_DEFAULT As Integer = &H400
    ''' <summary>
    ''' These LCType indices select which locale item GetLocaleInfo reads and SetLocaleInfo writes
    ''' for LOCALE_USER_DEFAULT.
    ''' </summary>
    Public Const LOCALE_SDECIMAL As Integer = 14
    Public Const LOCALE_IMEASURE As Integer = 13
    ''' <summary>
    ''' The ANSI entry point writes into lpLCData, so the caller must pass a string already padded
    ''' to cchData characters; the result is the count written, or 0 on failure.
    ''' </summary>
    Public Declare Function GetLocaleInfo Lib "kernel32" Alias "GetLocaleInfoA" (ByVal Locale As Integer, ByVal LCType As Integer, ByVal lpLCData As String, ByVal cchData As Integer) As Integer
    ''' <summary>
    ''' Changes the current user's locale setting for the whole session, so other programs see the
    ''' new value too.
    ''' </summary>
    Public Declare Function SetLocaleInfo Lib "kernel32" Alias "SetLocaleInfoA" (ByVal Locale As Integer, ByVal LCType As Integer, ByVal lpLCData As String) As Integer
    '--------------------------------------------------------------------------------------------------------
    '-------------------------------------------Sin este Codigo no Carga los datos a la Impresora-------------
    Public Declare Function GetProfileString Lib "kernel32" Alias "GetProfileStringA" (ByVal lpAppName As String, ByVal lpKeyName As String, ByVal lpDefault As String, ByVal lpReturnedString As String, ByVal nSize As Integer) As Integer
    ''' <summary>
    ''' This and GetProfileString use the same Windows profile keyed by section and key;
    ''' GetProfileString returns lpDefault when the key is absent and needs an nSize-long buffer.
    ''' </summary>
    Public Declare Function WriteProfileString Lib "kernel32" Alias "WriteProfileStringA" (ByVal lpszSection As String, ByVal lpszKeyName As String, ByVal lpszString As String) As Integer
    '--------------------------------------------------------------------------------------------------------

    Public sFilename As String
    Private fEdit As Boolean
    'Variables de las Llamadas de la Ecuacion

    Dim Ec As Decimal
    ''' <summary>
    ''' With Option Strict Off and no As clause these fields are Object, so arithmetic on them is
    ''' resolved at run time and a non-numeric value fails only when used.
    ''' </summary>
    Dim Eq
    Dim Ef
    Dim M
    Dim Erl_Renamed
    Dim Klw
    Dim Rus
    Dim Vj
    Dim dVbe
    Dim dQic
    Dim B
    Dim Ib
    Dim Ib1
    Dim p2
    Dim p3
    Dim pi
    Dim p4
    Dim p1
    Dim Ib2
    Dim nu
    Dim MSG
    Dim Rl
    Dim re
    Dim Ebi
    Dim Kic
    Dim Fo
    Dim Ein
    Dim k
    Dim Eqm
    ''' <summary>
    ''' Decimal keeps exact base-10 results; unlike Double, dividing it by zero throws instead of
    ''' giving Infinity.
    ''' </summary>
    Dim Rb2 As Decimal


    ''' <summary>
    ''' Two distinct codes that tell open and save apart when one routine serves both.
    ''' </summary>
    Const iAbrir As Byte = 1
    Const iGuardar As Byte = 2

    'Nombre del archivo
    Dim sNombreArchivo As String

    Dim fModificado As Boolean
    Dim ARREPENTIDO As Boolean
    Dim fOperCancelo As Boolean
    'UPGRADE_NOTE: Form_Initialize se actualizó a Form_Initialize_Renamed.

    '------------------------------------------------
    Const SW_SHOWNORMAL As Integer = 1
    Const SW_SHOWMAXIMIZED As Integer = 3
    Const SW_SHOWDEFAULT As Integer = 1
    '  Constants used for error handling
    Const E_ERR_BASE As Integer = -2147203484
    Const S_ERR_InvalidWindowHandle As String = "Invalid window handle"
    Const S_ERR_InvalidCoordinates As String = "Invalid screen coordinates"
    Const S_ERR_CantGetWindowRect As String = "Could not get window rect"
    Const S_ERR_NoActiveWindow As String = "No active window for the calling thread"
    Const S_ERR_ComponentFailure As String = "IAPP_Screenshot component failure"
    Const CCHDEVICENAME As Short = 32
    Const CCHFORMNAME As Short = 32
    ''' <summary>
    ''' Raster operation for BitBlt that copies source pixels to the destination unchanged.
    ''' </summary>
    Const SRCCOPY As Integer = &HCC0020


    '   APIs referenced in this component
    Private Declare Function ShellExecute Lib "shell32.dll" Alias "ShellExecuteA" (ByVal hwnd As Integer, ByVal lpOperation As String, ByVal lpFile As String, ByVal lpParameters As String, ByVal lpDirectory As String, ByVal nShowCmd As Integer) As Integer
    Private Declare Function GetActiveWindow Lib "user32" () As Integer
    Private Declare Function GetDesktopWindow Lib "user32" () As Integer
    ''' <summary>
    ''' Fills the RECT passed ByRef with the window's screen coordinates; the return is zero when
    ''' the handle is not a window.
    ''' </summary>
    Private Declare Function GetWindowRect Lib "user32" (ByVal hwnd As Integer, ByRef lpRect As RECT) As Integer
    Private Declare Function IsWindow Lib "user32" (ByVal hwnd As Integer) As Integer
    Private Declare Function GetSystemMetrics Lib "user32" (ByVal nIndex As Integer) As Integer
    'paste
    Private Declare Function SelectObject Lib "gdi32" (ByVal HDC As Integer, ByVal hObject As Integer) As Integer
    Private Declare Function ReleaseDC Lib "user32" (ByVal hwnd As Integer, ByVal HDC As Integer) As Integer
    Private Declare Function OpenClipboard Lib "user32" (ByVal hwnd As Integer) As Integer
    Private Declare Function EmptyClipboard Lib "user32" () As Integer
    ''' <summary>
    ''' Only works between OpenClipboard and CloseClipboard, and after EmptyClipboard has made this
    ''' window the owner.
    ''' </summary>
    Private Declare Function SetClipboardData Lib "user32" (ByVal wFormat As Integer, ByVal hMem As Integer) As Integer
    Private Declare Function CloseClipboard Lib "user32" () As Integer
    Private Declare Function DeleteDC Lib "gdi32" (ByVal HDC As Integer) As Integer
    Private Declare Function BitBlt Lib "gdi32" (ByVal hDestDC As Integer, ByVal X As Integer, ByVal Y As Integer, ByVal nWidth As Integer, ByVal nHeight As Integer, ByVal hSrcDC As Integer, ByVal xSrc As Integer, ByVal ySrc As Integer, ByVal dwRop As Integer) As Integer
    ''' <summary>
    ''' DEVMODE goes ByRef so the driver receives a pointer to the structure.
    ''' </summary>
    Private Declare Function CreateDC Lib "gdi32" Alias "CreateDCA" (ByVal lpDriverName As String, ByVal lpDeviceName As String, ByVal lpOutput As String, ByRef lpInitData As DEVMODE) As Integer
    Private Declare Function CreateCompatibleBitmap Lib "gdi32" (ByVal HDC As Integer, ByVal nWidth As Integer, ByVal nHeight As Integer) As Integer
    Private Declare Function CreateCompatibleDC Lib "gdi32" (ByVal HDC As Integer) As Integer

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        ' InitializeComponent must run first so the controls exist before the MDI attachment and
        ' the initialization routine touch them.
        MyBase.New()
        InitializeComponent()
        ' Accessing My.Forms.MDIForm1 creates its default instance if needed, and that instance
        ' must be an MDI container for this assignment to succeed.
        Me.MdiParent = My.Forms.MDIForm1
        My.Forms.MDIForm1.Show()
        ' Runs after the parent is shown, so any form setup it does happens with the full MDI
        ' window visible.
        Form_Initialize_Renamed()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Disposing is True only on an explicit Dispose call; from the finalizer, managed
        ' components must not be touched.
        If Disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    ''' <summary>
    ''' Sets the Tag of the input boxes back to 0, so that the box clicked next can mark itself with
    ''' 1 for the help and result sheets.
    ''' </summary>
    Public Sub texttag()
        Dim box As System.Windows.Forms.TextBox
        ' The array is built anew on each call, so every listed box is reset even if it was
        ' replaced at run time; for example, Text5.Tag set to 1 becomes 0.
        For Each box In New System.Windows.Forms.TextBox() {Text1, Text2, Text3, Text4, Text5, Text6, Text7, Text8, Text9, Text10, Text11, Text12, Text13, Text14, Text15, Text16, Text17, Text18, Text19, Text21}
            ' The Tag is stored as a boxed Integer, so later comparisons with 1 under Option
            ' Strict Off compare numerically.
            box.Tag = 0
        Next
    End Sub

    ''' <summary>
    ''' Mono's clipboard carries no picture under the Bitmap format, so the capture goes under the
    ''' name of its type, which it carries whole.
    ''' </summary>
    Const FORMATO_IMAGEN As String = "System.Drawing.Bitmap"

    ''' <summary>
    ''' Puts that rectangle of the screen on the clipboard as an image.
    ''' </summary>
    Public Sub CaptureRectangle(ByVal X As Integer, ByVal Y As Integer, ByVal nWidth As Integer, ByVal nHeight As Integer)
        ' The Bitmap constructor throws ArgumentException when nWidth or nHeight is zero or
        ' negative, so the caller must pass a non-empty area.
        Dim imagen As New System.Drawing.Bitmap(nWidth, nHeight)
        Using g As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(imagen)
            ' Copies screen pixels starting at (X, Y) into the bitmap's origin; with X=100, Y=50,
            ' nWidth=200 and nHeight=80, screen columns 100 to 299 and rows 50 to 129 are
            ' captured.
            g.CopyFromScreen(X, Y, 0, 0, imagen.Size)
        End Using
        ' A reader must call GetData with this same format string to get the image back.
        My.Computer.Clipboard.SetData(FORMATO_IMAGEN, imagen)
    End Sub

    ''' <summary>
    ''' Opens sFile with the shell, as if it were opened from the desktop.
    ''' </summary>
    Public Sub RunShellExecute(ByVal sTopic As String, ByVal sFile As Object, ByVal sParams As Object, ByVal sDirectory As Object, ByVal nShowCmd As Integer)
        ' The desktop handle is the owner of any dialog the shell shows; the Object arguments are
        ' converted to String by late binding, and the shell's return code is not examined.
        ShellExecute(GetDesktopWindow(), sTopic, sFile, sParams, sDirectory, nShowCmd)
    End Sub

End Class
