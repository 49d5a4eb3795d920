Imports System.Windows.Forms.Form
Imports System.Runtime.InteropServices
Imports System.Drawing
Imports System

''' <summary>
''' Declarations for the Desktop Window Manager and theme calls. The fields of MARGINS and
''' WTA_OPTIONS follow the native layouts, so reordering them breaks the calls. The dwmapi imports
''' use PreserveSig False, so a failing HRESULT is thrown as an exception and
''' DwmIsCompositionEnabled returns its result directly. SetWindowThemeAttribute returns its HRESULT
''' instead, 0 on success, and its size argument should be the byte size of WTA_OPTIONS, which is 8.
''' </summary>
Public Class AeroWizardDWM

    ''' <summary>
    ''' defines the margins of window's client area
    ''' </summary>
    Public Structure MARGINS

        ''' <summary>
        ''' width of left border that retains its size
        ''' </summary>
        Public Left As Integer

        ''' <summary>
        ''' width of right border that retains its size
        ''' </summary>
        Public Right As Integer

        ''' <summary>
        ''' height of top border that retains its size
        ''' </summary>
        Public Top As Integer

        ''' <summary>
        ''' height of bottom border that retains its size
        ''' </summary>
        Public Bottom As Integer
    End Structure

    ''' <summary>
    ''' Enumaration of the different kinds of window theme attributes we can use
    ''' </summary>
    Public Enum WindowThemeAttributeType As Integer

        ''' <summary>
        ''' Attributes which affect the nonclient area of a window
        ''' and are drawn by UXTheme directly. This includes the caption,
        ''' frame, and sysmenu. Can also turn off the text shadow from
        ''' the nonclient area.
        ''' </summary>
        WTA_NONCLIENT = 1
    End Enum

    ''' <summary>
    ''' Native options for the Nonclient area
    ''' </summary>
    Public Structure WTA_OPTIONS
        ''' <summary>
        ''' which options are being set
        ''' </summary>
        Public Flags As UInteger

        ''' <summary>
        ''' option flags
        ''' </summary>
        Public Mask As UInteger
    End Structure

    ''' <summary>
    ''' Extend the client bounding rect into the non
    ''' client area's different borders
    ''' </summary>
    ''' <param name="hWnd">the window its non client area is to be extended</param>
    ''' <param name="Margins">a margins structure that has the values of the paddings for a window's client area</param>
    <DllImport("dwmapi.dll", PreserveSig:=False)> _
    Public Shared Sub DwmExtendFrameIntoClientArea(hWnd As IntPtr, ByRef Margins As MARGINS)
    End Sub

    ''' <summary>
    ''' See if Desktop Compositing is enabled
    ''' </summary>
    ''' <returns>true if it is, false if it is not</returns>
    <DllImport("dwmapi.dll", PreserveSig:=False)> _
    Public Shared Function DwmIsCompositionEnabled() As [Boolean]
    End Function

    ''' <summary>
    ''' set the different attributes of the window
    ''' </summary>
    ''' <param name="hWnd">window handle</param>
    ''' <param name="wType">Windowthemeattribute to be set</param>
    ''' <param name="attributes">native options</param>
    ''' <param name="size">size of attributes</param>
    ''' <returns>0 for retcode</returns>
    <DllImport("UxTheme.dll")> _
    Public Shared Function SetWindowThemeAttribute(hWnd As IntPtr, wType As WindowThemeAttributeType, ByRef attributes As WTA_OPTIONS, size As UInteger) As Integer
    End Function

    ''' <summary>
    ''' flags that are passed as one of the attributes of 
    ''' the Windowthemeattributes
    ''' </summary>
    Public Shared WTNCA_NODRAWCAPTION As UInteger = &H1
    ''' <summary>
    ''' Each flag is a separate bit, so they can be combined with Or; all four together give
    ''' &amp;HF.
    ''' </summary>
    Public Shared WTNCA_NODRAWICON As UInteger = &H2
    Public Shared WTNCA_NOSYSMENU As UInteger = &H4
    Public Shared WTNCA_NOMIRRORHELP As UInteger = &H8

End Class
