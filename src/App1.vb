' Declares the designer-managed part of a Windows Forms window: check boxes, buttons, labels, link
' labels and a tooltip held as WithEvents fields, plus two process fields and three user32 entry
' points. The Partial keyword merges this declaration with the rest of App1 at compile time, so
' every field here is shared by all parts of the class.
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class App1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because each control is held WithEvents, any method declared with Handles on it is attached
    ''' when the field is assigned and detached from the old control when the field is reassigned.
    ''' </summary>
    Friend WithEvents showstatusbar As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox20 As System.Windows.Forms.GroupBox
    Friend WithEvents addtakeownership As System.Windows.Forms.CheckBox
    Friend WithEvents addcopyto As System.Windows.Forms.CheckBox
    Friend WithEvents addmoveto As System.Windows.Forms.CheckBox
    Friend WithEvents addopencommand As System.Windows.Forms.CheckBox
    Friend WithEvents disablechangingstart As System.Windows.Forms.CheckBox
    Friend WithEvents disablepasswordreveal As System.Windows.Forms.CheckBox
    Friend WithEvents turnonsmartscreenfilterstore As System.Windows.Forms.CheckBox
    Friend WithEvents LinkLabel4 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents disableaeropeek As System.Windows.Forms.CheckBox
    Friend WithEvents useautoplayforall As System.Windows.Forms.CheckBox
    Friend WithEvents disablecad As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' A single ToolTip can supply hover text to any number of the controls here, each set by a
    ''' SetToolTip call naming that control.
    ''' </summary>
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents enablentlm2 As System.Windows.Forms.CheckBox
    Friend WithEvents setglobalnetworkoff As System.Windows.Forms.CheckBox
    Friend WithEvents disabledefaultadminand As System.Windows.Forms.CheckBox
    Friend WithEvents hideentire As System.Windows.Forms.CheckBox
    Friend WithEvents restorelastopened As System.Windows.Forms.CheckBox
    Friend WithEvents enablecheckbox As System.Windows.Forms.CheckBox
    Friend WithEvents disablewinupdates As System.Windows.Forms.CheckBox
    Friend WithEvents disableautorestartaf As System.Windows.Forms.CheckBox
    Friend WithEvents removecomplete As System.Windows.Forms.CheckBox
    Friend WithEvents disablesuperfe As System.Windows.Forms.CheckBox
    Friend WithEvents disableprinterspool As System.Windows.Forms.CheckBox
    Friend WithEvents disablewinupdate As System.Windows.Forms.CheckBox
    Friend WithEvents delpagefile As System.Windows.Forms.CheckBox
    Friend WithEvents removeshortc As System.Windows.Forms.CheckBox
    Friend WithEvents integratetodesktop As System.Windows.Forms.CheckBox
    Friend WithEvents LinkLabel5 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel6 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label48 As System.Windows.Forms.Label
    ''' <summary>
    ''' These three are Buttons rather than check boxes, so they act through Click and hold no
    ''' checked state.
    ''' </summary>
    Friend WithEvents removeshortarrows As System.Windows.Forms.Button
    Friend WithEvents sfcscan As System.Windows.Forms.Button
    Friend WithEvents recovery As System.Windows.Forms.Button
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents disablewinscripthost As System.Windows.Forms.CheckBox
    Friend WithEvents wei As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label

    ''' <summary>
    ''' Process.GetProcessesByName returns an empty array rather than Nothing when no process
    ''' matches, so a loop over a value filled that way needs no null check.
    ''' </summary>
    Private myProcesses() As Process
    ''' <summary>
    ''' Process implements IDisposable, so whoever assigns this field owns disposing of the value it
    ''' held before.
    ''' </summary>
    Private myProcess As Process

    ''' <summary>
    ''' Every parameter is numeric, and the call blocks until the window behind hwnd has processed
    ''' the message.
    ''' </summary>
    Private Declare Function SendMessage Lib "USER32.DLL" Alias "SendMessage" (ByVal hwnd As IntPtr, ByVal msg As Integer, ByVal character As Integer, ByVal lpsText As IntPtr) As Integer
    ''' <summary>
    ''' A zero hWnd1 searches the desktop's children, a zero hWnd2 starts from the first child, a
    ''' Nothing class or title matches any, and zero is returned when no window matches.
    ''' </summary>
    Private Declare Auto Function FindWindowEx Lib "user32" Alias "FindWindowEx" (ByVal hWnd1 As Integer, ByVal hWnd2 As Integer, <MarshalAs(UnmanagedType.LPTStr)> ByVal lpsz1 As String, <MarshalAs(UnmanagedType.LPTStr)> ByVal lpsz2 As String) As Integer
    ''' <summary>
    ''' The return value is nonzero when the window was visible before the call, not a success flag.
    ''' </summary>
    Private Declare Auto Function ShowWindow Lib "user32" Alias "ShowWindow" (ByVal hwnd As Integer, ByVal nCmdShow As Integer) As Integer
End Class
