Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Windows Forms needs a single-threaded apartment for OLE-based features such as the
    ''' clipboard, drag and drop and the common dialogs.
    ''' </summary>
    <System.STAThread()>
    Public Shared Sub Main()
        ' My.Forms.Form1 is the default instance, created on first access, so any other code that
        ' uses My.Forms.Form1 refers to this same window. Run returns when it closes.
        Application.Run(My.Forms.Form1)
    End Sub

    Private m_DisableDACControls As Boolean = False
    'Store information about whether the user has initialized the communications yet
    Private m_CommInitialized As Boolean = False
    ''' <summary>
    ''' A Visual Basic array bound is the upper index, so (2) gives three elements, 0 to 2, one for
    ''' each motor index below.
    ''' </summary>
    Private m_ShutterState(2) As Boolean
    ''' <summary>
    ''' Each entry is a Byte, so only values from 0 to 255 fit.
    ''' </summary>
    Private m_ShutterPulseDuration(2) As Byte
    'Define variables to be used for motor numbers
    ''' <summary>
    ''' These indices select elements of the three-element arrays above, so they must stay within 0
    ''' to 2.
    ''' </summary>
    Private XMotor As Integer = 0
    Private YMotor As Integer = 1
    Private ZMotor As Integer = 2

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The flag is True only on an explicit Dispose call, and only then are the managed
        ' components released.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base call must still run when disposing is False so the form's own resources are
        ' freed.
        MyBase.Dispose(disposing)
    End Sub

End Class
